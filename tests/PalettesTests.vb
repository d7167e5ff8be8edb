Imports System.Reflection

''' <summary>Personnaliser > Préférences.</summary>
Public Class PreferenceTests
    ''' <summary>Remet les valeurs par défaut, puis relit Preferences.dat comme au démarrage.</summary>
    Friend Shared Sub Relire()
        Forms.Editeur.parametreParDefaut()
        GetType(Editeur).GetMethod("lecturePreferences", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Forms.Editeur, {Path.Combine(applicationPath, "Preferences.dat")})
    End Sub

    <Fact>
    Public Sub OKEnregistreDefautRestaureAnnulerGarde()
        UI.Run(Sub()
                   Dim menu = Forms.Editeur.PréférencesToolStripMenuItem
                   Dim police As String = Nothing
                   UI.Dialogue(Sub() menu.PerformClick(), Sub(f)
                                                              Dim p = CType(f, Preference)
                                                              p.LabelPolice.Text = "Courier New" : p.LabelTaille.Text = "18"
                                                              p.CouleurSyllabe1.BackColor = Color.Green : p.CouleurMuettes.BackColor = Color.Gray
                                                              p.CouleurLigne3.BackColor = Color.Orange : p.colorierSyl.Checked = True
                                                              p.OK_Button.PerformClick()
                                                          End Sub)
                   Relire()
                   Assert.Equal("Courier New", PoliceDefaut)
                   Assert.Equal(18.0F, TaillePDefaut)
                   Assert.Equal(Color.Green.ToArgb(), Syllabe1Defaut.ToArgb())
                   Assert.Equal(Color.Gray.ToArgb(), MuettesDefaut.ToArgb())
                   Assert.Equal(Color.Orange.ToArgb(), Ligne3Defaut.ToArgb())
                   Assert.Equal(1, SyllabeCF)
                   UI.Dialogue(Sub() menu.PerformClick(), Sub(f)
                                                              Dim p = CType(f, Preference)
                                                              police = p.LabelPolice.Text
                                                              p.SyllabeEnGrasO.Checked = True
                                                              p.OK_Button.PerformClick()
                                                          End Sub)
                   Relire()
                   Assert.Equal("Courier New", police)
                   Assert.True(SyllabeGras)
                   Assert.Equal(Color.Green.ToArgb(), Syllabe1Defaut.ToArgb())
                   UI.Dialogue(Sub() menu.PerformClick(), Sub(f)
                                                              Dim p = CType(f, Preference)
                                                              p.CouleurLigne1.BackColor = Color.Pink : p.LabelTaille.Text = "9"
                                                              p.Cancel_Button.PerformClick()
                                                          End Sub)
                   Assert.Equal(18.0F, TaillePDefaut)
                   Assert.Equal(Color.Blue.ToArgb(), Ligne1Defaut.ToArgb())
                   UI.Dialogue(Sub() menu.PerformClick(), Sub(f)
                                                              Dim p = CType(f, Preference)
                                                              p.ParametreDefaut.PerformClick()
                                                              p.OK_Button.PerformClick()
                                                          End Sub)
                   Relire()
                   Assert.Equal("Arial", PoliceDefaut)
                   Assert.Equal(14.25F, TaillePDefaut)
                   Assert.Equal(Color.Blue.ToArgb(), Syllabe1Defaut.ToArgb())
                   Assert.Equal(Color.LimeGreen.ToArgb(), Ligne3Defaut.ToArgb())
                   Assert.Equal(0, SyllabeCF)
                   Assert.False(SyllabeGras)
                   File.Delete(Path.Combine(applicationPath, "Preferences.dat"))
               End Sub)
    End Sub
End Class

''' <summary>Palettes : Palette Syllabes et Palette Sons.</summary>
Public Class PaletteTests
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
                   r.Select(0, 2) : p.Syllabe1.PerformClick()
                   r.Select(3, 2) : p.Syllabe2.PerformClick()
                   r.Select(6, 2) : p.Muette.PerformClick()
                   r.Select(0, 1) : p.Noir.PerformClick()
                   Assert.Equal(Color.Black.ToArgb(), Couleur(0))
                   Assert.Equal(Syllabe1Defaut.ToArgb(), Couleur(1))
                   Assert.Equal(Syllabe2Defaut.ToArgb(), Couleur(4))
                   Assert.Equal(MuettesDefaut.ToArgb(), Couleur(7))
                   p.Close()
                   r.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub PaletteSonsMontreLesSonsCochesEtColorie()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1, s2 = Forms.Phoneme2
                   s2.CheckBoxPR.Checked = True : s2.CheckBoxTL.Checked = True
                   s2.CouleurTL.BackColor = Color.Orange
                   r.Text = "pr tl ab"
                   Forms.Editeur.PaletteSonsToolStripMenuItem.PerformClick()
                   Dim p = Forms.PaletteSon
                   Assert.Equal({"pr", "tl"}, {p.Son1.Text, p.Son2.Text})
                   Assert.Equal(Color.Orange.ToArgb(), p.Son2.BackColor.ToArgb())
                   r.Select(3, 2) : p.Son2.PerformClick()
                   Assert.Equal(Color.Orange.ToArgb(), Couleur(4))
                   p.ToolStripComboBox1.SelectedIndex = 1
                   ' Mono's SelectionBackColor reads back the last colour set, whatever the selection.
                   r.Select(0, 2) : p.Son1.PerformClick()
                   Assert.Equal(s2.CouleurPR.BackColor.ToArgb(), r.SelectionBackColor.ToArgb())
                   Assert.Equal(Color.Black.ToArgb(), Couleur(1))
                   r.Select(0, 2) : p.Noir.PerformClick()
                   Assert.Equal(Color.White.ToArgb(), r.SelectionBackColor.ToArgb())
                   s2.CheckBoxPR.Checked = False : s2.CheckBoxTL.Checked = False
                   p.Close()
                   r.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub PaletteSonsDixAuPlusSerie1PuisSerie2()
        UI.Run(Sub()
                   Dim s1 = Forms.Phoneme, sons = s1.GroupBoxSons.Controls.OfType(Of CheckBox)()
                   s1.CheckBoxA.Checked = True : s1.CheckBoxZ.Checked = True : s1.Surligne.Checked = True
                   Forms.Phoneme2.CheckBoxBR.Checked = True
                   Forms.Editeur.PaletteSonsToolStripMenuItem.PerformClick()
                   Dim p = Forms.PaletteSon
                   Assert.Equal({"[a] a", "[z] s, z", "br"}, {p.Son1.Text, p.Son2.Text, p.Son3.Text})
                   Assert.Equal(s1.CouleurZ.BackColor, p.Son2.BackColor)
                   Assert.Equal(1, p.ToolStripComboBox1.SelectedIndex)
                   p.Close()
                   For Each c In sons : c.Checked = True : Next
                   Forms.Editeur.PaletteSonsToolStripMenuItem.PerformClick()
                   Assert.Equal("[g] c, g, gu", Forms.PaletteSon.Son10.Text)
                   Forms.PaletteSon.Close()
                   For Each c In sons : c.Checked = False : Next
                   s1.col.Checked = True : Forms.Phoneme2.CheckBoxBR.Checked = False
               End Sub)
    End Sub
End Class

''' <summary>Colorier sons > Sons : série2 (Phoneme2 et traitementPhonemes2).</summary>
Public Class Phoneme2Tests
    <Fact>
    Public Sub GroupesCochesColoriesEnCouleurOuSurlignes()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1, menu = Forms.Editeur.AutresSonsToolStripMenuItem
                   r.Text = "Un arbre, du sable et un Cri"
                   UI.Dialogue(Sub() menu.PerformClick(), Sub(f)
                                                              Dim p = CType(f, Phoneme2)
                                                              p.CheckBoxBR.Checked = True : p.CheckBoxBL.Checked = True : p.CouleurBR.BackColor = Color.Red
                                                              p.OK_Button.PerformClick()
                                                          End Sub)
                   r.Select(5, 2)
                   Assert.Equal(Color.Red.ToArgb(), r.SelectionColor.ToArgb())
                   Assert.True(r.SelectionFont.Bold)
                   r.Select(15, 2)
                   Assert.Equal(Forms.Phoneme2.CouleurBL.BackColor.ToArgb(), r.SelectionColor.ToArgb())
                   r.Select(4, 1)
                   Assert.False(r.SelectionFont.Bold)
                   UI.Dialogue(Sub() menu.PerformClick(), Sub(f)
                                                              Dim p = CType(f, Phoneme2)
                                                              p.BtnRAZ.PerformClick()
                                                              p.CheckBoxBR.Checked = False : p.CheckBoxBL.Checked = False : p.CheckBoxCR.Checked = True
                                                              p.Surligne.Checked = True : p.gras.Checked = False : p.souligne.Checked = True
                                                              p.OK_Button.PerformClick()
                                                          End Sub)
                   r.Select(5, 2)
                   Assert.Equal(Color.Black.ToArgb(), r.SelectionColor.ToArgb())
                   Assert.False(r.SelectionFont.Bold)
                   r.Select(25, 2)
                   Assert.Equal(Forms.Phoneme2.CouleurCR.BackColor.ToArgb(), r.SelectionBackColor.ToArgb())
                   Assert.True(r.SelectionFont.Underline)
                   Dim coches As String = Nothing
                   UI.Dialogue(Sub() menu.PerformClick(), Sub(f)
                                                              Dim p = CType(f, Phoneme2)
                                                              p.BtnRAZ.PerformClick()
                                                              p.col.Checked = True : p.gras.Checked = True
                                                              p.BtnDeselectionner.PerformClick()
                                                              coches = String.Join(",", p.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)()) _
                                                                  .OfType(Of CheckBox)().Where(Function(c) c.Checked).Select(Function(c) c.Text))
                                                              p.Cancel_Button.PerformClick()
                                                          End Sub)
                   Assert.Equal("", coches)
                   r.Select(25, 2)
                   Assert.Equal(Color.White.ToArgb(), r.SelectionBackColor.ToArgb())
                   Forms.Phoneme2.col.Checked = True : Forms.Phoneme2.gras.Checked = True
                   r.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub LettresMuettesDansLaCouleurChoisie()
        UI.Run(Sub()
                   Dim r = Forms.Editeur.RichTextBox1
                   r.Text = "les chats"
                   UI.Dialogue(Sub() Forms.Editeur.AutresSonsToolStripMenuItem.PerformClick(), Sub(f)
                                                                                                   Dim p = CType(f, Phoneme2)
                                                                                                   p.CheckBoxMuette.Checked = True
                                                                                                   UI.Dialogue(Sub() p.CouleurMuette.PerformClick(), Couleur(Color.Lime))
                                                                                                   p.OK_Button.PerformClick()
                                                                                               End Sub)
                   r.Select(8, 1)
                   Assert.Equal(Color.Lime.ToArgb(), r.SelectionColor.ToArgb())
                   Assert.Equal(Color.Lime.ToArgb(), MuettesDefaut.ToArgb())
                   Forms.Phoneme2.CheckBoxMuette.Checked = False
                   Forms.Editeur.parametreParDefaut()
                   r.Clear()
               End Sub)
    End Sub
End Class
