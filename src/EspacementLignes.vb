' SQUELETTE (issue 3).
Public Class EspacementLignes
    Inherits Form
    Public Sub RTFspacing(ByVal espacement As Integer)
    End Sub
End Class
