''' <summary>
''' On load, lists each cost centre with its initial and current value and the totals of its bills;
''' a database error goes to a message box.
''' </summary>
Public Class relatorios

    Private Sub relatorios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' For each cost centre, the totals of its bills by classification (Contas.NomeCentroCusto).
        Try
            ' SQLite's Total gives 0.0 for a centre with no matching bills, where Sum would give
            ' Null.
            DataGridView1.DataSource = Tabela("Select NomeFundo As 'Nome do Fundo', VLInicial As 'Valor Inicial', VLAtual As 'Valor Atual',
                (Select Total(Valor) From Contas Where NomeCentroCusto = CentroCusto.NomeFundo And Classificacao = @0) As 'Total A Receber',
                (Select Total(Valor) From Contas Where NomeCentroCusto = CentroCusto.NomeFundo And Classificacao = @1) As 'Total A Pagar'
                From CentroCusto", "A Receber", "A Pagar")
        Catch ex As Exception
            MsgBox("Erro ao acessar o banco de dados: " & ex.Message)
        End Try
    End Sub
End Class
