Module modWYSIWYG
    ''' <summary>
    ''' The box wraps its lines at the printable width of the page: the paper's width (its height
    ''' in landscape) less the left and right margins, in hundredths of an inch, turned into the
    ''' box's pixels. The paper size is used rather than Bounds, which Mono gives without margins.
    ''' </summary>
    Public Function WYSIWYG_RTF(ByVal rtb As RichTextBox, ByVal doc As Printing.PrintDocument) As Integer
        Dim page As Printing.PageSettings = doc.DefaultPageSettings
        Dim largeur As Integer
        If page.Landscape Then
            largeur = page.PaperSize.Height
        Else
            largeur = page.PaperSize.Width
        End If
        largeur = largeur - page.Margins.Left - page.Margins.Right
        Using g As Graphics = rtb.CreateGraphics()
            rtb.RightMargin = CInt(largeur * g.DpiX / 100)
        End Using
        Return rtb.RightMargin
    End Function

    ''' <summary>The box wraps its lines at its own width again.</summary>
    Public Sub NoWYSIWYG_RTF(ByVal rtb As RichTextBox)
        rtb.RightMargin = 0
    End Sub
End Module
