''' <summary>
''' On load, fills the grid with every column and row of Fornecedores; a database error goes to a
''' message box.
''' </summary>
Public Class ConsultaFornecedores

    Private Sub ConsultaFornecedores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DataGridView1.DataSource = Tabela("Select * FROM Fornecedores")
        Catch ex As Exception
            MsgBox("Erro ao acessar o banco de dados: " & ex.Message)
        End Try
    End Sub
End Class
