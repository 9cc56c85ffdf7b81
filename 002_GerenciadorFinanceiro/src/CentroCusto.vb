Public Class CentroCusto

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Text is converted to Decimal using the current culture's separators.
            Dim VLInicial As Decimal = TextBox3.Text
            ' VLAtual starts at VLInicial and Quant at 1: ConsultaCentroCusto adds to VLAtual and
            ' counts Quant. NomeFundo is UNIQUE, so a repeated name fails here and nothing is written.
            Executar("Insert Into CentroCusto(NomeFundo, Descricao, VLInicial, VLAtual, Quant) Values (@0, @1, @2, @2, 1)",
                     TextBox1.Text, TextBox2.Text, VLInicial)
            MsgBox("Centro de Custo cadastrado com sucesso")
        Catch ex As Exception
            MsgBox("Erro ao cadastrar Centro de Custo: " & ex.Message)
        End Try
    End Sub
End Class
