Imports System.Reflection

''' <summary>Personnaliser > Préférences.</summary>
Public Class PreferenceTests
    ''' <summary>Remet les valeurs par défaut, puis relit Preferences.dat comme au démarrage.</summary>
    Friend Shared Sub Relire()
        ' Resetting first means that any value the file does not hold keeps its default, not what
        ' an earlier test left behind.
        Forms.Editeur.parametreParDefaut()
        ' lecturePreferences is non-public and found by name, so renaming it makes GetMethod
        ' return Nothing and this call fail at run time.
        GetType(Editeur).GetMethod("lecturePreferences", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Forms.Editeur, {Path.Combine(applicationPath, "Preferences.dat")})
    End Sub

    ''' <summary>Ouvre Préférences depuis le menu, y fait reponse puis clique OK, ou Annuler.</summary>
    Friend Shared Sub Preferences(ByVal reponse As Action(Of Preference), Optional ByVal ok As Boolean = True)
        ' The menu click opens the dialog, and the second lambda receives that form to fill in and
        ' close.
        UI.Dialogue(Sub() Forms.Editeur.PréférencesToolStripMenuItem.PerformClick(),
            Sub(f)
                Dim p = CType(f, Preference)
                reponse(p)
                ' With ok False, Cancel is clicked, so the test can check that nothing the answer
                ' changed is kept.
                If ok Then p.OK_Button.PerformClick() Else p.Cancel_Button.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub OKEnregistreDefautRestaureAnnulerGarde()
        UI.Run(Sub()
                   Preferences(Sub(p)
                                   ' The dialog's controls are set directly, and OK must turn them
                                   ' into the globals and write them to Preferences.dat.
                                   p.LabelPolice.Text = "Courier New" : p.LabelTaille.Text = "18" : p.colorierSyl.Checked = True
                                   p.CouleurSyllabe1.BackColor = Color.Green : p.CouleurLigne3.BackColor = Color.Orange
                               End Sub)
                   ' Relire reads the file back, so the asserts below check what was saved, not
                   ' only what OK set in memory.
                   Relire()
                   ' A checked colorierSyl must come back as SyllabeCF equal to 1.
                   Assert.Equal({"Courier New", "18", "1"}, {PoliceDefaut, CStr(TaillePDefaut), CStr(SyllabeCF)})
                   Assert.Equal({Color.Green.ToArgb(), Color.Orange.ToArgb()}, {Syllabe1Defaut.ToArgb(), Ligne3Defaut.ToArgb()})
                   ' En gras, les couleurs des syllabes restent ; un choix de couleur annulé garde la couleur.
                   Preferences(Sub(p)
                                   p.SyllabeEnGrasO.Checked = True
                                   UI.Dialogue(Sub() p.CouleurMuettes.PerformClick())
                               End Sub)
                   Relire()
                   Assert.True(SyllabeGras)
                   ' Syllabe1Defaut is still the Green of the first round, which shows that
                   ' choosing bold did not reset the syllable colours.
                   Assert.Equal({Color.Green.ToArgb(), Color.Silver.ToArgb()}, {Syllabe1Defaut.ToArgb(), MuettesDefaut.ToArgb()})
                   ' These changes are all cancelled with False.
                   Preferences(Sub(p)
                                   p.CouleurLigne1.BackColor = Color.Pink : p.LabelTaille.Text = "9"
                                   p.colorierSyl.Checked = False : p.SyllabeEnGrasN.Checked = True
                               End Sub, False)
                   Assert.Equal({18.0F, Color.Blue.ToArgb(), 1, True}, {TaillePDefaut, Ligne1Defaut.ToArgb(), SyllabeCF, SyllabeGras})
                   Preferences(Sub(p) p.ParametreDefaut.PerformClick())
                   Relire()
                   ' The expected defaults are Arial at 14.25, syllable colouring off and no bold.
                   Assert.Equal({"Arial", "14.25", "0", "False"}, {PoliceDefaut, CStr(TaillePDefaut), CStr(SyllabeCF), CStr(SyllabeGras)})
                   Assert.Equal({Color.Blue.ToArgb(), Color.LimeGreen.ToArgb()}, {Syllabe1Defaut.ToArgb(), Ligne3Defaut.ToArgb()})
                   ' Deleting the file keeps later reads of Preferences.dat from finding this
                   ' test's values.
                   File.Delete(Path.Combine(applicationPath, "Preferences.dat"))
               End Sub)
    End Sub
End Class

''' <summary>Palettes : Palette Syllabes et Palette Sons.</summary>
Public Class PaletteTests
    ''' <summary>
    ''' Couleur moves the editor's selection, so each palette click below selects its own range
    ''' first.
    ''' </summary>
    Private Shared Function Couleur(ByVal i As Integer) As Integer
        Forms.Editeur.RichTextBox1.Select(i, 1)
        Return Forms.Editeur.RichTextBox1.SelectionColor.ToArgb()
    End Function

    <Fact>
    Public Sub PaletteSyllabesColorieLaSelection()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1
                   r.Text = "pa pi po nu"
                   Forms.Editeur.PaletteSyllabesToolStripMenuItem.PerformClick()
                   Dim p = Forms.Palette
                   ' Each palette button colours whatever is selected when it is clicked.
                   r.Select(0, 2) : p.Syllabe1.PerformClick()
                   r.Select(3, 2) : p.Syllabe2.PerformClick()
                   r.Select(6, 2) : p.Muette.PerformClick()
                   ' Noir recolours only char 0, so char 1 of "pa" keeps the Syllabe1 colour.
                   r.Select(0, 1) : p.Noir.PerformClick()
                   ' Char 0 is "p", 1 is "a", 4 is the "i" of "pi" and 7 is the "o" of "po".
                   Assert.Equal({Color.Black.ToArgb(), Syllabe1Defaut.ToArgb(), Syllabe2Defaut.ToArgb(), MuettesDefaut.ToArgb()},
                                {Couleur(0), Couleur(1), Couleur(4), Couleur(7)})
                   p.Close()
                   r.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub PaletteSonsDixSonsSerie1PuisSerie2EtColorie()
        UI.Run(Sub()
                   ' sons is every CheckBox of the series 1 group, used to check all of them and
                   ' then clear all of them.
                   Dim r = Forms.Editeur.RichTextBox1, s1 = Forms.Phoneme, s2 = Forms.Phoneme2, sons = s1.GroupBoxSons.Controls.OfType(Of CheckBox)()
                   For Each c In sons : c.Checked = True : Next
                   Forms.Editeur.PaletteSonsToolStripMenuItem.PerformClick()
                   ' With every series 1 sound checked, the tenth palette button must read "[g] c,
                   ' g, gu".
                   Assert.Equal("[g] c, g, gu", Forms.PaletteSon.Son10.Text)
                   Forms.PaletteSon.Close()
                   For Each c In sons : c.Checked = False : Next
                   ' Only z stays checked in series 1, together with Surligne.
                   s1.CheckBoxZ.Checked = True : s1.Surligne.Checked = True
                   s2.CheckBoxBR.Checked = True : s2.CheckBoxTL.Checked = True : s2.CouleurTL.BackColor = Color.Orange
                   Forms.Editeur.PaletteSonsToolStripMenuItem.PerformClick()
                   Dim p = Forms.PaletteSon
                   Assert.Equal({"[z] s, z", "br", "tl"}, {p.Son1.Text, p.Son2.Text, p.Son3.Text})
                   Assert.Equal(Color.Orange.ToArgb(), p.Son3.BackColor.ToArgb())
                   Assert.Equal(1, p.ToolStripComboBox1.SelectedIndex)
                   ' "zz" is chars 0 and 1, and "tl" is chars 3 and 4.
                   r.Text = "zz tl"
                   ' Mono's SelectionBackColor reads back the last colour set, whatever the selection.
                   r.Select(0, 2) : p.Son1.PerformClick()
                   ' In this mode Son1 sets the z colour as background, and the text colour of
                   ' char 1 stays Black.
                   Assert.Equal({s1.CouleurZ.BackColor.ToArgb(), Color.Black.ToArgb()}, {r.SelectionBackColor.ToArgb(), Couleur(1)})
                   r.Select(0, 2) : p.Noir.PerformClick()
                   ' Noir takes the background back to White.
                   Assert.Equal(Color.White.ToArgb(), r.SelectionBackColor.ToArgb())
                   p.ToolStripComboBox1.SelectedIndex = 0
                   r.Select(3, 2) : p.Son3.PerformClick()
                   Assert.Equal(Color.Orange.ToArgb(), Couleur(4))
                   p.Close()
                   ' col is checked again in place of Surligne, and the sound boxes of both series
                   ' are cleared.
                   s1.CheckBoxZ.Checked = False : s1.col.Checked = True : s2.CheckBoxBR.Checked = False : s2.CheckBoxTL.Checked = False
                   r.Clear()
               End Sub)
    End Sub
End Class

''' <summary>Colorier sons > Sons : série2 (Phoneme2 et traitementPhonemes2).</summary>
Public Class Phoneme2Tests
    ''' <summary>Ouvre Sons : série2 depuis le menu, y fait reponse puis clique OK.</summary>
    Private Shared Sub Serie2(ByVal reponse As Action(Of Phoneme2))
        ' Serie2 mirrors Preferences but always ends with OK, which runs the colouring.
        UI.Dialogue(Sub() Forms.Editeur.AutresSonsToolStripMenuItem.PerformClick(),
            Sub(f)
                reponse(f)
                CType(f, Phoneme2).OK_Button.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub GroupesColoriesPuisEffacesEtDeselectionnes()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1, s2 = Forms.Phoneme2
                   ' Index 5 and 6 hold the "br" of "arbre", 15 and 16 the "bl" of "sable", and 25
                   ' and 26 the "Cr" of "Cri", which is upper case.
                   r.Text = "Un arbre, du sable et un Cri"
                   Serie2(Sub(p)
                              p.CheckBoxBR.Checked = True : p.CheckBoxBL.Checked = True : p.CouleurBR.BackColor = Color.Red
                          End Sub)
                   r.Select(5, 2)
                   Assert.Equal(Color.Red.ToArgb(), r.SelectionColor.ToArgb())
                   Assert.True(r.SelectionFont.Bold)
                   r.Select(15, 2)
                   Assert.Equal(s2.CouleurBL.BackColor.ToArgb(), r.SelectionColor.ToArgb())
                   r.Select(4, 1)
                   ' Char 4 is the "r" of "ar", outside any group, so it is not bold.
                   Assert.False(r.SelectionFont.Bold)
                   Serie2(Sub(p)
                              p.BtnRAZ.PerformClick()
                              p.BtnDeselectionner.PerformClick()
                              ' Cr is marked with background and underline, not with text colour
                              ' and bold.
                              p.CheckBoxCR.Checked = True : p.Surligne.Checked = True : p.souligne.Checked = True
                          End Sub)
                   r.Select(5, 2)
                   Assert.Equal(Color.Black.ToArgb(), r.SelectionColor.ToArgb())
                   Assert.False(r.SelectionFont.Bold)
                   r.Select(25, 2)
                   Assert.Equal(s2.CouleurCR.BackColor.ToArgb(), r.SelectionBackColor.ToArgb())
                   ' The Style is exactly Underline, so underline took the place of bold.
                   Assert.Equal(FontStyle.Underline, r.SelectionFont.Style)
                   s2.CheckBoxCR.Checked = False : s2.souligne.Checked = False : s2.col.Checked = True : s2.gras.Checked = True
                   r.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub LettresMuettesDansLaCouleurChoisie()
        UI.Run(Sub()
                   ' annulee is captured by the lambda so the colour can be checked after the
                   ' dialog closes.
                   Dim r = Forms.Editeur.RichTextBox1, annulee As Color
                   r.Text = "les chats"
                   Serie2(Sub(p)
                              p.CheckBoxMuette.Checked = True
                              UI.Dialogue(Sub() p.CouleurMuette.PerformClick())
                              annulee = MuettesDefaut
                              ' The second pick answers Lime, which becomes both MuettesDefaut and
                              ' the colour given to silent letters.
                              UI.Dialogue(Sub() p.CouleurMuette.PerformClick(), Couleur(Color.Lime))
                          End Sub)
                   Assert.Equal(Color.Silver.ToArgb(), annulee.ToArgb())
                   ' Char 8 is the final "s" of "chats", a silent letter.
                   r.Select(8, 1)
                   Assert.Equal(Color.Lime.ToArgb(), r.SelectionColor.ToArgb())
                   Assert.Equal(Color.Lime.ToArgb(), MuettesDefaut.ToArgb())
                   Forms.Phoneme2.CheckBoxMuette.Checked = False
                   ' parametreParDefaut puts MuettesDefaut back after the Lime pick.
                   Forms.Editeur.parametreParDefaut()
                   r.Clear()
               End Sub)
    End Sub
End Class
