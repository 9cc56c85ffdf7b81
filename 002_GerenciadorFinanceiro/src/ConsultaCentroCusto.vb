Imports System.Data.SQLite
Public Class ConsultaCentroCusto
    Dim VLAtual, VLInicial, Consult, Injetar As Decimal
    Dim sConnectionString As String
    Private Sub ConsultaCentroCusto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid must be filled first. Its columns come from SELECT *, so the header indices
        ' assume the table's column order.
        Call carregadados()
        DataGridView1.Columns(0).HeaderCell.Value = "Identificação"
        DataGridView1.Columns(1).HeaderCell.Value = "Nome do Fundo"
        DataGridView1.Columns(2).HeaderCell.Value = "Descrição"
        DataGridView1.Columns(3).HeaderCell.Value = "Valor Inicial"
        DataGridView1.Columns(4).HeaderCell.Value = "Valor Atual"
        DataGridView1.Columns(5).HeaderCell.Value = "Quantidade de Transações"

        Call PegaVlAtual()

    End Sub
    Private Sub carregadados()

        Try


            ' A relative data source resolves against the process working directory.
            sConnectionString = "Data Source=database.db;Version=3;Password=<DB_PASSWORD>" ' Estabelecemos a string de conexão.
            Using myConnection As New SQLiteConnection(sConnectionString) ' Instanciamos a conexão com um provider do tipo SQLiteConnection. 
                myConnection.Open()
                Dim myCommand As New SQLiteDataAdapter("Select * FROM CentroCusto", myConnection)
                Dim myDataSet As New DataSet("Northwind") ' Instanciamos um DataSet. DataSet é uma cache de dados.
                myCommand.Fill(myDataSet, "CentroCusto") ' Preenchemos o DataSet com os dados obtidos a partir da execução do SELECT.
                ' The grid shows an in-memory copy. Later updates do not refresh it, which is why the
                ' form closes after saving.
                DataGridView1.DataSource = myDataSet.Tables("CentroCusto") ' Ligamos o DataGridView1 à tabela CentroCusto do DataSet.
                myConnection.Close() ' Fechamos a conexão.
            End Using

        Catch e As Exception
            MsgBox("Erro ao acessar o banco de dados: " & e.Message) ' Caso ocorra algum erro, exibimos uma mensagem de erro para o usuário.
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        CCusto2.Show()
        ' DBNull cells become empty text through ToString.
        CCusto2.TextBox1.Text = DataGridView1.CurrentRow.Cells(1).Value.ToString
        CCusto2.TextBox2.Text = DataGridView1.CurrentRow.Cells(2).Value.ToString
        CCusto2.TextBox3.Text = DataGridView1.CurrentRow.Cells(3).Value.ToString
        CCusto2.TextBox4.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString
    End Sub
    ''' <summary>
    ''' Loads VlAtual and Quant of the selected row into VLAtual and Consult, which Button2_Click
    ''' then uses.
    ''' </summary>
    Sub PegaVlAtual()

        Consult = 0
        Dim ID As Integer
        ' With no cost centre in the list there is no current row, and nothing to read.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ID = DataGridView1.CurrentRow.Cells(0).Value.ToString()

        Dim mySQLiteConnectionString = "Data Source=database.db;Version=3;Password=<DB_PASSWORD>"

        Using connection As New SQLiteConnection(mySQLiteConnectionString)


            Dim query = "SELECT VlAtual,Quant FROM Centrocusto where id=@id"


            connection.Open()


            Using cmdr As SQLiteCommand = connection.CreateCommand()
                cmdr.CommandText = query
                ' The id is passed as a parameter, not concatenated into the SQL.
                cmdr.Parameters.AddWithValue("@id", ID)
                Using reader As SQLiteDataReader = cmdr.ExecuteReader()
                    While reader.Read()


                        VLAtual = reader.GetValue(0)

                        If reader.IsDBNull(1) Then

                            Consult = 1
                        Else
                            Consult = reader.GetValue(1)
                        End If
                    End While
                End Using
            End Using
        End Using
    End Sub
    Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Call PegaVlAtual()

        Consult += 1


        Try
            Dim ID As Integer

            ' With no cost centre in the list, CurrentRow is Nothing and this throws.
            ID = DataGridView1.CurrentRow.Cells(0).Value.ToString()
            ' Text is converted to Decimal using the current culture's separators. Empty or
            ' non-numeric text throws here, inside the Try, so only the error is shown and nothing
            ' is written.
            Injetar = TextBox2.Text

            If Consult = 1 Or Consult = 0 Then
                VLAtual = VLInicial + Injetar
            ElseIf Consult > 1 Then

                ' Adds the entered amount to the stored current value, e.g. 100.00 + 25.50 = 125.50.
                VLAtual += Injetar
            End If

            Using cnn As New SQLiteConnection

                cnn.ConnectionString = "Data Source=database.db;Version=3;Password=<DB_PASSWORD>"
                cnn.Open()

                cnn.ChangePassword("<DB_PASSWORD>")

                Dim cm1 As SQLiteCommand
                cm1 = cnn.CreateCommand

                MsgBox(VLAtual)

                ' Value and count are written by two separate UPDATEs with no transaction. If the
                ' second fails, the new value stays stored with the old count.
                cm1.CommandText = "Update CentroCusto SET VLAtual= @VLAtual Where ID =@ID"
                cm1.Parameters.AddWithValue("@VLAtual", VLAtual)
                cm1.Parameters.AddWithValue("@ID", ID)
                cm1.ExecuteNonQuery()
                cm1.Parameters.Clear()
                cm1.CommandText = "Update CentroCusto SET Quant= @Quant Where ID =@ID"
                ' Consult carries the count after the increment above.
                cm1.Parameters.AddWithValue("@Quant", Consult)
                cm1.Parameters.AddWithValue("@ID", ID)
                cm1.ExecuteNonQuery()

                cm1.Dispose()
                cnn.Close()
            End Using
            MsgBox("Dados gerado com sucesso, entre novamente para atualização de valores")
            Close()

        Catch ex As Exception
            MsgBox("Erro ao atualizar valor do Centro de Custo " & ex.Message)
        End Try


    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim result As DialogResult

        ' Only Yes deletes. No and Cancel both leave the data unchanged.
        result = MessageBox.Show("Deseja Prosseguir com alteração conforme os dados inseridos?", "Atenção", MessageBoxButtons.YesNoCancel)
        If result = DialogResult.Cancel Then
            Exit Sub
        ElseIf result = DialogResult.No Then
            Return
        ElseIf result = DialogResult.Yes Then

            Call ExecutarDelete()

        End If
    End Sub

    Sub ExecutarDelete()
        Dim IDD As Integer

        ' With no cost centre in the list there is no current row, and IDD stays 0.
        If DataGridView1.CurrentRow IsNot Nothing Then IDD = DataGridView1.CurrentRow.Cells(0).Value.ToString()
        If IDD = 1 Or IDD = 0 Then
            MsgBox("Selecione um Centro de Custo para ser Deletado")
            Exit Sub
        End If

        Try

            Using cnn As New SQLiteConnection
                cnn.ConnectionString = "Data Source=database.db;Version=3;Password=<DB_PASSWORD>"
                cnn.Open()
                cnn.ChangePassword("<DB_PASSWORD>")

                Dim cm1 As SQLiteCommand
                cm1 = cnn.CreateCommand

                cm1.CommandText = "Delete FROM CentroCusto
                Where ID=@ID"
                cm1.Parameters.AddWithValue("@ID", IDD)

                cm1.ExecuteNonQuery()
                cm1.Dispose()
                cnn.Close()
            End Using
            MsgBox("Centro de Custo deletado com sucesso")
        Catch e As Exception
            MsgBox("Erro ao acessar o banco de dados: " & e.Message) ' Caso ocorra algum erro, exibimos uma mensagem de erro para o usuário.
        End Try
        ' Runs after both success and error, so the form closes either way.
        Close()
    End Sub
End Class
