''' <summary>
''' The last error: its code and its message.
''' </summary>
Public Class CErrore
    Public CodiceErrore As String
    Public MessaggioErrore As String
End Class
