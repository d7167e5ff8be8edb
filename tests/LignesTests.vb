''' <summary>Colouring the lines in two or three colours (ColorierLignes, through user32's stand-in).</summary>
Public Class LignesTests
    ''' <summary>Colours the text of the editor's box with the menu item; returns each line's first and last colours.</summary>
    Private Function Colorier(ByVal texte As String, ByVal article As ToolStripItem) As List(Of Color)
        ' Colorier works on the editor's single shared box, so it saves the three global line
        ' colours, clears the box and restores the colours in Finally, even when the click throws.
        Dim boite = Forms.Editeur.RichTextBox1
        Dim anciennes = {Ligne1Defaut, Ligne2Defaut, Ligne3Defaut}
        ' Three distinct known colours let the asserts tell which line got which colour.
        Ligne1Defaut = Color.Blue : Ligne2Defaut = Color.Red : Ligne3Defaut = Color.Green
        Dim couleurs As New List(Of Color)
        Try
            boite.Text = texte
            article.PerformClick()
            ' GetLineFromCharIndex(TextLength) is the index of the last display line, so wrapped
            ' lines are visited too.
            For i = 0 To boite.GetLineFromCharIndex(boite.TextLength)
                Dim debut = boite.GetFirstCharIndexFromLine(i)
                Dim fin = boite.GetFirstCharIndexFromLine(i + 1)
                If fin < 0 Then fin = boite.TextLength + 1
                For Each j In {debut, fin - 2}
                    boite.Select(j, 1)
                    couleurs.Add(boite.SelectionColor)
                Next
            Next
        Finally
            Ligne1Defaut = anciennes(0) : Ligne2Defaut = anciennes(1) : Ligne3Defaut = anciennes(2)
            boite.Clear()
        End Try
        Return couleurs
    End Function

    <Fact>
    Public Sub DeuxCouleursAlternentLesLignes()
        UI.Run(Sub()
                   Dim c = Colorier("un" & vbLf & "deux" & vbLf & "trois", Forms.Editeur.BoutonColorier2)
                   Assert.Equal({Color.Blue, Color.Blue, Color.Red, Color.Red, Color.Blue, Color.Blue}, c)
               End Sub)
    End Sub

    <Fact>
    Public Sub TroisCouleursRepartentALaQuatriemeLigne()
        UI.Run(Sub()
                   Dim c = Colorier("un" & vbLf & "deux" & vbLf & "trois" & vbLf & "quatre", Forms.Editeur.BoutonColorier3)
                   ' The fourth line starts the cycle again with the first colour.
                   Assert.Equal({Color.Blue, Color.Blue, Color.Red, Color.Red, Color.Green, Color.Green, Color.Blue, Color.Blue}, c)
               End Sub)
    End Sub

    ''' <summary>In a narrow box a paragraph wraps, and each display line gets its own colour.</summary>
    <Fact>
    Public Sub ParagrapheRepliéCompteCommePlusieursLignes()
        UI.Run(Sub()
                   Dim boite = Forms.Editeur.RichTextBox1
                   Dim largeur = boite.Width
                   ' The narrow width forces the one paragraph to wrap, and Finally puts the width
                   ' back.
                   boite.Width = 120
                   Try
                       Dim c = Colorier("le chat noir dort sur le tapis rouge du salon", Forms.Editeur.BoutonColorier2)
                       Assert.True(c.Count >= 6)
                       Assert.Equal(Enumerable.Range(0, c.Count).Select(Function(k) If(k \ 2 Mod 2 = 0, Color.Blue, Color.Red)), c)
                   Finally
                       boite.Width = largeur
                   End Try
               End Sub)
    End Sub
End Class
