Imports System.IO
Imports GerenciadorFinanceiro

''' <summary>
''' Drives the finance program through Form1's buttons and menus, then checks the rows written to
''' database.db in the test's own working folder.
''' </summary>
Public Class GerenciadorFinanceiroTests
    Inherits UiTest

    ''' <summary>
    ''' The same connection string as Banco, used to read back what the forms wrote.
    ''' </summary>
    Const Db As String = "Data Source=database.db;Version=3;Password=<DB_PASSWORD>"

    ''' <summary>
    ''' Returns the open Form1, creating and showing it on first use.
    ''' </summary>
    Private Shared Function Main() As Form1
        Return CType(MainForm(GetType(Form1).Assembly), Form1)
    End Function

    ''' <summary>Opens a form with a button of Form1, types the texts into its controls and saves.</summary>
    Private Shared Function Cadastrar(Of T As Form)(button As String, ParamArray namesAndTexts As String()) As List(Of String)
        Click(Main(), button)
        Dim f = Find(Of T)()
        Type(f, namesAndTexts)
        ' Contas saves with Button2, because its Button1 picks the receipt file; the other forms
        ' save with Button1.
        Return Click(f, If(GetType(T) Is GetType(Contas), "Button2", "Button1"))
    End Function

    Private Shared Sub Fundo(nome As String, valor As String)
        ' Button3 of Form1 opens CentroCusto; the description is "Fundo " plus the name, as later
        ' assertions expect.
        Cadastrar(Of CentroCusto)("Button3", "TextBox1", nome, "TextBox2", "Fundo " & nome, "TextBox3", valor)
    End Sub

    Private Shared Function Conta(classificacao As String, fundo As String, valor As String) As List(Of String)
        ' Fills every field of Contas except TextBox10, the receipt path, which stays empty.
        Return Cadastrar(Of Contas)("Button4", "ComboBox1", classificacao, "TextBox1", "Loja", "TextBox2", "10/01/2027", "TextBox3", "À vista",
                                    "ComboBox2", fundo, "TextBox4", "Brasil", "TextBox5", "1", "TextBox6", "1", "TextBox7", "Pix", "TextBox8", valor, "TextBox9", "obs")
    End Function

    Private Shared Function Values(sql As String) As Object()
        ' Flattens all rows into one array, row after row, so a one-row query compares as its
        ' column values.
        Return Rows(Db, sql).Cast(Of DataRow).Select(Function(r) r.ItemArray).SelectMany(Function(v) v).ToArray()
    End Function

    Private Shared Function Grid(f As Form) As DataGridView
        Return Ctl(Of DataGridView)(f, "DataGridView1")
    End Function

    Private Shared Function Texts(f As Form, ParamArray names As String()) As String()
        Return names.Select(Function(n) Ctl(Of Control)(f, n).Text).ToArray()
    End Function

    <Fact>
    Sub StartMakesTheDatabaseAndItsTablesBehindTheProgressBar()
        Dim shown As List(Of String) = Nothing
        ' shown collects the message boxes Form1 shows while it makes the database behind
        ' ProgressBar.
        Dim f = MainForm(GetType(Form1).Assembly, shown)
        Assert.Equal({"Banco de Dados Criado"}, shown)
        Assert.Equal("Gerenciador Financeiro - Principal", f.Text)
        ' sqlite_sequence is SQLite's own table for AUTOINCREMENT counters, so it is left out.
        Assert.Equal({"CentroCusto", "Clientes", "Contas", "Fornecedores", "Pagamentos"}, Values("Select name From sqlite_master Where type = 'table' And name <> 'sqlite_sequence' Order By name"))
        ' The progress form must be closed once start-up ends.
        Assert.Empty(Application.OpenForms.OfType(Of GerenciadorFinanceiro.ProgressBar))
    End Sub

    <Fact>
    Sub CadastrarClientesInsertsTheClient()
        Assert.Equal({"Cliente cadastrado com sucesso"}, Cadastrar(Of CadastrarClientes)("Button1", "TextBox1", "Ana", "TextBox2", "123", "TextBox3", "Comércio",
            "TextBox4", "1199", "TextBox5", "ana@x.br", "TextBox6", "Santos", "TextBox7", "SP", "TextBox8", "Rua A"))
        ' The leading 1L is the generated Id; the other values are the text boxes in order.
        Assert.Equal({1L, "Ana", "123", "Comércio", "1199", "ana@x.br", "Santos", "SP", "Rua A"}, Values("Select * From Clientes"))
    End Sub

    <Fact>
    Sub CadastrarFornecedoresInsertsTheSupplier()
        Assert.Equal({"Fornecedor cadastrado com sucesso"}, Cadastrar(Of CadastrarFornecedores)("Button2", "TextBox1", "Acme", "TextBox2", "456", "TextBox3", "Papel",
            "TextBox4", "1188", "TextBox5", "acme@x.br", "TextBox6", "Campinas", "TextBox7", "SP", "TextBox8", "Rua B", "TextBox9", "Entrega às segundas"))
        Assert.Equal({1L, "Acme", "456", "Papel", "1188", "acme@x.br", "Campinas", "SP", "Rua B", "Entrega às segundas"}, Values("Select * From Fornecedores"))
    End Sub

    <Fact>
    Sub CadastrarCentroCustoStartsVLAtualAtVLInicialAndQuantAtOne()
        Assert.Equal({"Centro de Custo cadastrado com sucesso"}, Cadastrar(Of CentroCusto)("Button3", "TextBox1", "Caixa", "TextBox2", "Geral", "TextBox3", "1000"))
        ' VLInicial and VLAtual read back as the Double 1000.0, Quant as the Long 1.
        Assert.Equal({1L, "Caixa", "Geral", 1000.0, 1000.0, 1L}, Values("Select * From CentroCusto"))
    End Sub

    <Fact>
    Sub ARepeatedCostCentreNameIsRefusedAndNotWritten()
        Fundo("Caixa", "1000")
        ' Same name, different description: the UNIQUE NomeFundo makes this insert fail.
        Dim shown = Cadastrar(Of CentroCusto)("Button3", "TextBox1", "Caixa", "TextBox2", "Outro", "TextBox3", "5")
        Assert.StartsWith("Erro ao cadastrar Centro de Custo: ", shown.Single())
        Assert.Contains("UNIQUE", shown.Single())
        ' Only the first row's description remains, so nothing of the second was written.
        Assert.Equal({"Fundo Caixa"}, Values("Select Descricao From CentroCusto"))
    End Sub

    <Theory>
    <InlineData("A Receber", 920.4)>
    <InlineData("A Pagar", 79.6)>
    Sub CadastrarContasInsertsTheBillAndMovesVLAtual(classificacao As String, vlAtual As Double)
        Fundo("Caixa", "500")
        ' CStr(120.4D) uses the current culture, matching how Contas converts TextBox8 back to
        ' Decimal.
        Assert.Equal({"Conta cadastrada com sucesso"}, Conta(classificacao, "Caixa", CStr(120.4D)))
        ' No receipt was chosen, so ImagemComprovante is empty; Parcelas comes back as text while
        ' QuantidadeParcelas and Valor come back as numbers.
        Assert.Equal({1L, classificacao, "Loja", "10/01/2027", "À vista", "Caixa", "Brasil", "1", 1L, "Pix", "", 120.4D, "obs"}, Values("Select * From Contas"))
        Conta(classificacao, "Caixa", "300")
        ' A Receber: 500 + 120.4 + 300 = 920.4; A Pagar: 500 - 120.4 - 300 = 79.6.
        Assert.Equal({vlAtual}, Values("Select VLAtual From CentroCusto"))
    End Sub

    <Fact>
    Sub CadastrarContasCopiesTheReceiptIntoComprovantes()
        Dim recibo = Path.Combine(Environment.CurrentDirectory, Path.GetRandomFileName() & ".txt")
        File.WriteAllText(recibo, "recibo")
        Click(Main(), "Button4")
        Dim f = Find(Of Contas)()
        ' The timer types recibo into the open file dialog and presses its Open button, so Contas
        ' copies a real file.
        Messages(Sub() Ctl(Of Button)(f, "Button1").PerformClick(), dialogo:=CType(GetType(Contas).GetProperty("OpenFileDialog1", Hidden).GetValue(f), FileDialog), arquivo:=recibo)
        Dim copia = Ctl(Of TextBox)(f, "TextBox10").Text
        ' The copy lands in Comprovantes beside the program's assembly, not in the working folder.
        Assert.Equal(Path.Combine(Path.GetDirectoryName(GetType(Contas).Assembly.Location), "Comprovantes", Path.GetFileName(recibo)), copia)
        Assert.Equal("recibo", File.ReadAllText(copia))
    End Sub

    <Fact>
    Sub ConsultarClientesListsTheClients()
        ' Only the name is typed; the other columns get empty text.
        Cadastrar(Of CadastrarClientes)("Button1", "TextBox1", "Ana")
        Click(Main(), "Button5")
        Assert.Equal("Ana", Grid(Find(Of ConsultaClientes)).Rows(0).Cells("Nome").Value)
    End Sub

    <Fact>
    Sub ConsultarFornecedoresListsTheSuppliers()
        Cadastrar(Of CadastrarFornecedores)("Button2", "TextBox1", "Acme")
        Click(Main(), "Button6")
        Assert.Equal("Acme", Grid(Find(Of ConsultaFornecedores)).Rows(0).Cells("Nome").Value)
    End Sub

    <Fact>
    Sub ConsultarCentroCustoListsAndARowClickFillsCCusto2()
        Fundo("Caixa", "1000")
        Fundo("Banco", "500")
        Click(Main(), "Button7")
        Dim lista = Grid(Find(Of ConsultaCentroCusto))
        ' The test expects insertion order; cell 1 is NomeFundo, after the Id.
        Assert.Equal({"Caixa", "Banco"}, lista.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value))
        ClickRow(lista, 1)
        ' Clicking Banco's row opens CCusto2 with name, description, initial and current value.
        Assert.Equal({"Banco", "Fundo Banco", "500", "500"}, Texts(Find(Of CCusto2), "TextBox1", "TextBox2", "TextBox3", "TextBox4"))
    End Sub

    <Fact>
    Sub ConsultarCentroCustoWithNoCostCentreOpensAndRefusesItsOperations()
        Click(Main(), "Button7")
        Dim f = Find(Of ConsultaCentroCusto)()
        Assert.Equal(0, Grid(f).Rows.Count)
        Type(f, "TextBox2", "250")
        ' With no cost centre listed, adding a value fails with an error message.
        Assert.StartsWith("Erro ao atualizar valor do Centro de Custo ", Click(f, "Button2").Single())
        ' Deleting asks for confirmation first, then asks for a selection because the grid is
        ' empty.
        Assert.Equal({"Deseja Prosseguir com alteração conforme os dados inseridos?", "Selecione um Centro de Custo para ser Deletado"}, Click(f, "Button3", DialogResult.Yes))
    End Sub

    <Fact>
    Sub RealizarOperacaoAddsToVLAtualAndCountsQuantEachTime()
        Fundo("Caixa", "1000")
        ' Each pass reopens ConsultaCentroCusto; Find accepts only one open at a time.
        For Each quant In {2L, 3L, 4L}
            Click(Main(), "Button7")
            Dim f = Find(Of ConsultaCentroCusto)()
            Type(f, "TextBox2", "250")
            ' quant 2, 3 and 4 give 1250, 1500 and 1750: each operation adds 250 and raises Quant
            ' from its starting 1.
            Dim vlAtual = 1000 + 250 * (quant - 1)
            ' Button2 first shows the new VLAtual, then the success message.
            Assert.Equal({CStr(vlAtual), "Dados gerado com sucesso, entre novamente para atualização de valores"}, Click(f, "Button2"))
            Assert.Equal({CDbl(vlAtual), quant}, Values("Select VLAtual, Quant From CentroCusto"))
        Next
        Click(Main(), "Button7")
        ' The reopened form has an empty TextBox2, so the operation fails and VLAtual and Quant
        ' stay at 1750 and 4.
        Assert.StartsWith("Erro ao atualizar valor do Centro de Custo ", Click(Find(Of ConsultaCentroCusto), "Button2").Single())
        Assert.Equal({1750.0, 4L}, Values("Select VLAtual, Quant From CentroCusto"))
    End Sub

    <Fact>
    Sub DeletarCentroCustoDeletesTheSelectedOne()
        Fundo("Caixa", "1000")
        Fundo("Banco", "500")
        Click(Main(), "Button7")
        Dim f = Find(Of ConsultaCentroCusto)()
        ' Selecting a cell of row 1 picks Banco for deletion.
        Grid(f).CurrentCell = Grid(f).Rows(1).Cells(1)
        ' DialogResult.Yes answers the confirmation box.
        Assert.Equal({"Deseja Prosseguir com alteração conforme os dados inseridos?", "Centro de Custo deletado com sucesso"}, Click(f, "Button3", DialogResult.Yes))
        Assert.Equal({"Caixa"}, Values("Select NomeFundo From CentroCusto"))
    End Sub

    <Fact>
    Sub ConsultarContasListsFiltersAndARowClickFillsDetalhesContas()
        Fundo("Caixa", "1000")
        Conta("A Receber", "Caixa", "300")
        Conta("A Pagar", "Caixa", "200")
        Click(Main(), "Button8")
        Dim f = Find(Of ConsultaContas)()
        Assert.Equal(2, Grid(f).Rows.Count)
        Type(f, "ComboBox1", "A Pagar")
        ' Button1 filters the grid by the classification in ComboBox1; cell 1 is Classificacao.
        Click(f, "Button1")
        Assert.Equal({"A Pagar"}, Grid(f).Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value))
        ClickRow(Grid(f), 0)
        ' DetalhesContas gets the bill's fields in order, with Valor shown as "200".
        Assert.Equal({"A Pagar", "Loja", "10/01/2027", "À vista", "Caixa", "Brasil", "1", "Pix", "200", "obs"},
                     Texts(Find(Of DetalhesContas), Enumerable.Range(1, 10).Select(Function(i) "TextBox" & i).ToArray()))
    End Sub

    <Theory>
    <InlineData("A Receber", 1000.0)>
    <InlineData("A Pagar", 1000.0)>
    Sub DeletarContaDeletesTheBillAndRestoresVLAtual(classificacao As String, vlAtual As Double)
        Fundo("Caixa", "1000")
        Conta(classificacao, "Caixa", "200")
        Click(Main(), "Button8")
        Assert.Equal({"Deseja Prosseguir com a exclusão? O valor será restituído ou debitado do Centro de Custo", "Conta deletada com sucesso"},
                     Click(Find(Of ConsultaContas), "Button3", DialogResult.Yes))
        Assert.Empty(Values("Select * From Contas"))
        ' Deleting reverses the bill: A Receber gives 1000 + 200 - 200, A Pagar gives 1000 - 200 +
        ' 200, both back to 1000.
        Assert.Equal({vlAtual}, Values("Select VLAtual From CentroCusto"))
    End Sub

    <Fact>
    Sub DeletarContaThatTheDatabaseRefusesLeavesVLAtual()
        Fundo("Caixa", "1000")
        Conta("A Pagar", "Caixa", "200")
        Using conn As New SQLiteConnection(Db)
            conn.Open()
            ' The trigger aborts every delete on Contas, so the deletion fails inside the
            ' database.
            Using cmd As New SQLiteCommand("Create Trigger Recusa Before Delete On Contas Begin Select Raise(Abort, 'conta recusada'); End", conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Click(Main(), "Button8")
        Dim shown = Click(Find(Of ConsultaContas), "Button3", DialogResult.Yes)
        ' The prompt, then the error carrying the trigger's text.
        Assert.Equal(2, shown.Count)
        Assert.StartsWith("Erro ao acessar o banco de dados: ", shown(1))
        Assert.Contains("conta recusada", shown(1))
        ' A cross join of one bill and one cost centre: the bill is still there and VLAtual keeps
        ' 1000 - 200 = 800.
        Assert.Equal({1L, 800.0}, Values("Select Count(*), VLAtual From Contas, CentroCusto"))
    End Sub

    <Fact>
    Sub DeletarContaWithNoBillInTheListAsksForOne()
        ' With no bill listed, Button3 still prompts, then asks for a selection.
        Click(Main(), "Button8")
        Assert.Equal({"Deseja Prosseguir com a exclusão? O valor será restituído ou debitado do Centro de Custo", "Selecione uma conta para ser deletada"},
                     Click(Find(Of ConsultaContas), "Button3", DialogResult.Yes))
    End Sub

    <Fact>
    Sub ProgramarPagamentosInsertsAndListsThePayment()
        Click(Main(), "Button9")
        Dim f = Find(Of ProgramarPagamentos)()
        Type(f, "TextBox1", "Pagar aluguel", "TextBox2", "Sala", "TextBox3", "Boleto", "TextBox4", "1", "TextBox5", "12", "TextBox6", "05/02/2027", "TextBox7", "obs")
        Assert.Equal({"Pagamento programado com sucesso"}, Click(f, "Button1"))
        ' Parcela comes back as text and QuantParcelas as a number; the row shows because
        ' carregadados reloads after saving.
        Assert.Equal({1L, "Pagar aluguel", "Sala", "Boleto", "1", 12L, "05/02/2027", "obs"}, Grid(f).Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))
    End Sub

    <Fact>
    Sub RelatoriosTotalsTheBillsOfEachCostCentre()
        Fundo("Caixa", "1000")
        Fundo("Banco", "500")
        Conta("A Receber", "Caixa", "300")
        Conta("A Receber", "Caixa", "100")
        Conta("A Pagar", "Caixa", "50")
        Click(Main(), "Button11")
        Dim rows = Grid(Find(Of relatorios)).Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToArray())
        ' Caixa: 1000 + 300 + 100 - 50 = 1350 current, A Receber 300 + 100 = 400, A Pagar 50.
        Assert.Equal({"Caixa", 1000.0, 1350.0, 400.0, 50.0}, rows(0))
        ' Banco has no bills, so both totals are 0.0 and VLAtual keeps its initial 500.
        Assert.Equal({"Banco", 500.0, 500.0, 0.0, 0.0}, rows(1))
    End Sub

    <Fact>
    Sub SobreShowsTheNameAndVersion()
        ' Menu searches the dropdown items of every top-level menu by name.
        Menu(Main(), "SobreToolStripMenuItem")
        Assert.Equal({"GerenciadorFinanceiro", "Versão 1.0.0.0"}, Texts(Find(Of Sobre), "Label1", "Label2"))
    End Sub

    <Fact>
    Sub SairClosesTheProgram()
        Dim f = Main()
        Menu(f, "SairToolStripMenuItem")
        ' Sair closes Form1, and closing a shown form disposes it.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Sub TheBuildPutsTheGuideAndComprovantesBesideTheProgram()
        ' tests/bin/<Configuration>/net48 has its program's build at 002_GerenciadorFinanceiro/src/bin/<Configuration>/net48.
        Dim testes = Path.GetDirectoryName(GetType(GerenciadorFinanceiroTests).Assembly.Location)
        ' The four ".." climb net48, the configuration folder, bin and tests; the parent of testes
        ' supplies the configuration folder name reused on the program's side.
        Dim programa = Path.Combine(testes, "..", "..", "..", "..", "002_GerenciadorFinanceiro", "src", "bin", Path.GetFileName(Path.GetDirectoryName(testes)), "net48")
        Assert.True(File.Exists(Path.Combine(programa, "GerenciadorFinanceiro.exe")))
        ' The paths that the menu handlers Documentação and Comprovantes build.
        Assert.True(File.Exists(programa & "\Documentação Guia.pdf"))
        ' Comprovantes must exist after the build alone, before any receipt is copied.
        Assert.True(Directory.Exists(programa & "\Comprovantes"))
    End Sub
End Class
