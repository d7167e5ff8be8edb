Imports System.Reflection

''' <summary>The program starts: default word list and preferences, and preferences read back.</summary>
Public Class DemarrageTests
    <Fact>
    Public Sub DemarrageChargeMotsOutilsEtRelitLesPreferences()
        UI.Run(Sub()
                   Assert.Contains("les", liste_outils)
                   ' The text box must fit inside the window's client area, with its right edge no
                   ' farther than the client width.
                   Assert.InRange(Forms.Editeur.RichTextBox1.Right, 0, Forms.Editeur.ClientSize.Width)
                   Dim lire = GetType(Editeur).GetMethod("lecturePreferences", BindingFlags.NonPublic Or BindingFlags.Instance)
                   Dim fichier = Path.Combine(applicationPath, "Preferences.dat")
                   ' With the preferences file deleted, reading must fall back to the defaults
                   ' 14.25 and 30.
                   File.Delete(fichier)
                   lire.Invoke(Forms.Editeur, {fichier})
                   Assert.Equal(14.25F, TaillePDefaut)
                   Assert.Equal(30, EspacementLigne)
                   ' Values are changed, saved, reset to the defaults, then read again, so the
                   ' asserts prove they came from the file.
                   TaillePDefaut = 18
                   Syllabe1Defaut = Color.Green
                   Forms.Editeur.sauvegarderPreferences()
                   Forms.Editeur.parametreParDefaut()
                   lire.Invoke(Forms.Editeur, {fichier})
                   Assert.Equal(18.0F, TaillePDefaut)
                   ' Colours are compared with ToArgb because Color equality also compares the
                   ' name, and a colour read back from a file is no longer the named Green.
                   Assert.Equal(Color.Green.ToArgb(), Syllabe1Defaut.ToArgb())
                   File.Delete(fichier)
                   Forms.Editeur.parametreParDefaut()
               End Sub)
    End Sub
End Class
