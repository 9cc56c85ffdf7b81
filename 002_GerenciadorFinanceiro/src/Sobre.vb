''' <summary>
''' On load, shows the assembly's product name and version from My.Application.Info.
''' </summary>
Public Class Sobre

    Private Sub Sobre_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.ProductName
        Label2.Text = "Versão " & My.Application.Info.Version.ToString
    End Sub
End Class
