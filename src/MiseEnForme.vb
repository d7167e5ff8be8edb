''' <summary>
''' Font changes on the selection of Editeur.RichTextBox1, and the drawing of a box's text on the
''' printed page, through the RichTextBox's own members only.
''' </summary>
Module MiseEnForme
    ''' <summary>Characters that follow each other and share one font, colour and highlight.</summary>
    Private Class Morceau
        Public Debut As Integer
        Public Longueur As Integer
        Public Police As Font
        Public Couleur As Color
        Public Fond As Color
    End Class

    ' What a print job reads once from its box, kept until FormatRangeDone.
    Private boiteImprimee As RichTextBox
    Private texteImprime As String
    Private morceauxImprimes As List(Of Morceau)
    Private numeroMorceau() As Integer

    ' Mono's RichTextBox keeps no highlight per character (SelectionBackColor is one value for the
    ' whole box, not drawn): there nothing is highlighted, on the screen as on the paper.
    Private ReadOnly surMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Private ReadOnly typographique As StringFormat = MakeFormat()

    ' Widths are measured on a bitmap, in its pixels, and turned into hundredths of an inch, the
    ' unit of the page: Mono's MeasureString gives screen pixels whatever the page's graphics.
    Private ReadOnly mesure As Graphics = Graphics.FromImage(New Bitmap(1, 1))

    Private Function MakeFormat() As StringFormat
        Dim format As StringFormat = CType(StringFormat.GenericTypographic.Clone(), StringFormat)
        format.FormatFlags = format.FormatFlags Or StringFormatFlags.MeasureTrailingSpaces
        Return format
    End Function

#Region "Police, taille et style de la sélection"

    Public Sub SetSelectionFont(ByVal nom As String)
        Appliquer(Function(f) New Font(nom, f.Size, f.Style))
    End Sub

    Public Sub SetSelectionSize(ByVal taille As Single)
        Appliquer(Function(f) New Font(f.FontFamily, taille, f.Style))
    End Sub

    Public Sub SetSelectionBold(ByVal valeur As Boolean)
        Appliquer(Function(f) New Font(f, Style(f.Style, FontStyle.Bold, valeur)))
    End Sub

    Public Sub SetSelectionItalic(ByVal valeur As Boolean)
        Appliquer(Function(f) New Font(f, Style(f.Style, FontStyle.Italic, valeur)))
    End Sub

    Public Sub SetSelectionUnderlined(ByVal valeur As Boolean)
        Appliquer(Function(f) New Font(f, Style(f.Style, FontStyle.Underline, valeur)))
    End Sub

    Private Function Style(ByVal style1 As FontStyle, ByVal attribut As FontStyle, ByVal valeur As Boolean) As FontStyle
        If valeur Then Return style1 Or attribut
        Return style1 And Not attribut
    End Function

    ''' <summary>
    ''' Each stretch of the selection that has one font gets that font changed, so that a
    ''' selection of several fonts keeps them apart; then the selection is given back.
    ''' </summary>
    Private Sub Appliquer(ByVal changer As Func(Of Font, Font))
        Dim rtb As RichTextBox = Editeur.RichTextBox1
        Dim debut As Integer = rtb.SelectionStart
        ' Mono's SelectionLength counts a line end as two characters, Select and Text as one.
        Dim longueur As Integer = rtb.SelectedText.Length
        For Each m As Morceau In LireMorceaux(rtb, debut, longueur, False)
            rtb.Select(m.Debut, m.Longueur)
            rtb.SelectionFont = changer(m.Police)
        Next
        rtb.Select(debut, longueur)
    End Sub

#End Region

#Region "Lecture des caractères"

    ''' <summary>
    ''' Cuts the range into stretches of one font (and one colour and highlight when avecCouleurs)
    ''' by halving it until SelectionFont is not Nothing. A stretch never crosses a line end,
    ''' since Mono's SelectionFont and SelectionColor only look at the first line of a selection.
    ''' An empty range gives the caret's font.
    ''' </summary>
    Private Function LireMorceaux(ByVal rtb As RichTextBox, ByVal debut As Integer, ByVal longueur As Integer, ByVal avecCouleurs As Boolean) As List(Of Morceau)
        Dim liste As New List(Of Morceau)
        Dim texte As String = rtb.Text
        If longueur = 0 Then
            rtb.Select(debut, 0)
            liste.Add(New Morceau With {.Debut = debut, .Police = rtb.SelectionFont})
        Else
            Decouper(rtb, texte, debut, longueur, avecCouleurs, liste)
        End If
        Return liste
    End Function

    Private Sub Decouper(ByVal rtb As RichTextBox, ByVal texte As String, ByVal debut As Integer, ByVal longueur As Integer, ByVal avecCouleurs As Boolean, ByVal liste As List(Of Morceau))
        If longueur = 0 Then Return
        Dim finLigne As Integer = texte.IndexOf(vbLf, debut, longueur)
        If finLigne >= 0 AndAlso longueur > 1 Then
            Decouper(rtb, texte, debut, finLigne - debut, avecCouleurs, liste)
            Decouper(rtb, texte, finLigne, 1, avecCouleurs, liste)
            Decouper(rtb, texte, finLigne + 1, debut + longueur - finLigne - 1, avecCouleurs, liste)
            Return
        End If
        rtb.Select(debut, longueur)
        Dim m As New Morceau With {.Debut = debut, .Longueur = longueur, .Police = rtb.SelectionFont}
        If avecCouleurs Then
            m.Couleur = rtb.SelectionColor
            If Not surMono Then m.Fond = rtb.SelectionBackColor
        End If
        If longueur = 1 OrElse (m.Police IsNot Nothing AndAlso Not (avecCouleurs AndAlso (m.Couleur.IsEmpty OrElse (m.Fond.IsEmpty And Not surMono)))) Then
            ' A stretch that goes on the one before (same font, colour and highlight) joins it,
            ' unless that would cross a line end.
            Dim avant As Morceau = If(liste.Count > 0, liste(liste.Count - 1), Nothing)
            If avant IsNot Nothing AndAlso avant.Debut + avant.Longueur = debut AndAlso Equals(avant.Police, m.Police) AndAlso avant.Couleur = m.Couleur AndAlso avant.Fond = m.Fond _
                AndAlso texte.IndexOf(vbLf, avant.Debut, avant.Longueur + longueur) < 0 Then
                avant.Longueur += longueur
            Else
                liste.Add(m)
            End If
        Else
            Decouper(rtb, texte, debut, longueur \ 2, avecCouleurs, liste)
            Decouper(rtb, texte, debut + longueur \ 2, longueur - longueur \ 2, avecCouleurs, liste)
        End If
    End Sub

#End Region

#Region "Impression"

    ''' <summary>
    ''' Draws rtb's characters from charFrom inside e.MarginBounds, line after line, the lines
    ''' wrapped at word boundaries (a word longer than a line is cut), each stretch in its own
    ''' font, colour and highlight. Returns the first character that did not fit, or charTo.
    ''' A page always takes at least one line. Nothing is drawn when measureOnly.
    ''' </summary>
    Public Function FormatRange(ByVal measureOnly As Boolean, ByVal e As Printing.PrintPageEventArgs, ByVal charFrom As Integer, ByVal charTo As Integer, ByVal rtb As RichTextBox) As Integer
        If boiteImprimee IsNot rtb Then LireBoite(rtb)
        Dim zone As Rectangle = e.MarginBounds
        Dim y As Single = zone.Top
        Dim debut As Integer = charFrom
        Do While debut < charTo
            Dim fin As Integer = FinDeLigne(debut, charTo, zone.Width)
            Dim hauteur As Single = 0
            Dim montee As Single = 0
            For i As Integer = debut To fin - 1
                Dim police As Font = morceauxImprimes(numeroMorceau(i)).Police
                hauteur = Math.Max(hauteur, police.GetHeight(100))
                montee = Math.Max(montee, Montee1(police))
            Next
            If y + hauteur > zone.Bottom AndAlso debut > charFrom Then Exit Do
            If Not measureOnly Then DessinerLigne(e, debut, fin, zone.Left, y, hauteur, montee)
            y += hauteur
            debut = fin
        Loop
        Return debut
    End Function

    ''' <summary>Releases what the print job had read from the box.</summary>
    Public Sub FormatRangeDone(ByVal rtb As RichTextBox)
        boiteImprimee = Nothing
        texteImprime = Nothing
        morceauxImprimes = Nothing
        numeroMorceau = Nothing
    End Sub

    ''' <summary>Reads the box's text and the attributes of all its characters, once per job.</summary>
    Private Sub LireBoite(ByVal rtb As RichTextBox)
        Dim debut As Integer = rtb.SelectionStart
        Dim longueur As Integer = rtb.SelectedText.Length
        boiteImprimee = rtb
        texteImprime = rtb.Text
        morceauxImprimes = LireMorceaux(rtb, 0, texteImprime.Length, True)
        ReDim numeroMorceau(texteImprime.Length)
        For n As Integer = 0 To morceauxImprimes.Count - 1
            For i As Integer = morceauxImprimes(n).Debut To morceauxImprimes(n).Debut + morceauxImprimes(n).Longueur - 1
                numeroMorceau(i) = n
            Next
        Next
        rtb.Select(debut, longueur)
    End Sub

    ''' <summary>The end of the line that starts at debut: after the last word that fits, or after a line end.</summary>
    Private Function FinDeLigne(ByVal debut As Integer, ByVal charTo As Integer, ByVal largeurZone As Single) As Integer
        Dim x As Single = 0
        Dim i As Integer = debut
        Do While i < charTo
            If texteImprime(i) = vbLf Then Return i + 1
            Dim finMot As Integer = i
            Do While finMot < charTo AndAlso texteImprime(finMot) <> " "c AndAlso texteImprime(finMot) <> vbLf
                finMot += 1
            Loop
            Dim largeurMot As Single = Largeur(i, finMot)
            If x + largeurMot > largeurZone Then
                If i > debut Then Return i
                ' A word longer than the line is cut after the last character that fits.
                Dim coupe As Integer = i + 1
                Do While coupe < finMot AndAlso Largeur(i, coupe + 1) <= largeurZone
                    coupe += 1
                Loop
                Return coupe
            End If
            Do While finMot < charTo AndAlso texteImprime(finMot) = " "c
                finMot += 1
            Loop
            x += Largeur(i, finMot)
            i = finMot
        Loop
        Return i
    End Function

    ''' <summary>The width in hundredths of an inch of the characters from debut to fin, each stretch in its own font.</summary>
    Private Function Largeur(ByVal debut As Integer, ByVal fin As Integer) As Single
        Dim total As Single = 0
        Dim i As Integer = debut
        Do While i < fin
            Dim m As Morceau = morceauxImprimes(numeroMorceau(i))
            Dim finMorceau As Integer = Math.Min(fin, m.Debut + m.Longueur)
            total += LargeurTexte(texteImprime.Substring(i, finMorceau - i), m.Police)
            i = finMorceau
        Loop
        Return total
    End Function

    Private Function LargeurTexte(ByVal texte As String, ByVal police As Font) As Single
        Return mesure.MeasureString(texte, police, PointF.Empty, typographique).Width * 100 / mesure.DpiX
    End Function

    ''' <summary>The height in hundredths of an inch from the top of the font's lines to its baseline.</summary>
    Private Function Montee1(ByVal police As Font) As Single
        Return police.GetHeight(100) * police.FontFamily.GetCellAscent(police.Style) / police.FontFamily.GetLineSpacing(police.Style)
    End Function

    ''' <summary>
    ''' Draws one line, its stretches on a common baseline, the highlight behind them. Mono sizes
    ''' text in screen pixels taken for units of the page (hundredths of an inch): there the text
    ''' is scaled by 100 / DpiX and its place divided by as much. Mono's printer graphics (not its
    ''' preview) also places and sizes text in points where it draws shapes in hundredths of an
    ''' inch: there the text's scale also takes 72 / 100.
    ''' </summary>
    Private Sub DessinerLigne(ByVal e As Printing.PrintPageEventArgs, ByVal debut As Integer, ByVal fin As Integer, ByVal x As Single, ByVal y As Single, ByVal hauteur As Single, ByVal montee As Single)
        Dim g As Graphics = e.Graphics
        Dim place As Single = 1
        Dim taille As Single = 1
        If surMono Then
            place = 100 / mesure.DpiX
            taille = place
            If g.DpiX = e.PageSettings.PrinterResolution.X Then taille *= 0.72F
        End If
        Dim i As Integer = debut
        Do While i < fin
            Dim m As Morceau = morceauxImprimes(numeroMorceau(i))
            Dim finMorceau As Integer = Math.Min(fin, m.Debut + m.Longueur)
            Dim morceau As String = texteImprime.Substring(i, finMorceau - i).Replace(vbLf, "")
            If morceau <> "" Then
                Dim largeurMorceau As Single = LargeurTexte(morceau, m.Police)
                If Not m.Fond.IsEmpty AndAlso m.Fond.ToArgb() <> boiteImprimee.BackColor.ToArgb() Then
                    Using fond As New SolidBrush(m.Fond)
                        g.FillRectangle(fond, x, y, largeurMorceau, hauteur)
                    End Using
                End If
                Dim etat As Drawing2D.GraphicsState = g.Save()
                g.ScaleTransform(taille, taille)
                Using pinceau As New SolidBrush(m.Couleur)
                    g.DrawString(morceau, m.Police, pinceau, x / place, (y + montee - Montee1(m.Police)) / place, typographique)
                End Using
                g.Restore(etat)
                x += largeurMorceau
            End If
            i = finMorceau
        Loop
    End Sub

#End Region
End Module
