Imports System.Reflection

''' <summary>Personnaliser > Préférences.</summary>
Public Class PreferenceTests
    ''' <summary>Remet les valeurs par défaut, puis relit Preferences.dat comme au démarrage.</summary>
    Private Shared Sub Relire()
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
