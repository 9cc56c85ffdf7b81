''' <summary>
''' Lists the Pagamentos table in a grid and inserts a scheduled payment typed into seven text
''' boxes. carregadados reloads the grid on load and again after each save attempt, so a new row
''' shows at once.
''' </summary>
Public Class ProgramarPagamentos

    Private Sub ProgramarPagamentos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregadados()
    End Sub

    Private Sub carregadados()
        Try
            DataGridView1.DataSource = Tabela("Select * FROM Pagamentos")
        Catch ex As Exception
            MsgBox("Erro ao acessar o banco de dados: " & ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Executar("Insert Into Pagamentos(Acao, Descricao, MeioPagamento, Parcela, QuantParcelas, Data, Observacoes) Values (@0, @1, @2, @3, @4, @5, @6)",
                     TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text)
            MsgBox("Pagamento programado com sucesso")
        Catch ex As Exception
            MsgBox("Erro ao acessar o banco de dados: " & ex.Message)
        End Try
        ' Runs whether or not the insert failed, so the grid shows the table as it now stands.
        carregadados()
    End Sub
End Class
