Imports System.Drawing.Printing
Imports System.Text.RegularExpressions

''' <summary>Mise en page (modWYSIWYG), mise en forme de la sélection et impression (MiseEnForme).</summary>
Public Class ImpressionTests
    Private Shared ReadOnly Property Boite As RichTextBox
        Get
            Return Forms.Editeur.RichTextBox1
        End Get
    End Property

    ''' <summary>"le loup rouge" in DejaVu Serif 20 red, then "la lune bleue" in DejaVu Sans Mono 10 italic blue.</summary>
    Private Shared Sub DeuxPolices()
        ' Indices: "le loup rouge" is 0..12, the line feed 13, "la lune bleue" 14..26.
        Boite.Text = "le loup rouge" & vbLf & "la lune bleue"
        Boite.Select(0, 13)
        Boite.SelectionFont = New Font("DejaVu Serif", 20)
        Boite.SelectionColor = Color.Red
        Boite.Select(14, 13)
        Boite.SelectionFont = New Font("DejaVu Sans Mono", 10, FontStyle.Italic)
        Boite.SelectionColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Moves the box's selection to the single character at i as a side effect; Couleur below does
    ''' the same.
    ''' </summary>
    Private Shared Function Police(ByVal i As Integer) As Font
        Boite.Select(i, 1)
        Return Boite.SelectionFont
    End Function

    Private Shared Function Couleur(ByVal i As Integer) As Color
        Boite.Select(i, 1)
        Return Boite.SelectionColor
    End Function

    <Fact>
    Public Sub MiseEnPageImpressionPuisEcran()
        UI.Run(Sub()
                   Dim doc = Forms.Editeur.PrintDocument1
                   Dim page = doc.DefaultPageSettings
                   Dim dpi = Boite.CreateGraphics().DpiX
                   UI.Dialogue(Sub() Forms.Editeur.MiseEnPageToolStripMenuItem.PerformClick())
                   ' Page sizes and margins are in hundredths of an inch, so the printable width
                   ' becomes pixels as (width - left - right) * dpi / 100; e.g. 850 - 100 - 100 at
                   ' 96 dpi gives 624.
                   Assert.Equal(CInt((page.PaperSize.Width - page.Margins.Left - page.Margins.Right) * dpi / 100), Boite.RightMargin)
                   page.Landscape = True
                   ' PaperSize is not swapped in landscape, so the paper height is the width of
                   ' the line there, with the same left and right margins.
                   Assert.Equal(CInt((page.PaperSize.Height - page.Margins.Left - page.Margins.Right) * dpi / 100), modWYSIWYG.WYSIWYG_RTF(Boite, doc))
                   page.Landscape = False
                   Forms.Editeur.MiseEnPageEcranToolStripMenuItem.PerformClick()
                   ' Screen layout sets RightMargin back to 0.
                   Assert.Equal(0, Boite.RightMargin)
               End Sub)
    End Sub

    <Fact>
    Public Sub GrasSurDeuxPolicesGardeChaquePoliceEtCouleur()
        UI.Run(Sub()
                   DeuxPolices()
                   ' The range 8..19 takes "rouge" (8..12, serif), the line feed and "la lun"
                   ' (14..19, mono), so bolding spans both fonts.
                   Boite.Select(8, 12)
                   MiseEnForme.SetSelectionBold(True)
                   Assert.Equal({8, 12}, {Boite.SelectionStart, Boite.SelectedText.Length})
                   Dim serif = Police(8), mono = Police(19)
                   Assert.Equal({"DejaVu Serif", "DejaVu Sans Mono"}, {serif.Name, mono.Name})
                   Assert.Equal({20.0F, 10.0F}, {serif.Size, mono.Size})
                   Assert.Equal(FontStyle.Bold, serif.Style)
                   Assert.Equal(FontStyle.Bold Or FontStyle.Italic, mono.Style)
                   ' Characters just outside the range, 7 and 20, keep their old styles.
                   Assert.Equal(FontStyle.Regular, Police(7).Style)
                   Assert.Equal(FontStyle.Italic, Police(20).Style)
                   Assert.Equal(Color.Red.ToArgb(), Couleur(8).ToArgb())
                   Assert.Equal(Color.Blue.ToArgb(), Couleur(19).ToArgb())
                   Boite.Clear()
               End Sub)
    End Sub

    ''' <summary>Ouvrir sets the whole text of the file to the default font and size; styles and colours stay.</summary>
    <Fact>
    Public Sub OuvrirRemetPoliceEtTailleParDefaut()
        UI.Run(Sub()
                   DeuxPolices()
                   Dim rtf = Path.Combine(Path.GetTempPath(), "deuxpolices.rtf")
                   Boite.SaveFile(rtf)
                   UI.Dialogue(Sub() Forms.Editeur.OuvrirToolStripMenuItem.PerformClick(), Fichier(rtf))
                   Dim nom = New Font(PoliceDefaut, 14).Name
                   ' 0, 12, 14 and 26 are the first and last characters of each line.
                   For Each i In {0, 12, 14, 26}
                       Assert.Equal(nom, Police(i).Name)
                       Assert.Equal(14.0F, Police(i).Size)
                   Next
                   Assert.Equal({FontStyle.Regular, FontStyle.Italic}, {Police(0).Style, Police(26).Style})
                   Assert.Equal({Color.Red.ToArgb(), Color.Blue.ToArgb()}, {Couleur(0).ToArgb(), Couleur(26).ToArgb()})
                   Boite.Clear()
               End Sub)
    End Sub

    Private Shared Function Lancer(ByVal programme As String, ByVal arguments As String) As String
        Dim p = Process.Start(New ProcessStartInfo(programme, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' All output is read before WaitForExit; waiting first could block forever once the pipe
        ' buffer is full.
        Dim sortie = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return sortie
    End Function

    ''' <summary>
    ''' Imprimer, through the default printer (CUPS's PDF printer, which writes into ~/PDF): every
    ''' word once and in order, lines cut between words, and a word longer than a line cut in pieces.
    ''' </summary>
    <Fact>
    Public Sub ImprimerPlusieursPagesDonneLeTexteEnPdf()
        UI.Run(Sub()
                   Dim dossier = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
                   Directory.CreateDirectory(dossier)
                   Dim avant = Directory.GetFiles(dossier, "*.pdf")
                   Dim mots = Enumerable.Range(1, 900).Select(Function(i) "mot" & i).ToList()
                   Dim motLong = New String("x"c, 200)
                   ' Two paragraphs of 450 words with a blank line between them, followed by one
                   ' word of 200 x's, longer than any line.
                   Boite.Text = String.Join(" ", mots.Take(450)) & vbLf & vbLf & String.Join(" ", mots.Skip(450)) & " " & motLong
                   ' The trailing space makes the search match "mot7" itself and not "mot70"; that
                   ' one word becomes bold 30-point serif, so one line is taller than the rest.
                   Boite.Select(Boite.Text.IndexOf("mot7 "), 4)
                   Boite.SelectionFont = New Font("DejaVu Serif", 30, FontStyle.Bold)
                   Boite.Select(0, 0)
                   UI.Dialogue(Sub() Forms.Editeur.AperçuavantimpressionToolStripMenuItem.PerformClick())
                   UI.Dialogue(Sub() Forms.Editeur.ImprimerToolStripMenuItem.PerformClick(), Sub(f) f.AcceptButton.PerformClick())
                   Dim nouveau As String = Nothing
                   ' Waits up to 60 s for a PDF that was not there before and for lpstat -o to
                   ' list no pending job, so the file is read only after printing has finished.
                   Assert.True(UI.Attendre(Function()
                                               nouveau = Directory.GetFiles(dossier, "*.pdf").Except(avant).FirstOrDefault()
                                               Return nouveau IsNot Nothing AndAlso Lancer("lpstat", "-o").Trim() = ""
                                           End Function, 60000))
                   ' The absolute path runs the system pdftotext, and "-" sends its text to
                   ' standard output.
                   Dim pdf = Lancer("/usr/bin/pdftotext", """" & nouveau & """ -")
                   File.Delete(nouveau)
                   ' pdftotext ends each page with a form feed, character 12, so more than one
                   ' means at least two pages.
                   Assert.True(pdf.Count(Function(c) c = ChrW(12)) > 1)
                   Dim lus = Regex.Split(pdf.Trim(), "\s+")
                   ' Splitting on whitespace, the first 900 pieces must be mot1..mot900 in order,
                   ' each once.
                   Assert.Equal(mots, lus.Take(mots.Count))
                   ' The remaining pieces joined must rebuild the long word, and there must be
                   ' more than one of them, which proves it was cut across lines.
                   Assert.Equal(motLong, String.Concat(lus.Skip(mots.Count)))
                   Assert.True(lus.Length > mots.Count + 1)
                   Boite.Clear()
               End Sub)
    End Sub

    ''' <summary>
    ''' Counts pixels in the box x 90..500, y 90..160 whose summed R, G and B differences from
    ''' couleur stay under 120; e.g. (200, 30, 30) against red gives 55 + 30 + 30 = 115, which
    ''' counts.
    ''' </summary>
    Private Shared Function Pixels(ByVal page As Bitmap, ByVal couleur As Color) As Integer
        Dim n = 0
        For x = 90 To 500
            For y = 90 To 160
                Dim p = page.GetPixel(x, y)
                If Math.Abs(CInt(p.R) - couleur.R) + Math.Abs(CInt(p.G) - couleur.G) + Math.Abs(CInt(p.B) - couleur.B) < 120 Then n += 1
            Next
        Next
        Return n
    End Function

    ''' <summary>A preview of a short coloured text: one page in its colours; the next job draws the new text.</summary>
    <Fact>
    Public Sub ApercuDUnTexteColoreUnePageEnCouleurs()
        UI.Run(Sub()
                   Dim doc = Forms.Editeur.PrintDocument1
                   ' The original print controller is kept and put back at the end, so later
                   ' printing is not sent to a preview.
                   Dim controleur = doc.PrintController
                   ' Prints through a fresh PreviewPrintController and returns its page images,
                   ' without any printer.
                   Dim apercu = Function()
                                    Dim p As New PreviewPrintController
                                    doc.PrintController = p
                                    doc.Print()
                                    Return p.GetPreviewPageInfo()
                                End Function
                   DeuxPolices()
                   Dim pages = apercu()
                   Assert.Single(pages)
                   Dim image As New Bitmap(pages(0).Image)
                   Assert.True(Pixels(image, Color.Red) > 20)
                   Assert.True(Pixels(image, Color.Blue) > 20)
                   ' Removing the first 14 characters deletes the red line and its line feed; no
                   ' red may remain in the new preview, which shows the next job draws the new
                   ' text.
                   Boite.Select(0, 14)
                   Boite.SelectedText = ""
                   image = New Bitmap(apercu()(0).Image)
                   Assert.Equal(0, Pixels(image, Color.Red))
                   Assert.True(Pixels(image, Color.Blue) > 20)
                   doc.PrintController = controleur
                   Boite.Clear()
               End Sub)
    End Sub
End Class
