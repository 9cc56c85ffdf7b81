Imports System.Data.SQLite

''' <summary>
''' Runs the SQL of the forms that insert rows and fill grids, on the database.db that Form1 makes,
''' with the connection string of Form1 and ConsultaContas. Each value goes in as a parameter:
''' the first as @0, the next as @1, and so on. Errors reach the caller, which shows them.
''' </summary>
Module Banco
    Const sConnectionString As String = "Data Source=database.db;Version=3;Password=<DB_PASSWORD>"

    Sub Executar(sql As String, ParamArray valores As Object())
        Using conn As New SQLiteConnection(sConnectionString)
            conn.Open()
            Comando(sql, conn, valores).ExecuteNonQuery()
        End Using
    End Sub

    Function Tabela(sql As String, ParamArray valores As Object()) As DataTable
        Using conn As New SQLiteConnection(sConnectionString)
            conn.Open()
            Dim dados As New DataTable()
            Using da As New SQLiteDataAdapter(Comando(sql, conn, valores))
                da.Fill(dados)
            End Using
            Return dados
        End Using
    End Function

    Private Function Comando(sql As String, conn As SQLiteConnection, valores As Object()) As SQLiteCommand
        Dim command As New SQLiteCommand(sql, conn)
        For i = 0 To valores.Length - 1
            command.Parameters.AddWithValue("@" & i, valores(i))
        Next
        Return command
    End Function
End Module
