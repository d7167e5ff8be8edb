' SQUELETTE (issue 3).
Module MiseEnForme
    Public Sub SetSelectionFont(ByVal nom As String)
    End Sub
    Public Sub SetSelectionSize(ByVal taille As Single)
    End Sub
    Public Sub SetSelectionBold(ByVal valeur As Boolean)
    End Sub
    Public Sub SetSelectionItalic(ByVal valeur As Boolean)
    End Sub
    Public Sub SetSelectionUnderlined(ByVal valeur As Boolean)
    End Sub
    Public Function FormatRange(ByVal measureOnly As Boolean, ByVal e As Printing.PrintPageEventArgs, ByVal charFrom As Integer, ByVal charTo As Integer, ByVal rtb As RichTextBox) As Integer
        Return charTo
    End Function
    Public Sub FormatRangeDone(ByVal rtb As RichTextBox)
    End Sub
End Module
