' SQUELETTE (issue 3).
Public Class DocxToText
    Public Sub New(ByVal chemin As String)
    End Sub
    Public Function ExtractText() As String
        Return ""
    End Function
End Class
