Imports System.Data.SQLite

Public Class ConsultaUser
    ' FailIfMissing: opening a missing Auth.db would leave an empty file behind, and CriarUsuario
    ' only creates the table Auth when the file does not exist.
    Dim sConnectionString As String = "Data Source=Auth.db;Version=3;Password=DB_PASSWORD_PLACEHOLDER;FailIfMissing=True"

    Private Sub ConsultaUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Using conn As New SQLiteConnection(sConnectionString)
                conn.Open()
                Dim da As New SQLiteDataAdapter("Select ID, Login From Auth Order By ID", conn)
                Dim ds As New DataSet()
                da.Fill(ds, "Auth")
                DataGridView1.DataSource = ds.Tables("Auth")
            End Using
        Catch ex As Exception
            MsgBox("Sem sucesso: " & ex.Message)
        End Try
    End Sub
End Class
