' Colours, in the editor's rich text box, the two-letter consonant pairs and the silent letters
' chosen by check boxes on the phoneme2 form. traitementPhonemes2 drives the work. preTraitement
' first splits the lowercased editor text into Mots and records each word's start offset in
' placeMots. Each checked pair method then searches every word for its pair and passes the
' absolute offset to colorier, and traitementMuette runs last through colorierMuette. Every method
' after preTraitement reads Mots and placeMots, so preTraitement must run again whenever the text
' has changed.
Imports System.Text.RegularExpressions

''' <summary>
''' Module de traitement spécifique sur les phonèmes muets et les phonèmes <br></br>
''' de deux lettres ; br,cr,dr,fr,gr,pr,tr,vr,bl,cl,fl,gl,pl,tl<br></br>
''' Dépendances : MODULES FonctionSon,Variablesglobales, Phoneme, Editeur<br></br>
''' </summary>
Module FonctionSon2
    ''' <summary>
    ''' Lowercased copy of the editor text, which is the text the offsets in placeMots point into.
    ''' </summary>
    Dim texte As String
    ''' <summary>
    ''' Shared by all the pair methods, each of which overwrites it as it walks through its matches.
    ''' </summary>
    Dim m As Match
    Dim m2 As Match
    ''' <summary>
    ''' Used by traitementMuette to decide whether the letter before a final e is a consonant; y
    ''' counts as a vowel here.
    ''' </summary>
    Dim liste_voyelles = New List(Of String) From {"a", "à", "â", "e", "é", "è", "ê", "ë", "i", "î", "ï", "o", "ô", "ö", "u", "ù", "û", "ü", "y"}
    Dim liste_voyelles2 = New List(Of String) From {"a", "à", "â", "e", "é", "è", "ê", "ë", "i", "î", "ï", "o", "ô", "ö", "u", "ù", "û", "ü"}

    Friend Sub preTraitement()
        Dim e() As String = {" ", ".", "?", ",", ":", "!", "-", "'", "’"}
        texte = Editeur.RichTextBox1.Text
        texte = texte.ToLower()
        ' Each line feed becomes a comma, which is a separator, so words on adjacent lines never
        ' join; because the swap is one character for one, the offsets after it do not shift.
        texte = texte.Replace(vbCr, "").Replace(vbLf, ",")
        Mots = texte.Split(e, StringSplitOptions.RemoveEmptyEntries)
        ReDim placeMots(Mots.Length)
        Dim k, l As Integer
        Dim n As Integer = 0
        ' The search for each word starts where the previous word ended, so a repeated word maps
        ' to its next occurrence: for le chat le, le is found at 0 (n=2), chat at 3 (n=7), and le
        ' again at 8.
        For k = 0 To UBound(Mots)
            l = texte.IndexOf(Mots(k), n)
            If l <> -1 Then
                placeMots(k) = l
            End If
            n = l + Len(Mots(k))
        Next
    End Sub

    Public Sub traitementBR()

        For i = 0 To UBound(Mots)
            ' Regex finds every non-overlapping br in the word, at an index relative to the word,
            ' and placeMots(i) turns it into a text offset: in arbre starting at 10, the match at
            ' 2 colours characters 12 and 13.
            m = Regex.Match(Mots(i), "br", RegexOptions.IgnoreCase)
            Do While m.Success
                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurBR.BackColor)
                m = m.NextMatch
            Loop

        Next
        ' Gives focus back to the editor once this pair has been coloured in every word.
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementCR()

        For i = 0 To UBound(Mots)
            ' Same scan as traitementBR; each pair method below differs only in its pattern and
            ' its colour swatch.
            m = Regex.Match(Mots(i), "cr", RegexOptions.IgnoreCase)
            Do While m.Success
                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurCR.BackColor)
                m = m.NextMatch
            Loop
        Next
        Editeur.RichTextBox1.Focus()
    End Sub

    Public Sub traitementDR()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "dr", RegexOptions.IgnoreCase)
            Do While m.Success
                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurDR.BackColor)
                m = m.NextMatch
            Loop

        Next
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementFR()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "fr", RegexOptions.IgnoreCase)
            Do While m.Success
                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurFR.BackColor)
                m = m.NextMatch
            Loop
        Next
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementGR()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "gr", RegexOptions.IgnoreCase)
            Do While m.Success
                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurGR.BackColor)
                m = m.NextMatch
            Loop
        Next
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementPR()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "pr", RegexOptions.IgnoreCase)
            Do While m.Success
                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurPR.BackColor)

                m = m.NextMatch
            Loop
        Next
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementTR()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "tr", RegexOptions.IgnoreCase)
            Do While m.Success
                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurTR.BackColor)

                m = m.NextMatch
            Loop
        Next
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementVR()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "vr", RegexOptions.IgnoreCase)
            Do While m.Success
                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurVR.BackColor)
                m = m.NextMatch
            Loop
        Next
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementBL()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "bl", RegexOptions.IgnoreCase)
            Do While m.Success
                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurBL.BackColor)
                m = m.NextMatch
            Loop
        Next
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementCL()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "cl", RegexOptions.IgnoreCase)
            Do While m.Success
                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurCL.BackColor)
                m = m.NextMatch
            Loop
        Next
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementFL()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "fl", RegexOptions.IgnoreCase)
            Do While m.Success
                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurFL.BackColor)
                m = m.NextMatch
            Loop
        Next
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementGL()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "gl", RegexOptions.IgnoreCase)
            Do While m.Success


                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurGL.BackColor)
                m = m.NextMatch
            Loop

        Next
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementPL()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "pl", RegexOptions.IgnoreCase)
            Do While m.Success


                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurPL.BackColor)
                m = m.NextMatch
            Loop

        Next
        Editeur.RichTextBox1.Focus()
    End Sub

    Public Sub traitementTL()

        For i = 0 To UBound(Mots)
            m = Regex.Match(Mots(i), "tl", RegexOptions.IgnoreCase)
            Do While m.Success


                colorier(m.Index + placeMots(i), 2, phoneme2.CouleurTL.BackColor)
                m = m.NextMatch
            Loop

        Next
        Editeur.RichTextBox1.Focus()
    End Sub
    Public Sub traitementPhonemes2()
        ' SyllabeCF is saved, held at 0 while the colouring runs and restored at the end; when the
        ' restored value is 1, the caret is then moved to the end of the text with no selection.
        Dim syllabeCFSauve = SyllabeCF
        SyllabeCF = 0
        ' Rebuilds Mots and placeMots from the current text before any pair method reads them.
        preTraitement()
        If phoneme2.CheckBoxBR.Checked = True Then
            traitementBR()
        End If


        If phoneme2.CheckBoxCR.Checked = True Then
            traitementCR()
        End If
        If phoneme2.CheckBoxDR.Checked = True Then
            traitementDR()
        End If

        If phoneme2.CheckBoxFR.Checked = True Then
            traitementFR()
        End If
        If phoneme2.CheckBoxGR.Checked = True Then
            traitementGR()
        End If
        If phoneme2.CheckBoxPR.Checked = True Then
            traitementPR()
        End If
        If phoneme2.CheckBoxTR.Checked = True Then
            traitementTR()
        End If
        If phoneme2.CheckBoxVR.Checked = True Then
            traitementVR()
        End If
        If phoneme2.CheckBoxBL.Checked = True Then
            traitementBL()
        End If


        If phoneme2.CheckBoxCL.Checked = True Then
            traitementCL()
        End If
        If phoneme2.CheckBoxFL.Checked = True Then
            traitementFL()
        End If
        If phoneme2.CheckBoxGL.Checked = True Then
            traitementGL()
        End If
        If phoneme2.CheckBoxPL.Checked = True Then
            traitementPL()
        End If
        If phoneme2.CheckBoxTL.Checked = True Then
            traitementTL()
        End If

        ' Silent letters are handled last, and colorierMuette always sets the letter colour. With
        ' col checked, it replaces a pair colour on any letter that both touch. With col
        ' unchecked, the pair keeps its background and the silent letter gets its own foreground.
        If phoneme2.CheckBoxMuette.Checked = True Then
            traitementMuette(phoneme2.CouleurMuette.BackColor)
        End If
        SyllabeCF = syllabeCFSauve
        If VariablesGlobales.SyllabeCF = 1 Then
            Editeur.RichTextBox1.SelectionStart = Editeur.RichTextBox1.Text.Length
            Editeur.RichTextBox1.SelectionLength = 0
        End If
    End Sub

    ''' <summary>
    ''' Selects tailleson characters from debut and styles them; SuspendreEchoCar is raised for the
    ''' whole time the selection is being changed and lowered at the end.
    ''' </summary>
    Public Sub colorier(ByVal debut As Integer, ByVal tailleson As Integer, ByVal couleur As Color)
        SuspendreEchoCar = True
        With Editeur.RichTextBox1
            .SelectionStart = debut
            .SelectionLength = tailleson
            ' Bold, underline or both replace the selection's font style entirely, because New
            ' Font(font, style) builds the font with only that style, so italic is dropped; with
            ' neither box checked, the font is left unchanged.
            If phoneme2.gras.Checked = True And phoneme2.souligne.Checked = False Then .SelectionFont = New Font(.SelectionFont, FontStyle.Bold)
            If phoneme2.souligne.Checked = True And phoneme2.gras.Checked = False Then .SelectionFont = New Font(.SelectionFont, FontStyle.Underline)
            If phoneme2.souligne.Checked = True And phoneme2.gras.Checked = True Then .SelectionFont = New Font(.SelectionFont, FontStyle.Bold Or FontStyle.Underline)
            ' When col is checked the letters themselves are coloured; otherwise their background
            ' is filled.
            If phoneme2.col.Checked = True Then
                .SelectionColor = couleur
            Else
                .SelectionBackColor = couleur
            End If
            ' Collapsing the selection leaves the caret at debut with nothing highlighted.
            .SelectionLength = 0
        End With
        SuspendreEchoCar = False
    End Sub
    ''' <summary>
    ''' Works like colorier but only sets the letter colour, ignoring the bold, underline and col
    ''' options.
    ''' </summary>
    Public Sub colorierMuette(ByVal debut As Integer, ByVal tailleson As Integer, ByVal couleur As Color)
        SuspendreEchoCar = True
        With Editeur.RichTextBox1
            .SelectionStart = debut
            .SelectionLength = tailleson


            .SelectionColor = couleur

            .SelectionLength = 0
        End With
        SuspendreEchoCar = False
    End Sub
    ''' <summary>
    ''' Colours with colorierMuette the letters of each word of Mots that are not heard: a leading
    ''' h; one or two final letters among s, t, d, x, p, z (chats, grand, est); and a final e after
    ''' a consonant, alone or before a final s (table, tables), when the word without that s has
    ''' more than two letters (so le and les keep their e).
    ''' </summary>
    Public Sub traitementMuette(ByVal couleur As Color)
        For i = 0 To UBound(Mots)
            Dim mot As String = Mots(i)
            ' One-letter words are skipped, so a lone a or y is never marked.
            If mot.Length < 2 Then Continue For
            If mot(0) = "h"c Then
                colorierMuette(placeMots(i), 1, couleur)
            End If
            Dim fin As Integer = mot.Length
            ' Steps back over at most two final letters from s, t, d, x, p, z and always keeps the
            ' first letter: chats ends with fin at 3 (ts), grand at 4 (d), and est at 1 (st).
            Do While fin > 1 AndAlso mot.Length - fin < 2 AndAlso "stdxpz".IndexOf(mot(fin - 1)) >= 0
                fin -= 1
            Loop
            ' The e rule applies only when nothing or exactly one s was stripped. In tables, fin
            ' goes from 5 to 4, colouring es. In les, fin stays at 2 because it must exceed 2, so
            ' only the s is coloured. In chats, the rule fails because ts was stripped.
            If (fin = mot.Length OrElse mot.Substring(fin) = "s") AndAlso fin > 2 AndAlso mot(fin - 1) = "e"c _
                AndAlso Char.IsLetter(mot(fin - 2)) AndAlso Not liste_voyelles.Contains(CStr(mot(fin - 2))) Then
                fin -= 1
            End If
            ' fin marks the first silent letter; if it still equals the word length, no final
            ' letter is silent.
            If fin < mot.Length Then
                colorierMuette(placeMots(i) + fin, mot.Length - fin, couleur)
            End If
        Next
    End Sub
End Module
