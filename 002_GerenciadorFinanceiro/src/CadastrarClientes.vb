Public Class CadastrarClientes

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Executar("Insert Into Clientes(Nome, CPF, RamoAtividade, Telefone, Email, Cidade, Estado, Endereco) Values (@0, @1, @2, @3, @4, @5, @6, @7)",
                     TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox8.Text)
            MsgBox("Cliente cadastrado com sucesso")
        Catch ex As Exception
            MsgBox("Erro ao acessar o banco de dados: " & ex.Message)
        End Try
    End Sub
End Class
