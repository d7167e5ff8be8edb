Imports System.Text.RegularExpressions

''' <summary>
''' Module de découpage des mots en syllabes écrites (règles de l'école) et de leur coloriage<br></br>
''' en alternant Syllabe1Defaut et Syllabe2Defaut (ou gras+souligné / non gras si SyllabeGras).<br></br>
''' Les mots outils ne sont pas découpés ; les lettres muettes passent par FonctionSon2.traitementMuette.<br></br>
''' Dépendances : MODULES FonctionSon2, Variablesglobales, Editeur<br></br>
''' </summary>
Module Syllabe
    Dim liste_voyelles As String = "aàâäeéèêëiîïoôöuùûüyÿ"
    ''' <summary>
    ''' Paires de consonnes jamais séparées : elles commencent ensemble la syllabe suivante.
    ''' </summary>
    Dim liste_inseparables = New List(Of String) From {"bl", "cl", "fl", "gl", "pl", "br", "cr", "dr", "fr", "gr", "pr", "tr", "vr", "ch", "ph", "th", "gn"}

    ''' <summary>
    ''' Colorie les syllabes de tous les mots du texte (menu "Syllabes").
    ''' </summary>
    Public Sub syllabiser()
        Dim debut As Integer = Editeur.RichTextBox1.SelectionStart
        Dim longueur As Integer = Editeur.RichTextBox1.SelectionLength
        colorierMots(0, Editeur.RichTextBox1.TextLength)
        Editeur.RichTextBox1.Select(debut, longueur)
    End Sub

    ''' <summary>
    ''' Colorie les syllabes du mot qui finit au curseur (appelé par KeyDown, avant que le
    ''' caractère de la touche ne soit inséré). Ce qui est tapé ensuite reprend la couleur et le
    ''' style par défaut de la boîte.
    ''' </summary>
    Public Sub syllabeUnMot()
        Dim fin As Integer = Editeur.RichTextBox1.SelectionStart
        Dim longueur As Integer = Editeur.RichTextBox1.SelectionLength
        Dim texte As String = Editeur.RichTextBox1.Text
        Dim debut As Integer = fin
        Do While debut > 0 AndAlso Char.IsLetter(texte(debut - 1))
            debut -= 1
        Loop
        colorierMots(debut, fin)
        SuspendreEchoCar = True
        With Editeur.RichTextBox1
            .Select(fin, longueur)
            .SelectionColor = .ForeColor
            .SelectionFont = New Font(.SelectionFont, FontStyle.Regular)
        End With
        SuspendreEchoCar = False
    End Sub

    ''' <summary>
    ''' Découpe et colorie les mots entre debut et fin, puis colorie leurs lettres muettes en
    ''' MuettesDefaut : Mots et placeMots reçoivent les mots découpés (les mots outils en sont exclus).
    ''' </summary>
    Private Sub colorierMots(ByVal debut As Integer, ByVal fin As Integer)
        Dim motsCoupes As New List(Of String)
        Dim placesCoupes As New List(Of Integer)
        SuspendreEchoCar = True
        For Each m As Match In Regex.Matches(Editeur.RichTextBox1.Text.Substring(debut, fin - debut), "\p{L}+")
            Dim mot As String = m.Value.ToLower()
            If liste_outils.Contains(mot) Then Continue For
            motsCoupes.Add(mot)
            placesCoupes.Add(debut + m.Index)
            Dim coupes As List(Of Integer) = couper(mot)
            coupes.Add(mot.Length)
            Dim depart As Integer = 0
            For k = 0 To coupes.Count - 1
                With Editeur.RichTextBox1
                    .Select(debut + m.Index + depart, coupes(k) - depart)
                    ' Chaque mot commence par la première couleur (ou par le gras).
                    If SyllabeGras = True Then
                        .SelectionFont = New Font(.SelectionFont, If(k Mod 2 = 0, FontStyle.Bold Or FontStyle.Underline, FontStyle.Regular))
                    Else
                        .SelectionColor = If(k Mod 2 = 0, Syllabe1Defaut, Syllabe2Defaut)
                    End If
                End With
                depart = coupes(k)
            Next
        Next
        Editeur.RichTextBox1.SelectionLength = 0
        SuspendreEchoCar = False
        Mots = motsCoupes.ToArray()
        placeMots = placesCoupes.ToArray()
        traitementMuette(MuettesDefaut)
    End Sub

    ''' <summary>
    ''' Renvoie où commencent les syllabes d'un mot (en minuscules), la première exceptée.
    ''' Une suite de voyelles reste dans une syllabe ; entre deux voyelles, une consonne commence
    ''' la syllabe suivante (ca-ma-ra-de) ; de plusieurs, seule la dernière (par-tir, obs-ta-cle),
    ''' ou la dernière paire inséparable (ta-ble, ins-truit). Un e final part donc avec la
    ''' consonne qui le précède (é-co-le).
    ''' </summary>
    Private Function couper(ByVal mot As String) As List(Of Integer)
        Dim coupes As New List(Of Integer)
        Dim finVoyelles As Integer = -1
        For i = 0 To mot.Length - 1
            If liste_voyelles.IndexOf(mot(i)) < 0 Then Continue For
            ' Première voyelle d'une nouvelle suite, après des consonnes.
            If finVoyelles >= 0 AndAlso i > finVoyelles Then
                Dim c As Integer = i - 1
                If i - finVoyelles >= 2 AndAlso liste_inseparables.Contains(mot.Substring(i - 2, 2)) Then c = i - 2
                coupes.Add(c)
            End If
            finVoyelles = i + 1
        Next
        Return coupes
    End Function
End Module
