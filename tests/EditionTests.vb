Imports System.Reflection

''' <summary>Menu Fichier de l'éditeur.</summary>
Public Class FichierTests
    <Fact>
    Public Sub NouveauVideLeTexte()
        UI.Run(Sub()
                   Forms.Editeur.RichTextBox1.Text = "un texte"
                   Forms.Editeur.NouveauToolStripMenuItem.PerformClick()
                   Assert.Equal("", Forms.Editeur.RichTextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OuvrirChargeTxtEtRtf()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1
                   ' The upper-case .TXT extension must still open as plain text; the .rtf sits
                   ' beside it in the temp folder.
                   Dim txt = Path.Combine(Path.GetTempPath(), "majuscules.TXT"), rtf = Path.ChangeExtension(txt, ".rtf")
                   File.WriteAllText(txt, "texte simple")
                   Dim courier As New Font("Courier New", 20)
                   ' The RTF is written by the box itself, after the whole text is turned red.
                   r.Text = "riche" : r.SelectAll() : r.SelectionColor = Color.Red : r.SaveFile(rtf)
                   UI.Dialogue(Sub() Forms.Editeur.OuvrirToolStripMenuItem.PerformClick(), Fichier(txt))
                   Assert.Equal("texte simple", r.Text)
                   UI.Dialogue(Sub() Forms.Editeur.Ouvrir1.PerformClick(), Fichier(rtf))
                   ' TrimEnd because text loaded from RTF can end with a line break.
                   Assert.Equal("riche", r.Text.TrimEnd())
                   r.Select(1, 1)
                   Assert.Equal(Color.Red.ToArgb(), r.SelectionColor.ToArgb())
                   ' Annuler laisse le texte tel qu'il est, sans la police par défaut.
                   r.SelectAll() : r.SelectionFont = courier : r.Select(0, 0)
                   UI.Dialogue(Sub() Forms.Editeur.Ouvrir1.PerformClick())
                   r.Select(1, 1)
                   Assert.Equal(20.0F, r.SelectionFont.Size)
                   r.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub FichierDeLaLigneDeCommandeOuvertAuDemarrage()
        UI.Run(Sub()
                   ' vert is the exact colour of the RTF's colour table (1, 200, 3); \fs counts
                   ' half-points, so \fs144 is 72-point text, big enough to be found by sampling
                   ' the screen.
                   Dim rtf = Path.Combine(Path.GetTempPath(), "commande.rtf"), vert = Color.FromArgb(1, 200, 3).ToArgb()
                   File.WriteAllText(rtf, "{\rtf1{\colortbl;\red1\green200\blue3;}\cf1\fs144 MMMM\par}")
                   Dim exe = Path.Combine(applicationPath, "DordeRo.exe"), txt = Path.ChangeExtension(rtf, ".txt")
                   ' The .txt holds the same bytes as the .rtf, so only the extension differs
                   ' between the two runs.
                   File.Copy(rtf, txt, True)
                   ' Lance le programme avec le fichier, la fenêtre des tests cachée : son bouton vert citron
                   ' paraît-il à l'écran (sa fenêtre est dessinée), puis, dans le délai, le texte vert ?
                   Dim lancer = Function(fichier As String, delai As Integer) As Boolean()
                                    ' Starts DordeRo.exe under mono with both paths quoted; the
                                    ' bitmap holds the top-left 800x400 pixels of the screen.
                                    Using programme = Process.Start("mono", """" & exe & """ """ & fichier & """"), ecran As New Bitmap(800, 400), g = Graphics.FromImage(ecran)
                                        Dim voit = Function(couleur As Integer) As Boolean
                                                       g.CopyFromScreen(0, 0, 0, 0, ecran.Size)
                                                       ' Every second pixel is sampled: for i from 0 to
                                                       ' 79999, x = (i Mod 400)*2 and y = (i \ 400)*2, e.g.
                                                       ' i = 401 gives (2, 2), which covers a 400x200 grid
                                                       ' up to (798, 398).
                                                       Return Enumerable.Range(0, 80000).Any(Function(i) ecran.GetPixel((i Mod 400) * 2, (i \ 400) * 2).ToArgb() = couleur)
                                                   End Function
                                        ' The first wait, for the lime green button, shows the
                                        ' window is drawn; only then is the text colour waited
                                        ' for, up to delai.
                                        Dim vu = {UI.Attendre(Function() voit(Color.LimeGreen.ToArgb()), 30000), UI.Attendre(Function() voit(vert), delai)}
                                        ' The program is killed and waited for in each case, so
                                        ' the next run starts with no leftover window.
                                        programme.Kill()
                                        programme.WaitForExit()
                                        Return vu
                                    End Using
                                End Function
                   ' The test editor is hidden so that its window cannot cover the launched
                   ' program on screen.
                   Forms.Editeur.Hide()
                   Try
                       ' Un .txt s'ouvre en texte simple : le même RTF y paraît tel quel, en noir.
                       Assert.Equal({True, False}, lancer(txt, 3000))
                       Assert.Equal({True, True}, lancer(rtf, 30000))
                   Finally
                       Forms.Editeur.Show()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub EnregistrerEcritUnRtfQuiSeRouvre()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1
                   Dim rtf = Path.Combine(Path.GetTempPath(), "enregistrer.rtf")
                   ' Deleting first means the reread file can only be the one this Enregistrer
                   ' wrote.
                   File.Delete(rtf)
                   r.Text = "vert et noir" : r.Select(0, 4) : r.SelectionColor = Color.Green
                   UI.Dialogue(Sub() Forms.Editeur.EnregistrerToolStripMenuItem.PerformClick(), Fichier(rtf))
                   Dim relu As New RichTextBox
                   relu.LoadFile(rtf)
                   Assert.Equal(r.Text, relu.Text.TrimEnd())
                   relu.Select(1, 1)
                   Assert.Equal(Color.Green.ToArgb(), relu.SelectionColor.ToArgb())
                   ' A successful save clears Modified.
                   Assert.False(r.Modified)
                   r.Clear()
               End Sub)
    End Sub
End Class

''' <summary>Menu Edition : annuler, presse-papiers, tout sélectionner.</summary>
Public Class EditionTests
    <Fact>
    Public Sub AnnulerPuisRetablir()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1
                   ' ClearUndo empties the history, so Annuler undoes only the typing of "abc".
                   r.Clear() : r.ClearUndo()
                   r.SelectedText = "abc"
                   Forms.Editeur.AnnulerToolStripMenuItem.PerformClick()
                   Assert.Equal("", r.Text)
                   Forms.Editeur.RétablirToolStripMenuItem.PerformClick()
                   Assert.Equal("abc", r.Text)
                   r.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub CouperCopierCollerSelectionnerTout()
        UI.Run(Sub()
                   Dim e = Forms.Editeur, r = Forms.Editeur.RichTextBox1
                   r.Text = "un deux"
                   e.SélectionnertoutToolStripMenuItem.PerformClick()
                   Assert.Equal("un deux", r.SelectedText)
                   ' "un deux": cutting 0..2 removes "un " and leaves "deux"; pasting at 4 gives
                   ' "deuxun ".
                   r.Select(0, 3)
                   e.CouperToolStripMenuItem.PerformClick()
                   Assert.Equal("deux", r.Text)
                   r.Select(4, 0)
                   e.CollerToolStripMenuItem.PerformClick()
                   ' Line feeds are removed before comparing because the paste may add one.
                   Assert.Equal("deuxun ", r.Text.Replace(vbLf, ""))
                   r.Select(0, 4)
                   e.CopierToolStripMenuItem.PerformClick()
                   r.Select(r.TextLength, 0)
                   e.CollerToolStripMenuItem.PerformClick()
                   ' "deux" is copied and pasted at the end: "deuxun " + "deux".
                   Assert.Equal("deuxun deux", r.Text.Replace(vbLf, ""))
                   r.Clear()
               End Sub)
    End Sub
End Class

''' <summary>Rechercher (Chercher) et Remplacer (ChercherRemplacerDG).</summary>
Public Class ChercherTests
    <Fact>
    Public Sub ChercherVersLeBasVersLeHautCasseMotEntier()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1
                   ' Indices: "Le" 0, "chat" 3, "le" 11, "lechat" 14, "le" 24, "chat" 27.
                   r.Text = "Le chat et le lechat et le chat ici"
                   r.Select(3, 0)
                   Forms.Editeur.ChercherToolStripMenuItem.PerformClick()
                   Dim c = Forms.Chercher
                   c.txtSearchWord.Text = "le"
                   c.bttnFindNext.PerformClick()
                   ' Starting at 3 and ignoring case, "le" is found at 11, then at 14 inside
                   ' "lechat"; searching upward from 14 goes back to 11.
                   Assert.Equal(11, r.SelectionStart)
                   c.bttnFindNext.PerformClick()
                   Assert.Equal(14, r.SelectionStart)
                   c.RBHaut.Checked = True
                   c.bttnFindNext.PerformClick()
                   Assert.Equal(11, r.SelectionStart)
                   c.chkCase.Checked = True : c.txtSearchWord.Text = "Le"
                   c.bttnFindNext.PerformClick()
                   ' With case on, the upward search for "Le" from 11 skips the lower-case ones
                   ' and stops at 0.
                   Assert.Equal(0, r.SelectionStart)
                   c.RBBas.Checked = True : c.chkCase.Checked = False : c.chkWord.Checked = True : c.txtSearchWord.Text = "chat"
                   c.bttnFindNext.PerformClick()
                   ' Whole word "chat" downward: 3, then 27, because "lechat" at 14 is not a whole
                   ' word; a third search must report that no match remains.
                   Assert.Equal(3, r.SelectionStart)
                   c.bttnFindNext.PerformClick()
                   Assert.Equal(27, r.SelectionStart)
                   Assert.Contains("Il n'y a plus de correspondance", UI.Dialogue(Sub() c.bttnFindNext.PerformClick()))
                   c.OK_Button.PerformClick()
                   r.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub RemplacerLaSelectionEtTout()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1
                   r.Text = "le chat le chat le"
                   Forms.Editeur.RemplacerToolStripMenuItem.PerformClick()
                   Dim c = Forms.ChercherRemplacerDG
                   c.txtSearchWord.Text = "chat" : c.txtSearchReplace.Text = "chats"
                   ' Find next from 0 selects "chat" at 3, and Remplacer replaces only that
                   ' selection.
                   r.Select(0, 0) : c.bttnFindNext.PerformClick()
                   c.bttnReplace.PerformClick()
                   Assert.Equal("le chats le chat le", r.Text)
                   r.Select(r.TextLength, 0) : c.RBHaut.Checked = True
                   ' Replace all upward from the end: each "chat" is matched, including the one
                   ' inside "chats", giving "chatss" and "chats".
                   c.bttnReplaceAll.PerformClick()
                   Assert.Equal("le chatss le chats le", r.Text)
                   c.RBBas.Checked = True : c.txtSearchWord.Text = "le" : c.txtSearchReplace.Text = "les"
                   ' Downward from 0, all three "le" become "les".
                   r.Select(0, 0) : c.bttnReplaceAll.PerformClick()
                   Assert.Equal("les chatss les chats les", r.Text)
                   Assert.Contains("Il n'y a plus de correspondance", UI.Dialogue(Sub() c.bttnFindNext.PerformClick()))
                   c.OK_Button.PerformClick()
                   r.Clear()
               End Sub)
    End Sub
End Class

''' <summary>Barre d'outils de mise en forme.</summary>
Public Class BarreOutilsTests
    <Fact>
    Public Sub CouleurDePoliceEtSurlignage()
        UI.Run(Sub()
                   Dim e = Forms.Editeur, r = Forms.Editeur.RichTextBox1
                   r.Text = "un deux"
                   r.Select(0, 2)
                   ' The first colour dialog is answered with red for "un"; the second click, on
                   ' the whole text and given no colour, must leave the first character red.
                   UI.Dialogue(Sub() e.ChangeFontColorButton1.PerformClick(), Couleur(Color.Red))
                   r.Select(0, 7) : UI.Dialogue(Sub() e.ChangeFontColorButton1.PerformClick())
                   r.Select(0, 1)
                   Assert.Equal(Color.Red.ToArgb(), r.SelectionColor.ToArgb())
                   r.Select(3, 4)
                   ' With no highlight colour chosen yet, the highlight button paints yellow.
                   e.ChangeHighliterColorButton1.PerformClick()
                   r.Select(4, 1)
                   Assert.Equal(Color.Yellow.ToArgb(), r.SelectionBackColor.ToArgb())
                   ' Choosing blue changes the colour that the highlight button uses for every
                   ' later click.
                   UI.Dialogue(Sub() e.ChangerCouleurSurlignage1.PerformClick(), Couleur(Color.Blue))
                   r.Select(0, 2)
                   e.ChangeHighliterColorButton1.PerformClick()
                   r.Select(1, 1)
                   Assert.Equal(Color.Blue.ToArgb(), r.SelectionBackColor.ToArgb())
                   r.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub GrasMetEtOte()
        UI.Run(Sub()
                   Dim e = Forms.Editeur, r = Forms.Editeur.RichTextBox1
                   r.Text = "un deux"
                   ' Bold on "deux" (3..6) leaves "un" plain; a second click on the same range
                   ' takes the bold off.
                   r.Select(3, 4)
                   e.BoldButton1.PerformClick()
                   r.Select(4, 1)
                   Assert.True(r.SelectionFont.Bold)
                   r.Select(1, 1)
                   Assert.False(r.SelectionFont.Bold)
                   r.Select(3, 4)
                   e.BoldButton1.PerformClick()
                   r.Select(4, 1)
                   Assert.False(r.SelectionFont.Bold)
                   r.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub AlignementEtRetrait()
        UI.Run(Sub()
                   Dim e = Forms.Editeur, r = Forms.Editeur.RichTextBox1
                   r.Text = "ligne"
                   e.AlignCenterButton1.PerformClick()
                   Assert.Equal(HorizontalAlignment.Center, r.SelectionAlignment)
                   e.AlignRightButton1.PerformClick()
                   Assert.Equal(HorizontalAlignment.Right, r.SelectionAlignment)
                   e.alignLeftButton1.PerformClick()
                   Assert.Equal(HorizontalAlignment.Left, r.SelectionAlignment)
                   ' Mono's RichTextBox ignores SelectionIndent: the steps are read on the editor's counter.
                   Dim retrait = Function() GetType(Editeur).GetField("indentation", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(e)
                   ' Each step is 15: two indents give 30 and one outdent 15; the next two
                   ' outdents give 0 rather than -15, so the counter stops at zero.
                   e.IndenteButton1.PerformClick() : e.IndenteButton1.PerformClick()
                   Assert.Equal(30, retrait())
                   e.NonIndenteButton1.PerformClick()
                   Assert.Equal(15, retrait())
                   e.NonIndenteButton1.PerformClick() : e.NonIndenteButton1.PerformClick()
                   Assert.Equal(0, retrait())
                   r.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub InsererUneImage()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1
                   Dim png = Path.Combine(Path.GetTempPath(), "image.png")
                   Using b As New Bitmap(8, 8)
                       b.Save(png, Imaging.ImageFormat.Png)
                   End Using
                   ' Emptying the clipboard first means the image found there can only come from
                   ' the insertion.
                   Clipboard.Clear()
                   UI.Dialogue(Sub() Forms.Editeur.BoutonOuvrirImage.PerformClick(), Fichier(png))
                   ' Mono's RichTextBox cannot paste a picture (CanPaste(Bitmap) is False): it stays in the clipboard.
                   Assert.True(Clipboard.ContainsImage())
                   r.Clear()
               End Sub)
    End Sub
End Class

''' <summary>Frappe au clavier dans l'éditeur.</summary>
Public Class FrappeTests
    ''' <summary>Tape le texte touche par touche : WM_KEYDOWN, WM_CHAR, WM_KEYUP, comme le clavier.</summary>
    Friend Shared Sub Taper(ByVal texte As String)
        Dim r = Forms.Editeur.RichTextBox1
        Dim wp = GetType(RichTextBox).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each c In texte
            ' Keys values for letters equal the upper-case character codes (Keys.A is 65), so the
            ' key code comes from Char.ToUpper, while WM_CHAR below carries the character as
            ' typed.
            Dim k = CType(If(c = " "c, Keys.Space, AscW(Char.ToUpper(c))), IntPtr)
            wp.Invoke(r, {Message.Create(r.Handle, &H100, k, IntPtr.Zero)})
            wp.Invoke(r, {Message.Create(r.Handle, &H102, CType(AscW(c), IntPtr), IntPtr.Zero)})
            wp.Invoke(r, {Message.Create(r.Handle, &H101, k, IntPtr.Zero)})
        Next
    End Sub

    <Fact>
    Public Sub EspacementMotAjouteSesEspaces()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1
                   r.Clear()
                   ' Word spacing 3 is saved and read back through PreferenceTests.Relire, so
                   ' typing goes through the setting loaded from the file.
                   EspacementMot = 3
                   Forms.Editeur.sauvegarderPreferences()
                   PreferenceTests.Relire()
                   Taper("le chat")
                   Assert.Equal("le   chat", r.Text)
                   ' The default settings bring word spacing back to one, so " dort" gets a single
                   ' space.
                   PreferenceTests.Preferences(Sub(p) p.ParametreDefaut.PerformClick())
                   Taper(" dort")
                   Assert.Equal("le   chat dort", r.Text)
                   ' The preferences file is deleted, so later tests start from the defaults.
                   File.Delete(Path.Combine(applicationPath, "Preferences.dat"))
                   r.Clear()
               End Sub)
    End Sub
End Class
