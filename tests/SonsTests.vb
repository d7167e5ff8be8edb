Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>Série1 de sons, lettres muettes, lettres, et les fichiers de couleurs et de sélection.</summary>
Public Class SonsTests
    ''' <summary>Le texte découpé selon la couleur de chaque lettre : "|A:a" pour la couleur du bouton CouleurA, "-" sans couleur.</summary>
    Private Function Lecture(ByVal boutons As Control) As String
        ' noms maps each button's ARGB to its name after "Couleur" (seven letters), so CouleurA
        ' gives "A"; when two buttons share a colour, the later one wins.
        Dim noms As New Dictionary(Of Integer, String)
        For Each c As Control In boutons.Controls
            If c.Name.StartsWith("Couleur") Then noms(c.BackColor.ToArgb()) = c.Name.Substring(7)
        Next
        Dim rtb = Forms.Editeur.RichTextBox1, s = "", prec = ""
        ' Mono donne au dernier caractère la couleur de celui d'avant : on lit avant une espace ajoutée.
        rtb.AppendText(" ")
        ' The bound stops before the appended space, which stays in the box until Remettre clears
        ' it.
        For i = 0 To rtb.TextLength - 2
            rtb.Select(i, 1)
            ' A colour no button has reads as "-".
            Dim n = If(noms.ContainsKey(rtb.SelectionColor.ToArgb()), noms(rtb.SelectionColor.ToArgb()), "-")
            If rtb.Text(i) = " "c Then
                ' A space ends the segment: prec becomes "", so the next letter always opens a new
                ' "|name:" even in the same colour, as "|K:c|A:a |S:c" shows.
                n = ""
            ElseIf n <> prec Then
                s &= "|" & n & ":"
            End If
            s &= rtb.Text(i) : prec = n
        Next
        Return s
    End Function

    ''' <summary>
    ''' Serie1 checks the boxes and runs traitementPhonemes directly, without the dialog; the boxes
    ''' stay checked until Remettre.
    ''' </summary>
    Private Sub Serie1(ByVal texte As String, ByVal ParamArray cases() As CheckBox)
        Forms.Editeur.RichTextBox1.Text = texte
        For Each c In cases : c.Checked = True : Next
        FonctionSon.traitementPhonemes()
    End Sub

    Private Sub Remettre()
        ' Remettre clears every series 1 and letter box, so each test starts with no sound chosen.
        For Each c In Forms.Phoneme.GroupBoxSons.Controls.OfType(Of CheckBox).Concat(Forms.BtLettres.GroupBoxLettres.Controls.OfType(Of CheckBox))
            c.Checked = False
        Next
        Forms.Editeur.RichTextBox1.Clear()
        Forms.Editeur.RichTextBox1.Modified = False
    End Sub

    <Fact>
    Public Sub MenuSerie1ColorieChatEtSaMuette()
        UI.Run(Sub()
                   Dim p = Forms.Phoneme
                   Forms.Editeur.RichTextBox1.Text = "chat"
                   p.CheckBoxA.Checked = True : p.CheckBoxCh.Checked = True : p.CheckBoxMuette.Checked = True
                   ' Through the menu, OK runs the colouring.
                   UI.Dialogue(Sub() Forms.Editeur.SonToolStripMenuItem.PerformClick(), Sub(f) CType(f, Phoneme).OK_Button.PerformClick())
                   Assert.Equal("|CH:ch|A:a|Muette:t", Lecture(p.GroupBoxSons))
                   ' Char 2 is the "a", which is bold.
                   Forms.Editeur.RichTextBox1.Select(2, 1)
                   Assert.True(Forms.Editeur.RichTextBox1.SelectionFont.Bold)
                   Remettre()
               End Sub)
    End Sub

    <Fact>
    Public Sub Serie1ReglesDeLecture()
        UI.Run(Sub()
                   Dim p = Forms.Phoneme
                   Serie1("ca ce ga ge guerre rose sol enfant année loup lune", p.CheckBoxK, p.CheckBoxS, p.CheckBoxG, p.CheckBoxJ, p.CheckBoxZ,
                          p.CheckBoxA, p.CheckBoxAn, p.CheckBoxN, p.CheckBoxOu, p.CheckBoxU)
                   ' The "c" before "a" reads K and before "e" reads S, the "g" before "e" reads
                   ' J, "gu" reads G, and the "s" between vowels in "rose" reads Z.
                   Assert.Equal("|K:c|A:a |S:c|-:e |G:g|A:a |J:g|-:e |G:gu|-:erre |-:ro|Z:s|-:e |S:s|-:ol |AN:en|-:f|AN:an|-:t |A:a|N:nn|-:ée |-:l|OU:ou|-:p |-:l|U:u|N:n|-:e",
                                Lecture(p.GroupBoxSons))
                   Remettre()
                   Serie1("bien lion travail maison parking bouquet nez", p.CheckBoxI, p.CheckBoxIen, p.CheckBoxIon, p.CheckBoxIl, p.CheckBoxAi,
                          p.CheckBoxIn, p.CheckBoxIng, p.CheckBoxEz, p.CheckBoxT, p.CheckBoxZ, p.CheckBoxR)
                   ' "|ET:ez" only says that the colour of "ez" is the one noms last stored under
                   ' ET.
                   Assert.Equal("|-:b|IEN:ien |-:l|ION:ion |T:t|R:r|-:ava|AIL:il |-:m|AI:ai|Z:s|-:on |-:pa|R:r|-:k|ING:ing |-:bouqu|ET:et |-:n|ET:ez",
                                Lecture(p.GroupBoxSons))
                   Remettre()
               End Sub)
    End Sub

    <Fact>
    Public Sub MuettesDeLesPetitsChats()
        UI.Run(Sub()
                   Serie1("les petits chats", Forms.Phoneme.CheckBoxMuette)
                   Assert.Equal("|-:le|Muette:s |-:peti|Muette:ts |-:cha|Muette:ts", Lecture(Forms.Phoneme.GroupBoxSons))
                   Remettre()
               End Sub)
    End Sub

    <Fact>
    Public Sub LettresBetD()
        UI.Run(Sub()
                   Dim l = Forms.BtLettres
                   Forms.Editeur.RichTextBox1.Text = "Bob a dit DADA"
                   l.CheckBoxB.Checked = True : l.CheckBoxD.Checked = True
                   FonctionSon.traitementLettres()
                   ' Upper and lower case are both coloured: B and b, D and d.
                   Assert.Equal("|B:B|-:o|B:b |-:a |D:d|-:it |D:D|-:A|D:D|-:A", Lecture(l.GroupBoxLettres))
                   ' The letters pass must leave character echo no longer suspended.
                   Assert.False(SuspendreEchoCar)
                   Remettre()
               End Sub)
    End Sub

    <Fact>
    Public Sub CouleursEnregistreesPuisRelues()
        UI.Run(Sub()
                   ' The three buttons come from three forms, so one file saves and restores
                   ' colours across all of them.
                   Dim boutons As Button() = {Forms.Phoneme.CouleurA, Forms.Phoneme2.CouleurBR, Forms.BtLettres.CouleurZ}
                   Dim avant = boutons.Select(Function(b) b.BackColor).ToArray()
                   Dim fichier = Path.Combine(applicationPath, "CouleursTest.dat")
                   ' FromArgb(1, 2, 3) is not a named colour, so the exact ARGB must come back.
                   boutons(0).BackColor = Color.Gold : boutons(1).BackColor = Color.FromArgb(1, 2, 3) : boutons(2).BackColor = Color.Plum
                   Forms.Phoneme.enregistrerCouleur(fichier)
                   For Each b In boutons : b.BackColor = Color.Black : Next
                   Forms.Editeur.lectureCouleur(fichier)
                   Assert.Equal({Color.Gold.ToArgb(), Color.FromArgb(1, 2, 3).ToArgb(), Color.Plum.ToArgb()}, boutons.Select(Function(b) b.BackColor.ToArgb()))
                   ' Un fichier d'un autre type est refusé par le binder et signalé.
                   Using f As New FileStream(fichier, FileMode.Create)
                       ' The file now holds a List(Of Integer) instead of colours.
                       Call New BinaryFormatter().Serialize(f, New List(Of Integer) From {1})
                   End Using
                   Assert.Contains("fichier de couleur", UI.Dialogue(Sub() Forms.Editeur.lectureCouleur(fichier)))
                   ' The refused file leaves the colours as they were.
                   Assert.Equal(Color.Plum.ToArgb(), boutons(2).BackColor.ToArgb())
                   For i = 0 To 2 : boutons(i).BackColor = avant(i) : Next
                   File.Delete(fichier)
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectionEnregistreePuisRechargee()
        UI.Run(Sub()
                   Forms.Phoneme.CheckBoxOu.Checked = True : Forms.Phoneme2.CheckBoxBR.Checked = True
                   Forms.Phoneme.EnregisterSelectionSon()
                   Forms.Phoneme.CheckBoxOu.Checked = False : Forms.Phoneme2.CheckBoxBR.Checked = False : Forms.Phoneme.CheckBoxA.Checked = True
                   Forms.Phoneme.ChargerSelectionSon()
                   Assert.True(Forms.Phoneme.CheckBoxOu.Checked And Forms.Phoneme2.CheckBoxBR.Checked)
                   Assert.False(Forms.Phoneme.CheckBoxA.Checked)
                   ' The saved selection file is deleted so later tests do not load it.
                   File.Delete(Path.Combine(applicationPath, "SelectionSons.dat"))
                   Forms.Phoneme2.CheckBoxBR.Checked = False
                   Remettre()
               End Sub)
    End Sub
End Class
