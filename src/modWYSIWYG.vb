' SQUELETTE (issue 3).
Module modWYSIWYG
    Public Function WYSIWYG_RTF(ByVal rtb As RichTextBox, ByVal doc As Printing.PrintDocument) As Integer
        Return 0
    End Function
    Public Sub NoWYSIWYG_RTF(ByVal rtb As RichTextBox)
    End Sub
End Module
