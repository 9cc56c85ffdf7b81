' Lists the bills in the Contas table of an SQLite database in a grid, filters them by
' classification, opens a detail form for a clicked row, and deletes the selected bill while
' adjusting its fund's balance in CentroCusto. Loading binds a new DataTable to the grid and then
' hides and renames columns by position. The click and delete handlers read cells by those same
' fixed indices, so all of them depend on the column order of Contas. Deleting first removes the
' bill. It then reads the bill's class, fund and value from the grid row that is still shown,
' recomputes the fund's balance, writes it back and closes the form.
Imports System.Data.SQLite

Public Class ConsultaContas
    Dim sConnectionString As String
    ''' <summary>
    ''' Row ID of the clicked or selected bill. ExecutarDelete uses 0 to mean that no row is
    ''' selected.
    ''' </summary>
    Dim id As Integer
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            sConnectionString = "Data Source=database.db;Version=3;Password=<DB_PASSWORD>"
            Using conn As New SQLiteConnection(sConnectionString)

                conn.Open()

                Dim da As SQLiteDataAdapter

                ' With no wildcard characters in the combo text, LIKE matches the whole value, so
                ' this returns rows whose Classificacao equals the selected text, ignoring ASCII
                ' letter case.
                da = New SQLiteDataAdapter("Select * FROM Contas Where Classificacao Like @classificacao", conn)
                da.SelectCommand.Parameters.AddWithValue("@classificacao", ComboBox1.Text)
                ' Refills the table the grid is bound to, so the columns set on load stay as they are.
                Dim contas As DataTable = DataGridView1.DataSource
                contas.Clear()
                da.Fill(contas)

                conn.Close()
            End Using
        Catch ex As Exception
            MsgBox("Erro ao acessar o banco de dados: " & ex.Message)
        End Try
    End Sub

    Private Sub ConsultaContas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        carregadados()

        ' These indices follow the column order of the Contas table, as returned by SELECT *.
        ' Reordering that table's columns would hide and relabel the wrong columns here and shift
        ' the cells read by the click and delete handlers.
        DataGridView1.Columns(0).Visible = False
        DataGridView1.Columns(5).Visible = False
        DataGridView1.Columns(7).Visible = False
        DataGridView1.Columns(10).Visible = False
        DataGridView1.Columns(12).Visible = False

        DataGridView1.Columns(1).HeaderCell.Value = "Classificação"
        DataGridView1.Columns(3).HeaderCell.Value = "Data de Vencimento"
        DataGridView1.Columns(4).HeaderCell.Value = "Condição"
        DataGridView1.Columns(8).HeaderCell.Value = "Quantidade de Parcelas"
        DataGridView1.Columns(9).HeaderCell.Value = "Meio de Pagamento"

        DataGridView1.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells

    End Sub
    Private Sub carregadados()
        Try
            sConnectionString = "Data Source=database.db;Version=3;Password=<DB_PASSWORD>"
            Using conn As New SQLiteConnection(sConnectionString)

                conn.Open()

                Dim da As SQLiteDataAdapter

                da = New SQLiteDataAdapter("Select * FROM Contas", conn)
                Dim ds As New DataSet("Northwind")

                ' The table is named "Contas" so that the next line can fetch it by name and bind
                ' it as the grid's source, which Button1_Click later clears and refills.
                da.Fill(ds, "Contas")

                DataGridView1.DataSource = ds.Tables("Contas")

                conn.Close()
            End Using
        Catch ex As Exception
            MsgBox("Erro ao acessar o banco de dados: " & ex.Message)
        End Try
    End Sub

    Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        DetalhesContas.Show()

        ' The first cell's text is converted implicitly to Integer. Cells 8 and 10 are not copied,
        ' so TextBox8 to TextBox10 take cells 9, 11 and 12. The detail form is shown before its
        ' boxes are filled.
        id = DataGridView1.CurrentRow.Cells(0).Value.ToString
        DetalhesContas.TextBox1.Text = DataGridView1.CurrentRow.Cells(1).Value.ToString
        DetalhesContas.TextBox2.Text = DataGridView1.CurrentRow.Cells(2).Value.ToString
        DetalhesContas.TextBox3.Text = DataGridView1.CurrentRow.Cells(3).Value.ToString
        DetalhesContas.TextBox4.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString
        DetalhesContas.TextBox5.Text = DataGridView1.CurrentRow.Cells(5).Value.ToString
        DetalhesContas.TextBox6.Text = DataGridView1.CurrentRow.Cells(6).Value.ToString
        DetalhesContas.TextBox7.Text = DataGridView1.CurrentRow.Cells(7).Value.ToString
        DetalhesContas.TextBox8.Text = DataGridView1.CurrentRow.Cells(9).Value.ToString
        DetalhesContas.TextBox9.Text = DataGridView1.CurrentRow.Cells(11).Value.ToString
        DetalhesContas.TextBox10.Text = DataGridView1.CurrentRow.Cells(12).Value.ToString

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only Yes leads to ExecutarDelete. No and Cancel both return without changing anything.
        Dim CaixaDeMensagem = MessageBox.Show("Deseja Prosseguir com a exclusão? O valor será restituído ou debitado do Centro de Custo", "Atenção", MessageBoxButtons.YesNoCancel)

        'Processar retorno da caixa de mensagem
        If CaixaDeMensagem = DialogResult.Cancel Then Exit Sub
        If CaixaDeMensagem = DialogResult.No Then Exit Sub
        If CaixaDeMensagem = DialogResult.Yes Then ExecutarDelete()
    End Sub

    Sub ExecutarDelete()
        ' With no current row, id is set to 0, which the check below treats as "nothing selected".
        If DataGridView1.CurrentRow Is Nothing Then
            id = 0
        Else
            id = DataGridView1.CurrentRow.Cells(0).Value.ToString
        End If
        'Deletar uma conta marcada
        If id = 0 Then
            MsgBox("Selecione uma conta para ser deletada")
        Else
            Try
                Using connection As New SQLiteConnection()

                    connection.ConnectionString = _
                           "Data Source=database.db;Version=3;Password=<DB_PASSWORD>"
                    connection.Open()
                    connection.ChangePassword("<DB_PASSWORD>")
                    Dim command As SQLiteCommand
                    command = connection.CreateCommand()
                    command.CommandText = "Delete FROM Contas
                Where ID=@id"
                    command.Parameters.AddWithValue("@id", id)
                    ' The bill is removed before the balance is adjusted. If this step throws, the
                    ' handler exits before touching CentroCusto.
                    command.ExecuteNonQuery()
                    command.Dispose()

                    connection.Close()
                End Using
                MsgBox("Conta deletada com sucesso")
            Catch ex As Exception
                MsgBox("Erro ao acessar o banco de dados: " & ex.Message)
                ' The bill was not deleted, so the fund's balance stays as it is.
                Exit Sub
            End Try

            'Efetuar o calculo da volta/retirada do dinheiro para o centro de custo

            Dim ClassificacaoDela As String
            Dim masterconnectionstring As String
            Dim FundoDela As String
            Dim AtualCentroCusto As Decimal
            Dim ValorDela As Decimal

            ' The grid is not reloaded after the DELETE, so the current row still holds the
            ' deleted bill. Cell 1 is its class, cell 5 its fund name and cell 11 its value,
            ' converted from text to Decimal.
            ClassificacaoDela = DataGridView1.CurrentRow.Cells(1).Value.ToString
            FundoDela = DataGridView1.CurrentRow.Cells(5).Value.ToString
            ValorDela = DataGridView1.CurrentRow.Cells(11).Value.ToString

            masterconnectionstring = "Data Source=database.db;Version=3;Password=<DB_PASSWORD>"


            Using con As New SQLiteConnection(masterconnectionstring)
                Dim cmdstr As String = "SELECT * From CentroCusto where NomeFundo=@fundo"

                con.Open()
                '   Open DB and command
                Using selectcmd As SQLiteCommand = con.CreateCommand
                    selectcmd.CommandText = cmdstr
                    selectcmd.Parameters.AddWithValue("@fundo", FundoDela)
                    '  Create a Data Reader
                    Using reader As SQLiteDataReader = selectcmd.ExecuteReader
                        While reader.Read
                            '  Retrieve data
                            AtualCentroCusto = reader.GetValue(4)
                            If ClassificacaoDela = "A Receber" Then AtualCentroCusto = AtualCentroCusto - ValorDela
                            If ClassificacaoDela = "A Pagar" Then AtualCentroCusto = AtualCentroCusto + ValorDela
                        End While
                    End Using
                End Using
            End Using

            ' If no fund row matched, AtualCentroCusto stays 0, but this UPDATE's WHERE clause
            ' then matches no row either, so no balance changes.
            Try
                Using connection As New SQLiteConnection()

                    connection.ConnectionString = _
                           "Data Source=database.db;Version=3;Password=<DB_PASSWORD>"
                    connection.Open()
                    connection.ChangePassword("<DB_PASSWORD>")
                    Dim command As SQLiteCommand
                    command = connection.CreateCommand()
                    command.CommandText = "Update CentroCusto SET VLAtual= @valor where NomeFundo=@fundo"
                    command.Parameters.AddWithValue("@valor", AtualCentroCusto)
                    command.Parameters.AddWithValue("@fundo", FundoDela)
                    command.ExecuteNonQuery()
                    command.Dispose()

                    connection.Close()
                End Using

            Catch ex As Exception
                MsgBox("Erro: " & ex.Message)
            End Try

            ' The form closes both when the update succeeds and after its error message is shown.
            Me.Close()
        End If

    End Sub


End Class
