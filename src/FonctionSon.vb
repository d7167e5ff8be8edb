Imports System.Text.RegularExpressions

''' <summary>
''' Coloriage des sons de la série1 (dialogue Phoneme) et des lettres (dialogue BtLettres).<br></br>
''' Dépendances : MODULES FonctionSon2, Variablesglobales, Phoneme, BtLettres, Editeur<br></br>
''' </summary>
Module FonctionSon
    ' Les mots de Mots sont en minuscules ; chaque son est un motif cherché dans chaque mot.
    Const V As String = "[aàâeéèêëiîïoôöuùûüy]"
    ' n ou m nasal : ni voyelle, ni n, ni m après lui ("enfant", mais pas "année").
    Const NAS As String = "[nm](?![aàâeéèêëiîïoôöuùûüynm])"
    ' Devant e, i, y, c se lit [s] et g se lit [ʒ].
    Const EIY As String = "[eéèêëiîïy]"
    ' Le l du [j] de ail, eil, euil, aille… (ll, ou l sans voyelle après lui).
    Const ILL As String = "(?:ll|l(?!" & V & "))"

    ''' <summary>
    ''' Fait comme traitementPhonemes2 : SyllabeCF tenu à 0, Mots et placeMots faits par
    ''' preTraitement, un motif par son coché, les lettres muettes en dernier, puis la règle du
    ''' curseur de SyllabeCF. Les motifs suivent les règles de lecture pour qu'une lettre ne soit
    ''' pas prise par deux sons.
    ''' </summary>
    Public Sub traitementPhonemes()
        Dim syllabeCFSauve = SyllabeCF
        SyllabeCF = 0
        preTraitement()
        With phoneme
            traitementSon(.CheckBoxA, .CouleurA, "[aàâ](?!u|i(?!" & ILL & ")|" & NAS & ")")
            traitementSon(.CheckBoxAi, .CouleurAI, "[èêë]|ai(?!$|" & ILL & "|" & NAS & ")|ei(?!" & ILL & "|" & NAS & ")")
            traitementSon(.CheckBoxAn, .CouleurAN, "(?:a|(?<!i)e)" & NAS)
            traitementSon(.CheckBoxB, .CouleurB, "bb?")
            traitementSon(.CheckBoxCh, .CouleurCH, "ch|sh")
            traitementSon(.CheckBoxD, .CouleurD, "dd?")
            traitementSon(.CheckBoxEu, .CouleurE, "o?eu|œu?")
            traitementSon(.CheckBoxEz, .CouleurET, "é|(?:er|et|ez|ai)$")
            traitementSon(.CheckBoxF, .CouleurF, "ff?|ph")
            traitementSon(.CheckBoxG, .CouleurG, "gu(?=" & EIY & ")|(?!(?<=in)gs?$)g(?!" & EIY & "|n)")
            traitementSon(.CheckBoxGn, .CouleurGN, "gn")
            traitementSon(.CheckBoxI, .CouleurI, "(?<![aeo])(?!(?<=u)i" & ILL & ")[iî](?![eo]?" & NAS & ")|ï")
            traitementSon(.CheckBoxIen, .CouleurIEN, "ie" & NAS)
            traitementSon(.CheckBoxIl, .CouleurAIL, "(?<=[aeu])i" & ILL)
            traitementSon(.CheckBoxIn, .CouleurIN, "(?:[ae]i|(?<!ou?)[iy])(?!ngs?$)" & NAS)
            traitementSon(.CheckBoxIng, .CouleurING, "ing(?=s?$)")
            traitementSon(.CheckBoxIon, .CouleurION, "io" & NAS)
            traitementSon(.CheckBoxJ, .CouleurJ, "j|ge(?=[aàâoôu])|g(?=" & EIY & ")")
            traitementSon(.CheckBoxK, .CouleurK, "c(?!" & EIY & "|h)|k|qu?")
            traitementSon(.CheckBoxL, .CouleurL, "(?!(?<=[aeu]i)" & ILL & ")(?<![aeu]il)ll?")
            traitementSon(.CheckBoxM, .CouleurM, "(?!(?<=" & V & ")" & NAS & ")mm?")
            traitementSon(.CheckBoxN, .CouleurN, "(?!(?<=" & V & ")" & NAS & ")(?<!g)nn?")
            traitementSon(.CheckBoxO, .CouleurO, "e?au|(?<!o)[oô](?![iîuùûwo]|eu|" & NAS & ")")
            traitementSon(.CheckBoxOi, .CouleurOI, "o[iî](?!" & NAS & ")")
            traitementSon(.CheckBoxOin, .CouleurOIN, "ou?i" & NAS)
            traitementSon(.CheckBoxOn, .CouleurON, "(?<!i)o" & NAS)
            traitementSon(.CheckBoxOu, .CouleurOU, "o[uùû](?!i" & NAS & ")|oo|ow")
            traitementSon(.CheckBoxP, .CouleurP, "pp?(?!h)")
            traitementSon(.CheckBoxR, .CouleurR, "(?!(?<=e)r$)rr?")
            traitementSon(.CheckBoxS, .CouleurS, "ç|c(?=" & EIY & ")|ss|(?!(?<=" & V & ")s" & V & ")s(?!h)")
            traitementSon(.CheckBoxT, .CouleurT, "(?!(?<=e)t$)t[ht]?")
            traitementSon(.CheckBoxU, .CouleurU, "(?<![aeoqœ])(?!(?<=g)u" & EIY & ")[uùûü](?!" & NAS & ")")
            traitementSon(.CheckBoxUn, .CouleurUN, "(?<![aeoq])u" & NAS)
            traitementSon(.CheckBoxV, .CouleurV, "v|(?<!o)w")
            traitementSon(.CheckBoxZ, .CouleurZ, "(?!(?<=e)z$)z|(?<=" & V & ")s(?=" & V & ")")
            ' Les lettres muettes en dernier : leur couleur passe sur celle des sons.
            If .CheckBoxMuette.Checked = True Then
                traitementMuette(.CouleurMuette.BackColor)
            End If
        End With
        SyllabeCF = syllabeCFSauve
        If VariablesGlobales.SyllabeCF = 1 Then
            Editeur.RichTextBox1.SelectionStart = Editeur.RichTextBox1.Text.Length
            Editeur.RichTextBox1.SelectionLength = 0
        End If
    End Sub

    ''' <summary>
    ''' Si le son est coché, colore chaque occurrence de son motif dans chaque mot avec la couleur de
    ''' son bouton et l'affichage (col, gras, souligne) de la série1.
    ''' </summary>
    Private Sub traitementSon(ByVal choix As CheckBox, ByVal bouton As Button, ByVal motif As String)
        If choix.Checked = False Then Exit Sub
        SuspendreEchoCar = True
        For i = 0 To UBound(Mots)
            Dim m As Match = Regex.Match(Mots(i), motif)
            Do While m.Success
                With Editeur.RichTextBox1
                    .SelectionStart = m.Index + placeMots(i)
                    .SelectionLength = m.Length
                    If phoneme.gras.Checked = True And phoneme.souligne.Checked = False Then .SelectionFont = New Font(.SelectionFont, FontStyle.Bold)
                    If phoneme.souligne.Checked = True And phoneme.gras.Checked = False Then .SelectionFont = New Font(.SelectionFont, FontStyle.Underline)
                    If phoneme.souligne.Checked = True And phoneme.gras.Checked = True Then .SelectionFont = New Font(.SelectionFont, FontStyle.Bold Or FontStyle.Underline)
                    If phoneme.col.Checked = True Then
                        .SelectionColor = bouton.BackColor
                    Else
                        .SelectionBackColor = bouton.BackColor
                    End If
                    .SelectionLength = 0
                End With
                m = m.NextMatch
            Loop
        Next
        SuspendreEchoCar = False
    End Sub

    ''' <summary>
    ''' Colore chaque lettre cochée dans BtLettres, minuscule ou majuscule, de la couleur de son bouton.
    ''' </summary>
    Public Sub traitementLettres()
        Dim texte As String = Editeur.RichTextBox1.Text
        For Each lettre In "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
            Dim choix As CheckBox = BtLettres.Controls.Find("CheckBox" & lettre, True)(0)
            Dim bouton As Button = BtLettres.Controls.Find("Couleur" & lettre, True)(0)
            If choix.Checked = False Then Continue For
            For i = 0 To texte.Length - 1
                If Char.ToUpper(texte(i)) = lettre Then
                    ' colorierMuette colours the letter itself, with SuspendreEchoCar set.
                    colorierMuette(i, 1, bouton.BackColor)
                End If
            Next
        Next
    End Sub
End Module
