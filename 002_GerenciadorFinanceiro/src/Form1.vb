' Serves as the main window of a finance manager: on load it makes sure a local SQLite database
' file exists and creates its five tables, then its buttons and menu items open the other windows.
' Form1_Load must run its steps in order: fill in the connection string, create the file, then
' create the tables, because the table step opens connections with the filled-in string. The two
' fields are shared by those steps, and connectionString holds a {0} placeholder until Form1_Load
' formats it. The remaining handlers either show default form instances or open paths under the
' application's directory in the shell.
Imports System.Data.SQLite


Public Class Form1

    ''' <summary>
    ''' Relative path, so the file is resolved against the process's current working directory. The
    ''' Comprovantes and help handlers use the application folder instead. The existence check and
    ''' every connection use this value.
    ''' </summary>
    Dim configDb As String = "database.db"
    ''' <summary>
    ''' Template only: Form1_Load substitutes configDb for {0} and writes the result back, so any
    ''' code that reads this field before Load sees the unformatted text.
    ''' </summary>
    Dim connectionString As String = "Data Source={0};Version=3;Password=<DB_PASSWORD>"


    ''' <summary>
    ''' Each handler calls Show on a Visual Basic default form instance, so repeated clicks reuse
    ''' that same instance rather than building a new window each time.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        CentroCusto.Show()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        relatorios.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        CadastrarFornecedores.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CadastrarClientes.Show()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The progress values are fixed checkpoints set between steps, not measured progress. The
        ' bar only reaches 100 after both database steps have returned, which is guaranteed
        ' because neither lets an exception escape.
        ProgressBar.Show()
        ProgressBar.Label1.Text = "Aguarde - Verificando Banco de Dados"
        ProgressBar.ProgressBar1.Value = 20


        ' This must come before create_config_table, which opens connections with this string.
        ' Formatting it again would change nothing, because the placeholder is gone after the
        ' first call.
        connectionString = String.Format(connectionString, configDb)

        ProgressBar.ProgressBar1.Value = 40

        create_sqlite_database()

        ProgressBar.ProgressBar1.Value = 50

        ProgressBar.Label1.Text = "Criando Tabelas"

        ProgressBar.ProgressBar1.Value = 70

        create_config_table()

        ProgressBar.ProgressBar1.Value = 100

        ProgressBar.Close()



    End Sub


    ''' <summary>
    ''' Creates an empty database file only when none exists, so an existing file and its data are
    ''' left untouched. A failure is reported in a message box and swallowed, and loading continues
    ''' to the table step regardless.
    ''' </summary>
    Sub create_sqlite_database()


        If (My.Computer.FileSystem.FileExists(configDb) = False) Then

            Try
                SQLiteConnection.CreateFile(configDb)
                MessageBox.Show("Banco de Dados Criado")
            Catch ex As Exception
                MessageBox.Show("Falha na criação do banco de dados")
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Creates the five tables with CREATE TABLE IF NOT EXISTS, so running it on every start is
    ''' harmless. A table that already exists keeps its old columns, though, so editing a definition
    ''' here does not change an existing database file.
    ''' </summary>
    Sub create_config_table()
        Dim query As String = "CREATE TABLE  IF NOT EXISTS Clientes ( 'ID' INTEGER PRIMARY KEY AUTOINCREMENT , 'Nome' TEXT, 'CPF' TEXT, 'RamoAtividade' TEXT,'Telefone' TEXT, 'Email'	TEXT, 'Cidade' TEXT, 'Estado' TEXT, 'Endereco' TEXT)"
        Dim query2 As String = "CREATE TABLE IF NOT EXISTS Fornecedores ('ID'	INTEGER PRIMARY KEY AUTOINCREMENT ,'Nome'	TEXT,'CNPJ'	TEXT,'Ramo'	TEXT,'Telefone'	TEXT,'Email' TEXT,'Cidade'	TEXT,'Estado'TEXT,'Endereco' TEXT,'Observacoes'	TEXT)"
        ' NomeFundo is UNIQUE, so SQLite rejects a second cost centre with the same name on insert
        ' or update.
        Dim query3 As String = "CREATE TABLE IF NOT EXISTS CentroCusto ('ID' INTEGER PRIMARY KEY AUTOINCREMENT,'NomeFundo'	TEXT UNIQUE,'Descricao' TEXT,'VLInicial' REAL, 'VLAtual' REAL, 'Quant' Integer)"
        Dim query4 As String = "CREATE TABLE IF NOT EXISTS Contas ('ID' INTEGER PRIMARY KEY AUTOINCREMENT,'Classificacao' TEXT, 'Origem' TEXT,'DataVencimento' TEXT,
        'Condicao' TEXT,'NomeCentroCusto' TEXT,'Procedencia' TEXT,
        'Parcelas' TEXT,'QuantidadeParcelas' INTEGER,'MeioPagamento' TEXT,'ImagemComprovante' TEXT, 'Valor' NUMERIC,'Observacoes' TEXT)"
        Dim query5 As String = "CREATE TABLE IF NOT EXISTS Pagamentos('ID' INTEGER PRIMARY KEY AUTOINCREMENT,'Acao' TEXT,'Descricao' TEXT,'MeioPagamento' TEXT,'Parcela' TEXT,'QuantParcelas' INTEGER,'Data' TEXT,'Observacoes' TEXT)"

        ' One Try covers all five statements in order. If one throws, the later tables are not
        ' created on this run, and only a single message with the exception text is shown.
        Try
            ' Each statement gets its own connection, which the Using blocks open and dispose.
            Using conn2 As New SQLiteConnection(connectionString)
                conn2.Open()
                Using createCmd As New SQLiteCommand(query, conn2)
                    createCmd.ExecuteNonQuery()
                    conn2.Close()
                End Using
            End Using
            Using c2 As New SQLiteConnection(connectionString)
                c2.Open()
                Using createCmd As New SQLiteCommand(query2, c2)
                    createCmd.ExecuteNonQuery()
                    c2.Close()
                End Using
            End Using
            Using c3 As New SQLiteConnection(connectionString)
                c3.Open()
                Using createCmd As New SQLiteCommand(query3, c3)
                    createCmd.ExecuteNonQuery()
                    c3.Close()
                End Using
            End Using
            Using c4 As New SQLiteConnection(connectionString)
                c4.Open()
                Using createCmd As New SQLiteCommand(query4, c4)
                    createCmd.ExecuteNonQuery()
                    c4.Close()
                End Using
            End Using
            Using c5 As New SQLiteConnection(connectionString)
                c5.Open()
                Using createCmd As New SQLiteCommand(query5, c5)
                    createCmd.ExecuteNonQuery()
                    c5.Close()
                End Using
            End Using


        Catch ex As Exception
            MessageBox.Show("Erro:" + ex.Message)
        End Try


    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Contas.Show()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ConsultaContas.Show()
    End Sub

    Private Sub ClientesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientesToolStripMenuItem.Click
        CadastrarClientes.Show()
    End Sub

    Private Sub FornecedoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FornecedoresToolStripMenuItem.Click
        CadastrarFornecedores.Show()
    End Sub

    Private Sub CentroDeCustoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CentroDeCustoToolStripMenuItem.Click
        CentroCusto.Show()
    End Sub

    Private Sub ContasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContasToolStripMenuItem.Click
        Contas.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ConsultaClientes.Show()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ConsultaFornecedores.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ConsultaCentroCusto.Show()
    End Sub

    Private Sub ClientesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ClientesToolStripMenuItem1.Click
        ConsultaClientes.Show()
    End Sub

    Private Sub FornecedoresToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FornecedoresToolStripMenuItem1.Click
        ConsultaFornecedores.Show()
    End Sub

    Private Sub CentroDeCustoTransaçõesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CentroDeCustoTransaçõesToolStripMenuItem.Click
        ConsultaCentroCusto.Show()
    End Sub

    Private Sub ContasToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ContasToolStripMenuItem1.Click
        ConsultaContas.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ProgramarPagamentos.Show()
    End Sub

    Private Sub ProgramarPagamentosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgramarPagamentosToolStripMenuItem.Click
        ProgramarPagamentos.Show()
    End Sub

    ''' <summary>
    ''' Hands the folder path to the shell, which opens it in the file explorer. The path is built
    ''' from the application's directory, not the working directory used for the database file.
    ''' </summary>
    Private Sub ComprovantesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComprovantesToolStripMenuItem.Click
        Dim cp As String
        cp = My.Application.Info.DirectoryPath
        Process.Start(cp & "\Comprovantes")
    End Sub

    Private Sub SobreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SobreToolStripMenuItem.Click
        Sobre.Show()
    End Sub

    ''' <summary>
    ''' Opens the bundled PDF guide with whatever program the shell associates with PDF files, again
    ''' relative to the application's directory.
    ''' </summary>
    Private Sub DocumentaçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DocumentaçãoToolStripMenuItem.Click
        Dim ajuda As String
        ajuda = My.Application.Info.DirectoryPath
        Process.Start(ajuda & "\Documentação Guia.pdf")
    End Sub

    Private Sub RelatóriosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelatóriosToolStripMenuItem.Click
        relatorios.Show()
    End Sub
End Class
