Imports System.Reflection

''' <summary>Menu "Syllabes" and syllable colouring while typing; the French cut rules.</summary>
Public Class SyllabeTests
    ''' <summary>
    ''' The editor's box on the program's shared form instance. Every test here writes its text into
    ''' it and clears it at the end, because the form stays alive from one test to the next.
    ''' </summary>
    Private ReadOnly Property Boite As RichTextBox
        Get
            Return Forms.Editeur.RichTextBox1
        End Get
    End Property

    ''' <summary>Runs the menu on a text and reads the cut back from the colours: "|" where the
    ''' syllable colour changes inside a word (silent letters and uncoloured ones left out).</summary>
    Private Function Syllabes(ByVal texte As String) As String
        Boite.Text = texte
        Forms.Editeur.SyllabesToolStripMenuItem.PerformClick()
        ' The lu variable collects the text with bars added. The avant variable holds the ARGB of
        ' the last syllable-coloured letter in the current word, and 0 means there is none yet; an
        ' opaque colour's ARGB is never 0.
        Dim lu = "", avant = 0
        For i = 0 To texte.Length - 1
            Boite.Select(i, 1)
            Dim c = Boite.SelectionColor.ToArgb()
            ' A non-letter starts a new word, so "partir pomme" gets no bar between the r of tir
            ' and the p of pom, even though their colours differ.
            If Not Char.IsLetter(texte(i)) Then avant = 0
            ' Only the two syllable colours count. A silent or uncoloured letter neither adds a
            ' bar nor resets avant, so "pomme" reads "pom|me" with its silent e left out.
            If c = Syllabe1Defaut.ToArgb() Or c = Syllabe2Defaut.ToArgb() Then
                If avant <> 0 And c <> avant Then lu &= "|"
                avant = c
            End If
            lu &= texte(i)
        Next
        ' Clearing the box gives the next call or test an empty box.
        Boite.Clear()
        Return lu
    End Function

    ''' <summary>
    ''' Reads one character's colour by selecting it, which moves the selection as a side effect.
    ''' </summary>
    Private Function Couleur(ByVal debut As Integer) As Color
        Boite.Select(debut, 1)
        Return Boite.SelectionColor
    End Function

    <Fact>
    Public Sub SyllabiserColorieEnAlternantSaufMotsOutilsEtMuettes()
        UI.Run(Sub()
                   Boite.Text = "la tablette chocolat."
                   ' Puts the cursor at 5 so the test can check that the menu puts it back there.
                   Boite.Select(5, 0)
                   Forms.Editeur.SyllabesToolStripMenuItem.PerformClick()
                   Assert.Equal(5, Boite.SelectionStart)
                   Assert.False(SuspendreEchoCar)
                   ' One entry per character of "la tablette chocolat." The entries give "la" the
                   ' default colour, "ta|blet|te" and "cho|co|lat" alternating colours, and the
                   ' final e and t the silent colour; the trailing "." has no entry.
                   Dim attendu = {Boite.ForeColor, Boite.ForeColor, Nothing, Syllabe1Defaut, Syllabe1Defaut, Syllabe2Defaut, Syllabe2Defaut,
                                  Syllabe2Defaut, Syllabe2Defaut, Syllabe1Defaut, MuettesDefaut, Nothing,
                                  Syllabe1Defaut, Syllabe1Defaut, Syllabe1Defaut, Syllabe2Defaut, Syllabe2Defaut, Syllabe1Defaut, Syllabe1Defaut, MuettesDefaut}
                   For i = 0 To attendu.Length - 1
                       ' A Nothing in a Color array is Color.Empty, so this skips the space
                       ' positions.
                       If attendu(i) <> Nothing Then Assert.True(attendu(i).ToArgb() = Couleur(i).ToArgb(), "lettre " & i)
                   Next
                   Boite.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub SyllabiserEnGrasAlterneGrasEtNonGras()
        UI.Run(Sub()
                   ' The shared setting is switched off again before the asserts, so a failing
                   ' assert cannot leave it on for later tests.
                   SyllabeGras = True
                   Boite.Text = "pomme"
                   Forms.Editeur.SyllabesToolStripMenuItem.PerformClick()
                   SyllabeGras = False
                   Boite.Select(0, 1)
                   Assert.Equal(FontStyle.Bold Or FontStyle.Underline, Boite.SelectionFont.Style)
                   Assert.Equal(Boite.ForeColor.ToArgb(), Boite.SelectionColor.ToArgb())
                   ' Index 3 is the second m, which starts "me", the syllable that is not bold.
                   Boite.Select(3, 1)
                   Assert.Equal(FontStyle.Regular, Boite.SelectionFont.Style)
                   Boite.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub FrappeColorieLeSeulMotAvantLeCurseur()
        UI.Run(Sub()
                   Boite.Text = "la tablette chocolat"
                   Boite.Select(11, 0)
                   ' SyllabeCF is 1 only while the key event runs.
                   SyllabeCF = 1
                   ' The "." key as the box raises it: Editeur's KeyDown handler calls syllabeUnMot.
                   GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance) _
                       .Invoke(Boite, {New KeyEventArgs(Keys.OemPeriod)})
                   SyllabeCF = 0
                   Assert.Equal(11, Boite.SelectionStart)
                   ' A typed "x", as the box receives it (WM_CHAR).
                   GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance) _
                       .Invoke(Boite, {Message.Create(Boite.Handle, &H102, New IntPtr(AscW("x"c)), IntPtr.Zero)})
                   ' Only "tablette", the word before the cursor, is coloured: 3 and 5 in two
                   ' syllables and 10 in the silent colour. Position 0 ("la"), 11 (the typed x)
                   ' and 13 and 19 (in "chocolat") keep the default colour.
                   Assert.Equal(Syllabe1Defaut.ToArgb(), Couleur(3).ToArgb())
                   Assert.Equal(Syllabe2Defaut.ToArgb(), Couleur(5).ToArgb())
                   Assert.Equal(MuettesDefaut.ToArgb(), Couleur(10).ToArgb())
                   For Each i In {0, 11, 13, 19}
                       Assert.Equal(Boite.ForeColor.ToArgb(), Couleur(i).ToArgb())
                   Next
                   Boite.Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub UneConsonneEntreDeuxVoyellesCommenceLaSyllabe()
        UI.Run(Sub() Assert.Equal("ca|ma|ra|de é|co|le", Syllabes("camarade école")))
    End Sub

    <Fact>
    Public Sub DeuxConsonnesSeSeparent()
        UI.Run(Sub() Assert.Equal("par|tir pom|me", Syllabes("partir pomme")))
    End Sub

    <Fact>
    Public Sub PaireInseparableCommenceLaSyllabe()
        ' The pairs bl and ch, and gn, start the next syllable together.
        UI.Run(Sub() Assert.Equal("ta|ble ma|chi|ne mon|ta|gne", Syllabes("table machine montagne")))
    End Sub

    <Fact>
    Public Sub TroisConsonnesSeuleLaDerniereOuLaPaireCommence()
        ' In bst and str, only the last consonant or the inseparable pair starts the next
        ' syllable.
        UI.Run(Sub() Assert.Equal("obs|ta|cle ins|truit", Syllabes("obstacle instruit")))
    End Sub

    <Fact>
    Public Sub UneSuiteDeVoyellesUneSyllabe()
        ' Runs of vowels such as ai, oi and eau stay in one syllable.
        UI.Run(Sub() Assert.Equal("train oi|seau", Syllabes("train oiseau")))
    End Sub
End Class
