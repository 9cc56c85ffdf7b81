''' <summary>
''' Main window whose Button1 and Button2 open CriarUsuario and ConsultaUser through their default
''' form instances.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CriarUsuario.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ConsultaUser.Show()
    End Sub
End Class
