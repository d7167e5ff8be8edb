''' <summary>Importer/Exporter (Word, LibreOffice) and opening a PDF.</summary>
Public Class EchangesTests
    <Fact>
    Public Sub ImporterDepuisWordSansWordAfficheLeMessage()
        UI.Run(Sub()
                   Dim ed = Forms.Editeur
                   ed.RichTextBox1.Text = "Le chat dort."
                   ' The clipboard is filled beforehand so the test can check that a failed import
                   ' leaves it exactly as it was.
                   Clipboard.SetText("presse-papiers")
                   Dim vu = UI.Dialogue(Sub() ed.ImporterDepuisWordToolStripMenuItem.PerformClick())
                   ' With Word not available, the message must appear, and neither the text nor
                   ' the clipboard may change.
                   Assert.Contains("Word n'est pas prêt", vu)
                   Assert.Equal("Le chat dort.", ed.RichTextBox1.Text)
                   Assert.Equal("presse-papiers", Clipboard.GetText())
                   ed.RichTextBox1.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub ExporterVersLibreOfficePuisImporterRendLeTexte()
        UI.Run(Sub()
                   Dim ed = Forms.Editeur
                   ed.RichTextBox1.Text = "Le chat dort." & vbLf & "La souris danse."
                   Clipboard.SetText("presse-papiers")
                   ' Export, clear, then import: the text, line break included, must come back,
                   ' and the clipboard content put there at the start must be restored.
                   ed.ExporterVersOpenOfficeToolStripMenuItem.PerformClick()
                   ed.RichTextBox1.Clear()
                   ed.ImporterDepuisOpenOfficeToolStripMenuItem.PerformClick()
                   Assert.Equal("Le chat dort." & vbLf & "La souris danse.", ed.RichTextBox1.Text)
                   Assert.Equal("presse-papiers", Clipboard.GetText())
                   ed.RichTextBox1.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub OuvrirUnPdfChargeSonTexte()
        UI.Run(Sub()
                   Dim ed = Forms.Editeur
                   ' The space in the file name checks that the path survives being handed on as a
                   ' command-line argument.
                   Dim fichier = Path.Combine(Path.GetTempPath(), "echanges test.pdf")
                   ' Each unknown operator "zz" makes pdftotext write a warning: 128 kB of them in all.
                   Dim flux = "BT /F1 12 Tf 10 50 Td (Le chat) Tj ET" & String.Concat(Enumerable.Repeat(" zz", 3000))
                   ' A one-page PDF: a catalog, a page tree, a 300x100 page whose font F1 is
                   ' Helvetica, and content whose /Length is flux.Length; characters and bytes
                   ' match here because flux is plain ASCII.
                   File.WriteAllText(fichier, "%PDF-1.4" & vbLf & "1 0 obj<</Type/Catalog/Pages 2 0 R>>endobj" & vbLf &
                       "2 0 obj<</Type/Pages/Kids[3 0 R]/Count 1>>endobj" & vbLf &
                       "3 0 obj<</Type/Page/Parent 2 0 R/MediaBox[0 0 300 100]/Contents 4 0 R/Resources<</Font<</F1 5 0 R>>>>>>endobj" & vbLf &
                       "4 0 obj<</Length " & flux.Length & ">>stream" & vbLf & flux & vbLf & "endstream endobj" & vbLf &
                       "5 0 obj<</Type/Font/Subtype/Type1/BaseFont/Helvetica>>endobj" & vbLf & "trailer<</Root 1 0 R>>" & vbLf & "%%EOF" & vbLf)
                   ' The file is typed into the dialog; an error message after it is closed and kept.
                   Dim message As String = Nothing
                   ' Forms already open are listed in avant; the open dialog itself is added at
                   ' 232, so only windows that appear later are treated as error messages.
                   Dim avant = Application.OpenForms.Cast(Of Form)().ToList()
                   ' Every 200 ms each new visible window is closed and its title kept in message,
                   ' so an error box cannot leave the test waiting.
                   Dim erreurs As New Timer With {.Interval = 200}
                   AddHandler erreurs.Tick, Sub()
                                                For Each m In Application.OpenForms.Cast(Of Form)().Except(avant).Where(Function(x) x.Visible).ToList()
                                                    message = m.Text : m.Close()
                                                Next
                                            End Sub
                   UI.Dialogue(Sub() ed.OuvrirToolStripMenuItem.PerformClick(),
                               Sub(f)
                                   avant.Add(f)
                                   erreurs.Start()
                                   Reponses.Fichier(fichier)(f)
                               End Sub)
                   ' The timer is disposed before the assertions, so it cannot close a window
                   ' after the dialog step.
                   erreurs.Dispose()
                   File.Delete(fichier)
                   Assert.Null(message)
                   ' Trim because pdftotext surrounds the text with line breaks and a page feed.
                   Assert.Equal("Le chat", ed.RichTextBox1.Text.Trim())
                   ed.RichTextBox1.Select(0, 2)
                   ' The expected name is taken from a Font built on PoliceDefaut, because the
                   ' system may replace a family it does not have; the text must come in at the
                   ' default font, 14 points.
                   Assert.Equal(New Font(PoliceDefaut, 14).Name, ed.RichTextBox1.SelectionFont.Name)
                   Assert.Equal(14.0F, ed.RichTextBox1.SelectionFont.Size)
                   ' The relative path means the folder is looked for in the current directory,
                   ' which must hold no TempSy afterwards.
                   Assert.False(Directory.Exists("TempSy"))
                   ed.RichTextBox1.Clear()
               End Sub)
    End Sub
End Class
