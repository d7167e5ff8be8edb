Imports System.IO.Compression
Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>The small dialogs of Editeur's menus and the .odt/.docx readers.</summary>
Public Class DialoguesTests
    Private Const Prive = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' Searches the whole control tree of f, not just its direct children, and returns the first
    ''' Button whose Text equals texte exactly; if none matches, First throws
    ''' InvalidOperationException.
    ''' </summary>
    Private Function Bouton(ByVal f As Form, ByVal texte As String) As Button
        Return Tous(f).OfType(Of Button)().First(Function(b) b.Text = texte)
    End Function

    ''' <summary>
    ''' Yields every descendant of c depth-first, each control followed by its own children, but
    ''' never c itself; the recursion is lazy, so controls are walked only while a caller keeps
    ''' enumerating.
    ''' </summary>
    Private Function Tous(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Tous(x)))
    End Function

    <Fact>
    Public Sub AProposMontreTitreVersionEtDescription()
        UI.Run(Sub()
                   Dim vu = UI.Dialogue(Sub() Forms.Editeur.AProposToolStripMenuItem.PerformClick())
                   ' The expected strings come from the application's assembly information, so the
                   ' dialog must show the title, the version written out in full and the
                   ' description.
                   Dim info = DordeRo.My.MyProject.Application.Info
                   Assert.Contains(info.Title, vu)
                   Assert.Contains(info.Version.ToString(), vu)
                   Assert.Contains(info.Description, vu)
               End Sub)
    End Sub

    ''' <summary>Closing a modified text: "Non" opens no save dialog, "Oui" saves through Enregistrer.</summary>
    <Fact>
    Public Sub FermetureNonNEnregistrePasOuiEnregistre()
        UI.Run(Sub()
                   Dim boite = Forms.Editeur.RichTextBox1
                   ' Calls the private FormClosing handler directly with a UserClosing reason
                   ' instead of closing the form, so the editor stays open for the later steps and
                   ' for the other tests.
                   Dim fermer As Action = Sub() GetType(Editeur).GetMethod("Form1_FormClosing", Prive).Invoke(Forms.Editeur, {Forms.Editeur, New FormClosingEventArgs(CloseReason.UserClosing, False)})
                   Dim fichier = Path.Combine(Path.GetTempPath(), "fermeture.rtf")
                   ' Deleting the file first means the text read back at the end can only have
                   ' been written by the Oui step of this test.
                   File.Delete(fichier)
                   boite.Text = "texte"
                   ' Marks the box as changed, so there is unsaved text when the closing handler
                   ' runs.
                   boite.Modified = True
                   ' Starts at "?" and not Nothing, so the Assert.Null below proves the inner call
                   ' ran and returned Nothing, rather than the variable never being assigned.
                   Dim sauvegarde As String = "?"
                   Dim vu = UI.Dialogue(fermer, Sub(f) sauvegarde = UI.Dialogue(Sub() Bouton(f, "Non").PerformClick()))
                   Assert.Contains("enregistrer", vu)
                   Assert.Null(sauvegarde)
                   ' After Non the text still counts as modified, because nothing was written.
                   Assert.True(boite.Modified)
                   ' Second closing: Oui is clicked and its save dialog is answered with fichier;
                   ' the file must then hold the text, and Modified must be False.
                   UI.Dialogue(fermer, Sub(f) UI.Dialogue(Sub() Bouton(f, "Oui").PerformClick(), Reponses.Fichier(fichier)))
                   Assert.False(boite.Modified)
                   Assert.Contains("texte", File.ReadAllText(fichier))
                   File.Delete(fichier)
                   boite.Clear()
               End Sub)
    End Sub

    ''' <summary>With 3 chosen, a space typed after a word comes out as three.</summary>
    <Fact>
    Public Sub EspacementMotsTroisDonneTroisEspaces()
        UI.Run(Sub()
                   UI.Dialogue(Sub() Forms.Editeur.EspacementMotsToolStripMenuItem1.PerformClick(),
                               Sub(f)
                                   CType(f, EspacementMots).NombreEspaces.Value = 3
                                   CType(f, EspacementMots).OK_Button.PerformClick()
                               End Sub)
                   Dim boite = Forms.Editeur.RichTextBox1
                   boite.Text = "un"
                   boite.Select(2, 0)
                   Dim wndProc = GetType(RichTextBox).GetMethod("WndProc", Prive)
                   ' WM_KEYDOWN (&H100) for the space key, then WM_CHAR (&H102) with character 32,
                   ' are sent straight into RichTextBox's private WndProc, which mimics a real key
                   ' press after the word "un".
                   wndProc.Invoke(boite, {Message.Create(boite.Handle, &H100, New IntPtr(Keys.Space), IntPtr.Zero)})
                   wndProc.Invoke(boite, {Message.Create(boite.Handle, &H102, New IntPtr(32), IntPtr.Zero)})
                   Assert.Equal(3, EspacementMot)
                   ' "un" followed by the three spaces chosen in the dialog gives a 5-character
                   ' text.
                   Assert.Equal("un   ", boite.Text)
                   ' Resets the shared spacing state, so the tests that run after this one type
                   ' single spaces again.
                   EspacementMot = 1
                   Espace = ""
                   boite.Clear()
               End Sub)
    End Sub

    ''' <summary>
    ''' Double spacing keeps the text and its bold word; the RTF built for the box carries
    ''' \sl480\slmult1 on every \pard in place of the spacing it had (Mono's box drops \sl on reading).
    ''' </summary>
    <Fact>
    Public Sub EspacementLignesDoubleGardeTexteEtFormat()
        UI.Run(Sub()
                   Dim boite = Forms.Editeur.RichTextBox1
                   boite.Text = "un mot" & vbLf & "deux"
                   boite.Select(3, 3)
                   boite.SelectionFont = New Font(boite.Font, FontStyle.Bold)
                   Forms.Editeur.EspacementLignesToolStripMenuItem.PerformClick()
                   Forms.EspacementLignes.RadioDouble.Checked = True
                   Forms.EspacementLignes.OK_Button.PerformClick()
                   Assert.Equal(40, EspacementLigne)
                   Assert.Equal("un mot" & vbLf & "deux", boite.Text)
                   ' In "un mot", index 4 is the "o" inside the bold range 3..5, and index 1 is
                   ' the "n" of the plain word.
                   boite.Select(4, 1)
                   Assert.True(boite.SelectionFont.Bold)
                   boite.Select(1, 1)
                   Assert.False(boite.SelectionFont.Bold)
                   ' Adds \sl360\slmult1 after every \pard so RtfEspace has old spacing to
                   ' replace, then appends a \pard\plain, a \pardeftab (another control word that
                   ' begins with "pard") and a bare \pard.
                   Dim rtf = boite.Rtf.Replace("\pard", "\pard\sl360\slmult1 ") & "\pard\plain\pardeftab \pard x}"
                   rtf = GetType(EspacementLignes).GetMethod("RtfEspace", Prive).Invoke(Forms.EspacementLignes, {rtf, 40})
                   ' The lookahead (?![a-z]) counts \pard only when it stands alone, which leaves
                   ' out \pardeftab; every such \pard must carry \sl480\slmult1.
                   Assert.Equal(Regex.Matches(rtf, "\\pard(?![a-z])").Count, Regex.Matches(rtf, "\\pard\\sl480\\slmult1").Count)
                   ' \sl\d matches \sl480 or \sl360 but not \slmult1, so this counts only the
                   ' spacing values, and the total must be three.
                   Assert.Equal(3, Regex.Matches(rtf, "\\sl\d").Count)
                   ' \pardeftab must come through untouched, with its trailing space.
                   Assert.Contains("\pardeftab ", rtf)
                   EspacementLigne = 30
                   boite.Clear()
               End Sub)
    End Sub

    ''' <summary>OK keeps the non-empty lines and writes the file read at start; Annuler changes nothing.</summary>
    <Fact>
    Public Sub MotsOutilsOKEcritLeFichierRelu()
        UI.Run(Sub()
                   Dim fichier = Path.Combine(applicationPath, "MotsOutils.txt")
                   ' The file and the shared list are saved here and restored in Finally, so later
                   ' tests see the original words even when an assertion fails.
                   Dim avant = File.ReadAllBytes(fichier)
                   Dim liste = liste_outils.ToList()
                   ' choisir opens the dialog from the menu, fills the word box with texte, and
                   ' clicks the button whose caption is b.
                   Dim choisir = Sub(texte As String, b As String) UI.Dialogue(Sub() Forms.Editeur.MotsOutilsToolStripMenuItem.PerformClick(),
                                                                          Sub(f)
                                                                              CType(f, SetUpMotsOutil).TextBoxMots.Text = texte
                                                                              Bouton(f, b).PerformClick()
                                                                          End Sub)
                   Try
                       ' The input is "le", an empty line and " la ": blank lines are dropped and
                       ' spaces trimmed, which leaves exactly le and la.
                       choisir("le" & vbCrLf & vbCrLf & " la ", "OK")
                       Assert.Equal({"le", "la"}, liste_outils)
                       ' Annuler with "du" must leave the file alone: after the list is cleared,
                       ' rereading the file must give back le and la.
                       choisir("du", "Annuler")
                       liste_outils.Clear()
                       Forms.Editeur.lectureFichierMotsOutils(fichier)
                       Assert.Equal({"le", "la"}, liste_outils)
                   Finally
                       File.WriteAllBytes(fichier, avant)
                       liste_outils.Clear()
                       liste_outils.AddRange(liste)
                   End Try
               End Sub)
    End Sub

    ''' <summary>Ouvrir of an .odt and of a .docx: their paragraphs, one a line, tabs, breaks and spaces kept.</summary>
    <Fact>
    Public Sub OuvrirOdtEtDocxDonneLeursParagraphes()
        UI.Run(Sub()
                   Dim ouvrir = Function(fichier As String, entree As String, xml As String) As String
                                    ' The archive is disposed before Ouvrir runs, which makes
                                    ' ZipArchive finish writing the file; an archive still open
                                    ' would not be a complete zip.
                                    Using zip As New ZipArchive(File.Create(fichier), ZipArchiveMode.Create)
                                        Using w As New StreamWriter(zip.CreateEntry(entree).Open())
                                            w.Write(xml)
                                        End Using
                                    End Using
                                    UI.Dialogue(Sub() Forms.Editeur.OuvrirToolStripMenuItem.PerformClick(), Reponses.Fichier(fichier))
                                    File.Delete(fichier)
                                    Return Forms.Editeur.RichTextBox1.Text
                                End Function
                   ' ODT: the heading and each paragraph give one line each, text:tab gives a tab,
                   ' text:line-break a line feed, text:s with c=2 two spaces, and the text inside
                   ' a list item's span is kept.
                   Assert.Equal("Titre" & vbLf & "un" & vbTab & "deux" & vbLf & "trois  x" & vbLf & "fin",
                                ouvrir(Path.Combine(Path.GetTempPath(), "essai.odt"), "content.xml", "<office:document-content xmlns:office='urn:oasis:names:tc:opendocument:xmlns:office:1.0' xmlns:text='urn:oasis:names:tc:opendocument:xmlns:text:1.0'><office:body><office:text>" &
                                "<text:h>Titre</text:h><text:p>un<text:tab/>deux<text:line-break/>trois<text:s text:c='2'/>x</text:p><text:list><text:list-item><text:p><text:span>fin</text:span></text:p></text:list-item></text:list></office:text></office:body></office:document-content>"))
                   ' DOCX: the w:tab inside w:pPr/w:tabs is only a tab stop and must add no text,
                   ' while the w:tab inside the run gives a tab and w:br a line feed;
                   ' xml:space='preserve' keeps the double space.
                   Assert.Equal("un" & vbTab & "deux" & vbLf & "trois  x" & vbLf & "fin",
                                ouvrir(Path.Combine(Path.GetTempPath(), "essai.docx"), "word/document.xml", "<w:document xmlns:w='http://schemas.openxmlformats.org/wordprocessingml/2006/main'><w:body>" &
                                "<w:p><w:pPr><w:tabs><w:tab w:val='left' w:pos='720'/></w:tabs></w:pPr><w:r><w:t>un</w:t><w:tab/><w:t>deux</w:t><w:br/><w:t xml:space='preserve'>trois  x</w:t></w:r></w:p><w:p><w:r><w:t>fin</w:t></w:r></w:p></w:body></w:document>"))
                   Forms.Editeur.RichTextBox1.Clear()
               End Sub)
    End Sub
End Class
