''' <summary>
''' Details of the cost centre clicked in ConsultaCentroCusto, which fills the text boxes.
''' </summary>
Public Class CCusto2
End Class
