Public Class Contas

    Private Sub Contas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            For Each fundo As DataRow In Tabela("Select NomeFundo From CentroCusto").Rows
                ComboBox2.Items.Add(fundo("NomeFundo"))
            Next
        Catch ex As Exception
            MsgBox("Erro ao acessar o banco de dados: " & ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The receipt is copied into the folder that the menu Procedimentos > Comprovantes opens.
        Try
            Dim pasta As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "Comprovantes")
            Dim copia As String = IO.Path.Combine(pasta, IO.Path.GetFileName(OpenFileDialog1.FileName))
            IO.Directory.CreateDirectory(pasta)
            IO.File.Copy(OpenFileDialog1.FileName, copia)
            TextBox10.Text = copia
        Catch ex As Exception
            MsgBox("Erro ao copiar o comprovante: " & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' Text is converted to Decimal using the current culture's separators.
            Dim Valor As Decimal = TextBox8.Text
            Executar("Insert Into Contas(Classificacao, Origem, DataVencimento, Condicao, NomeCentroCusto, Procedencia, Parcelas, QuantidadeParcelas, MeioPagamento, ImagemComprovante, Valor, Observacoes) Values (@0, @1, @2, @3, @4, @5, @6, @7, @8, @9, @10, @11)",
                     ComboBox1.Text, TextBox1.Text, TextBox2.Text, TextBox3.Text, ComboBox2.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox10.Text, Valor, TextBox9.Text)
            ' The opposite of ConsultaContas.ExecutarDelete: a bill "A Receber" adds its value to
            ' the cost centre and "A Pagar" takes it out, in Decimal as there.
            If ComboBox1.Text = "A Pagar" Then Valor = -Valor
            For Each fundo As DataRow In Tabela("Select VLAtual From CentroCusto Where NomeFundo = @0", ComboBox2.Text).Rows
                If ComboBox1.Text <> "" Then Executar("Update CentroCusto SET VLAtual = @0 Where NomeFundo = @1", CDec(fundo("VLAtual")) + Valor, ComboBox2.Text)
            Next
            MsgBox("Conta cadastrada com sucesso")
        Catch ex As Exception
            MsgBox("Erro ao acessar o banco de dados: " & ex.Message)
        End Try
    End Sub
End Class
