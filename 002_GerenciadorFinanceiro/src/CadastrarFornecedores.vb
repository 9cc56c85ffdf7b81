Public Class CadastrarFornecedores

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Executar("Insert Into Fornecedores(Nome, CNPJ, Ramo, Telefone, Email, Cidade, Estado, Endereco, Observacoes) Values (@0, @1, @2, @3, @4, @5, @6, @7, @8)",
                     TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox8.Text, TextBox9.Text)
            MsgBox("Fornecedor cadastrado com sucesso")
        Catch ex As Exception
            MsgBox("Erro ao acessar o banco de dados: " & ex.Message)
        End Try
    End Sub
End Class
