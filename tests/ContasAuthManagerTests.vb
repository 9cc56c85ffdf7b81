Imports ContasAuthManager

Public Class ContasAuthManagerTests
    Inherits UiTest

    ''' <summary>
    ''' No FailIfMissing here: it only reads back the Auth.db that the program makes in the test's
    ''' working folder.
    ''' </summary>
    Const Auth As String = "Data Source=Auth.db;Version=3;Password=DB_PASSWORD_PLACEHOLDER"

    ''' <summary>
    ''' Opens or reuses Form1, opens CriarUsuario with its Button1, types login, password and
    ''' confirmation, and saves; returns the message boxes shown.
    ''' </summary>
    Private Shared Function CriarUsuario(login As String, senha As String, confirma As String) As List(Of String)
        Dim main = MainForm(GetType(Form1).Assembly)
        Click(main, "Button1")
        Dim f = Find(Of CriarUsuario)()
        Type(f, "TextBox1", login, "TextBox2", senha, "TextBox3", confirma)
        Return Click(f, "Button1")
    End Function

    <Fact>
    Sub StartOpensForm1WithItsTwoButtons()
        Dim main = MainForm(GetType(Form1).Assembly)
        Assert.IsType(Of Form1)(main)
        Assert.Equal("Gerenciador Financeiro - Gestão de Usuários", main.Text)
        Assert.Equal("Criar Usuário", Ctl(Of Button)(main, "Button1").Text)
        Assert.Equal("Consultar Usuários", Ctl(Of Button)(main, "Button2").Text)
    End Sub

    <Fact>
    Sub CriarUsuarioMakesAuthDbAndInsertsTheUser()
        Dim shown = CriarUsuario("maria", "segredo1", "segredo1")
        ' With no Auth.db yet, creating the tables is reported before the user.
        Assert.Equal({"Criação de Tabelas de Autenticação - Sucesso", "Usuário Gerado com sucesso"}, shown)
        ' The form closes after a successful save.
        Assert.Empty(Application.OpenForms.OfType(Of CriarUsuario))
        Dim user = Rows(Auth, "Select Login, Senha From Auth").Cast(Of DataRow).Single()
        Assert.Equal("maria", user("Login"))
        ' Senha keeps "salt:hash" in Base64: PBKDF2 with HMAC-SHA256, 100000 iterations, 32 bytes.
        Dim partes = CStr(user("Senha")).Split(":"c)
        ' Rebuilding the hash from the stored salt with the same parameters must give the stored
        ' hash.
        Using pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes("segredo1", Convert.FromBase64String(partes(0)), 100000, Security.Cryptography.HashAlgorithmName.SHA256)
            Assert.Equal(partes(1), Convert.ToBase64String(pbkdf2.GetBytes(32)))
        End Using
    End Sub

    <Theory>
    <InlineData("maria", "outra12", "outra12", "Insira um nome para o Login diferente, este já existe ")>
    <InlineData("jo@o", "segredo1", "segredo1", "Login contem caracter invalido")>
    <InlineData("joao", "12345", "12345", "Coloque uma senha maior que 6 caracteres")>
    <InlineData("joao", "segredo1", "segredo2", "Senhas não batem")>
    Sub CriarUsuarioRefusesAndWritesNothing(login As String, senha As String, confirma As String, message As String)
        ' Creates Auth.db and the user maria, so the duplicate case has a login to clash with.
        CriarUsuario("maria", "segredo1", "segredo1")
        Assert.Equal({message}, CriarUsuario(login, senha, confirma))
        ' Only maria's row remains: a refused case writes nothing.
        Assert.Equal(1, Rows(Auth, "Select * From Auth").Count)
        ' The form stays open with what was typed, to be corrected.
        Assert.Equal(login, Ctl(Of TextBox)(Find(Of CriarUsuario)(), "TextBox1").Text)
    End Sub

    <Fact>
    Sub ConsultarUsuariosListsTheUsers()
        CriarUsuario("maria", "segredo1", "segredo1")
        CriarUsuario("joao", "segredo2", "segredo2")
        ' Button2 of Form1 opens ConsultaUser, whose Load fills the grid.
        Click(Find(Of Form1)(), "Button2")
        Dim grid = Ctl(Of DataGridView)(Find(Of ConsultaUser)(), "DataGridView1")
        ' The grid shows ID and Login, not Senha, and the rows come in ID order.
        Assert.Equal({"ID", "Login"}, grid.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
        Assert.Equal({"maria", "joao"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value))
    End Sub
End Class
