Imports System.Data.SQLite


''' <summary>
''' A form that adds a login to the Auth table of the local SQLite file Auth.db. On Button1, it
''' first makes sure the file and table exist, then checks the three text boxes, then inserts the
''' row.
''' </summary>
Public Class CriarUsuario
    ''' <summary>
    ''' Opens Auth.db as SQLite format 3 with a password. The same string is repeated in
    ''' DatabaseAuth and in the insert step, so a change here must be made in all three places.
    ''' </summary>
    Dim sConnectionString As String = "Data Source=Auth.db;Version=3;Password=DB_PASSWORD_PLACEHOLDER"
    ''' <summary>
    ''' Overwritten for each row during the duplicate scan, so after a scan with no match it holds
    ''' the last row's login.
    ''' </summary>
    Dim Login As String
    Dim Senha As String

    ''' <summary>
    ''' DatabaseAuth must run first so that the file and table exist before CheckComplext selects
    ''' from and inserts into Auth; a missing table would make the select throw and land in the
    ''' catch message.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DatabaseAuth()
        CheckComplext()
    End Sub
    ''' <summary>
    ''' Each failed check shows a message and returns before anything is written. Only when the
    ''' duplicate scan and every check pass does it insert the row and close the form.
    ''' </summary>
    Sub CheckComplext()
        Try
            Using Conn As New SQLiteConnection(sConnectionString)
                Dim sSQLCommand As String = "Select * From Auth"
                Conn.Open()
                Using Command As SQLiteCommand = Conn.CreateCommand
                    Command.CommandText = sSQLCommand
                    Using reader As SQLiteDataReader = Command.ExecuteReader
                        ' Column 1 is Login, since ID is column 0 in the CREATE TABLE. The test is
                        ' exact and case-sensitive, so "Ana" and "ana" both pass here.
                        While reader.Read
                            Login = reader.GetString(1)
                            If TextBox1.Text = Login Then
                                MsgBox("Insira um nome para o Login diferente, este já existe ")
                                Exit Sub
                            End If

                        End While
                    End Using

                    ' The ElseIf chain stops at the first match, so only one message appears.
                    ' Login checks come before password checks: for example, "a!b" with a
                    ' 3-character password reports only the login error.
                    If TextBox1.Text.Contains("!") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("@") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("#") Then
                        MsgBox("Login contem caracter invalido")

                        Exit Sub
                    ElseIf TextBox1.Text.Contains("$") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("%") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("^") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("&") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("*") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("(") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains(")") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("-") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("_") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("+") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("=") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("{") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("}") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("\") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("/") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("<") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains(">") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("?") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("~") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains("'") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox1.Text.Contains(":") Then
                        MsgBox("Login contem caracter invalido")
                        Exit Sub
                    ElseIf TextBox2.Text.Length < 6 Then
                        MsgBox("Coloque uma senha maior que 6 caracteres")
                        Exit Sub
                    ElseIf TextBox2.Text <> TextBox3.Text Then
                        MsgBox("Senhas não batem")
                        Exit Sub
                    End If
                End Using
            End Using

            ' A separate connection is used for the write, opened after the reader's connection
            ' has been disposed.
            Using conn2 As New SQLiteConnection
                conn2.ConnectionString = "Data Source=Auth.db;Version=3;Password=DB_PASSWORD_PLACEHOLDER"
                conn2.Open()
                ' Sets the database password to the same value the connection string opens with,
                ' so later opens with that string keep working.
                conn2.ChangePassword("DB_PASSWORD_PLACEHOLDER")
                Using command2 As SQLiteCommand = conn2.CreateCommand
                    ' Both values are bound as parameters, so the login text goes in as data
                    ' rather than as part of the SQL.
                    command2.CommandText = "Insert Into Auth(Login,Senha) Values (@Login, @Senha)"
                    command2.Parameters.AddWithValue("@Login", TextBox1.Text)
                    ' Only HashSenha's salted result is stored, not the typed password.
                    command2.Parameters.AddWithValue("@Senha", HashSenha(TextBox2.Text))
                    command2.ExecuteNonQuery()
                    command2.Dispose()
                End Using
                conn2.Close()
            End Using

            ' Reached only when no check exited and the insert did not throw.
            MsgBox("Usuário Gerado com sucesso")
            Me.Close()

        Catch ex As Exception
            ' Catches errors from either connection, for example a UNIQUE violation on Login or a
            ' bad database password; nothing after the failing step runs.
            MsgBox("Sem sucesso: " & ex.Message)

        End Try

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        ' Masks typed characters; the mask is reapplied on each change.
        TextBox2.PasswordChar = "X"c
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        TextBox3.PasswordChar = "X"c
    End Sub
    ''' <summary>
    ''' The password is stored as "salt:hash", both in Base64: PBKDF2 with HMAC-SHA256, a random
    ''' 16-byte salt, 100000 iterations and a 32-byte hash.
    ''' </summary>
    Function HashSenha(senha As String) As String
        ' Each call draws a fresh random salt, so the same password hashes to a different string
        ' every time. To verify, split on ":", decode the salt and rerun with 100000 iterations
        ' and SHA256, then compare the 32 bytes. The stored text is 24 + 1 + 44 = 69 characters.
        Using pbkdf2 As New Rfc2898DeriveBytes(senha, 16, 100000, HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(pbkdf2.Salt) & ":" & Convert.ToBase64String(pbkdf2.GetBytes(32))
        End Using
    End Function
    ''' <summary>
    ''' Creates the file and table only when Auth.db is missing. An existing file without the Auth
    ''' table is left as it is.
    ''' </summary>
    Sub DatabaseAuth()
        Dim dbfile As String = "Auth.db"
        Dim sconAuth As String = "Data Source=Auth.db;Version=3;Password=DB_PASSWORD_PLACEHOLDER"
        ' ID autoincrements, Login is required and unique (exact, case-sensitive match), and Senha
        ' may be null.
        Dim createQuery As String = "CREATE TABLE  IF NOT EXISTS Auth('ID' INTEGER PRIMARY KEY AUTOINCREMENT,'Login' TEXT NOT NULL UNIQUE,'Senha' TEXT );"
        Dim FileExists As Boolean = My.Computer.FileSystem.FileExists(dbfile)
        If Not FileExists Then

            Try
                ' CreateFile makes an empty file; the table is then created over a password
                ' connection.
                SQLiteConnection.CreateFile(dbfile)
                Using c As SQLiteConnection = New SQLiteConnection(sconAuth)
                    c.Open()
                    Using cmd As SQLiteCommand = New SQLiteCommand(createQuery, c)
                        cmd.ExecuteNonQuery()
                        c.Close()
                    End Using
                End Using

                MsgBox("Criação de Tabelas de Autenticação - Sucesso")
            Catch ex As Exception
                ' After an error here, the click handler still goes on to CheckComplext.
                MessageBox.Show("Erro:" + ex.Message)
            End Try
        End If
    End Sub
End Class
