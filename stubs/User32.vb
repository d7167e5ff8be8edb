' Stand-in for user32.dll (Windows API), managed side: SendMessage as ColorierLignes sends it,
' answered from the text box that the handle names. libuser32.dll.so (User32.c) hands it here.
Public NotInheritable Class User32
    Private Const EM_GETLINECOUNT As UInteger = &HBA
    Private Const EM_LINELENGTH As UInteger = &HC1

    Public Shared Function SendMessage(hWnd As IntPtr, Msg As UInteger, wParam As IntPtr, lParam As IntPtr) As IntPtr
        Dim boite = TryCast(Control.FromHandle(hWnd), TextBoxBase)
        If boite Is Nothing Then Return IntPtr.Zero
        Select Case Msg
            Case EM_GETLINECOUNT
                ' Display lines: a wrapped paragraph counts as several, an empty box as one.
                Return New IntPtr(boite.GetLineFromCharIndex(boite.TextLength) + 1)
            Case EM_LINELENGTH
                ' The line that holds character wParam, without its line break. A wrapped line
                ' breaks at the blanks where it wraps: they are left out too, as Mono's box
                ' formats one character too many for a selection that ends right at a wrap.
                Dim ligne = boite.GetLineFromCharIndex(wParam.ToInt32())
                Dim debut = boite.GetFirstCharIndexFromLine(ligne)
                Dim fin = boite.GetFirstCharIndexFromLine(ligne + 1)
                Dim texte = boite.Text.Substring(debut, If(fin < 0, boite.TextLength, fin) - debut)
                If texte.EndsWith(vbLf) Then Return New IntPtr(texte.TrimEnd(vbCr, vbLf).Length)
                If fin < 0 Then Return New IntPtr(texte.Length)
                Return New IntPtr(texte.TrimEnd(" "c).Length)
        End Select
        Return IntPtr.Zero
    End Function
End Class
