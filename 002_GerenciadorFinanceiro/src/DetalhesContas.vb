''' <summary>
''' Details of the bill clicked in ConsultaContas, which fills the text boxes.
''' </summary>
Public Class DetalhesContas
End Class
