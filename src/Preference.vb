''' <summary>
''' A preferences dialog that copies shared default settings (font, syllable, silent-letter and line
''' colours, bold syllables, colouring while typing) into its controls on Load. The user edits them
''' with font and colour pickers and two bold-syllable radio buttons. OK writes the control values
''' back to the shared variables, applies the font to Editeur.RichTextBox1 and calls
''' Editeur.sauvegarderPreferences. Cancel only closes the dialog. Choosing bold syllables disables
''' the two syllable colour buttons and blanks them to Color.Empty.
''' </summary>
Public Class Preference

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        PoliceDefaut = LabelPolice.Text
        ' The label holds text written by CStr or parsed from Font.ToString, both in the current
        ' culture, so CSng reads it back; non-numeric text would throw here.
        TaillePDefaut = CSng(LabelTaille.Text)
        ' In bold mode the syllable buttons show Color.Empty, so copying them would overwrite the
        ' stored syllable colours with Empty.
        If SyllabeEnGrasO.Checked = False Then
            Syllabe1Defaut = CouleurSyllabe1.BackColor
            Syllabe2Defaut = CouleurSyllabe2.BackColor
        End If
        MuettesDefaut = CouleurMuettes.BackColor
        Ligne1Defaut = CouleurLigne1.BackColor
        Ligne2Defaut = CouleurLigne2.BackColor
        Ligne3Defaut = CouleurLigne3.BackColor
        ' Bold syllables and colouring while typing are stored here only, so Annuler keeps them.
        SyllabeGras = SyllabeEnGrasO.Checked
        If colorierSyl.Checked = True Then
            SyllabeCF = 1
        Else
            SyllabeCF = 0
        End If

        ' Only the name and size reach the editor; the style is always Regular.
        Editeur.RichTextBox1.Font = New Font(PoliceDefaut, TaillePDefaut, FontStyle.Regular)

        Editeur.sauvegarderPreferences()

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BtnPolice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPolice.Click

        Dim myFont As New FontDialog
        myFont.Font = New Font(PoliceDefaut, TaillePDefaut)
        ' The result is not checked: on cancel, Font keeps the value set above, so the labels are
        ' refilled from the stored defaults.
        myFont.ShowDialog()
        Dim Police1 As String = myFont.Font.ToString
        Dim chainePolice As String
        Dim chaineTaille As String
        Dim indexCourant As Integer = Police1.IndexOf("Name")
        Dim indexCCourant As Integer = Police1.IndexOf("Size")
        ' Font.ToString gives "[Font: Name=Arial, Size=12, Units=3, ...]". "Name" is at 7 and
        ' "Size" at 19, so this starts at 12 with length 19-7-7=5, giving "Arial" without ", ".
        chainePolice = Police1.Substring((indexCourant + 5), indexCCourant - 7 - indexCourant)
        indexCourant = indexCCourant + 5
        indexCCourant = Police1.IndexOf("Units")
        ' Continuing the example, the size starts at 19+5=24, "Units" is at 28, and the length
        ' 28-2-24=2 gives "12".
        chaineTaille = Police1.Substring(indexCourant, indexCCourant - 2 - indexCourant)
        LabelPolice.Text = chainePolice
        LabelTaille.Text = chaineTaille
    End Sub


    Private Sub CouleurSyllabe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurSyllabe1.Click
        Dim cd As New ColorDialog
        cd.Color = CouleurSyllabe1.BackColor
        ' On cancel, cd.Color stays the preset value, so the button colour is unchanged. The same
        ' holds for the other colour handlers.
        cd.ShowDialog()

        CouleurSyllabe1.BackColor = cd.Color
    End Sub

    Private Sub CouleurSyllabe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurSyllabe2.Click
        Dim cd As New ColorDialog
        cd.Color = CouleurSyllabe2.BackColor
        cd.ShowDialog()

        CouleurSyllabe2.BackColor = cd.Color
    End Sub

    Private Sub CouleurMuettes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurMuettes.Click
        Dim cd As New ColorDialog
        cd.Color = CouleurMuettes.BackColor
        cd.ShowDialog()

        CouleurMuettes.BackColor = cd.Color
    End Sub

    Private Sub Preference_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SyllabeGras = True Then
            ' Setting Checked raises SyllabeEnGrasO_CheckedChanged, which disables the colour
            ' buttons.
            SyllabeEnGrasO.Checked = True
            ' Cleared here as well, so the buttons are blank even when no CheckedChanged event
            ' fires.
            CouleurSyllabe1.BackColor = Color.Empty
            CouleurSyllabe2.BackColor = Color.Empty
        Else
            SyllabeEnGrasN.Checked = True
            CouleurSyllabe1.BackColor = Syllabe1Defaut
            CouleurSyllabe2.BackColor = Syllabe2Defaut
        End If


        CouleurMuettes.BackColor = MuettesDefaut
        LabelPolice.Text = PoliceDefaut
        LabelTaille.Text = CStr(TaillePDefaut)
        CouleurLigne1.BackColor = Ligne1Defaut
        CouleurLigne2.BackColor = Ligne2Defaut
        CouleurLigne3.BackColor = Ligne3Defaut
        ' Only the value 1 turns colouring on; any other value leaves the box unchecked.
        If VariablesGlobales.SyllabeCF = 1 Then
            colorierSyl.Checked = True
        Else
            colorierSyl.Checked = False
        End If

    End Sub

    Private Sub CouleurLigne1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurLigne1.Click
        Dim cd As New ColorDialog
        cd.Color = CouleurLigne1.BackColor
        cd.ShowDialog()

        CouleurLigne1.BackColor = cd.Color
    End Sub

    Private Sub CouleurLigne2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurLigne2.Click
        Dim cd As New ColorDialog
        cd.Color = CouleurLigne2.BackColor
        cd.ShowDialog()

        CouleurLigne2.BackColor = cd.Color
    End Sub

    Private Sub CouleurLigne3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurLigne3.Click
        Dim cd As New ColorDialog
        cd.Color = CouleurLigne3.BackColor
        cd.ShowDialog()

        CouleurLigne3.BackColor = cd.Color
    End Sub

    Private Sub ParametreDefaut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParametreDefaut.Click
        ' The controls are refilled from the shared variables after this call, so they show
        ' whatever it left there.
        Editeur.parametreParDefaut()
        CouleurSyllabe1.BackColor = Syllabe1Defaut
        CouleurSyllabe2.BackColor = Syllabe2Defaut
        CouleurMuettes.BackColor = MuettesDefaut
        LabelPolice.Text = PoliceDefaut
        LabelTaille.Text = CStr(TaillePDefaut)
        CouleurLigne1.BackColor = Ligne1Defaut
        CouleurLigne2.BackColor = Ligne2Defaut
        CouleurLigne3.BackColor = Ligne3Defaut
        ' OK then stores these two as well: no colouring while typing, syllables not in bold.
        colorierSyl.Checked = False
        SyllabeEnGrasN.Checked = True

    End Sub

    Private Sub SyllabeEnGrasO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyllabeEnGrasO.CheckedChanged
        CouleurSyllabe1.Enabled = False
        ' OK_Button_Click relies on these Empty colours to know not to store the syllable colours.
        CouleurSyllabe1.BackColor = Color.Empty
        CouleurSyllabe2.Enabled = False
        CouleurSyllabe2.BackColor = Color.Empty
    End Sub


    Private Sub SyllabeEnGrasN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyllabeEnGrasN.CheckedChanged
        CouleurSyllabe1.Enabled = True
        ' This restores the stored colours, not the ones picked before switching to bold, so an
        ' unsaved pick is lost.
        CouleurSyllabe1.BackColor = Syllabe1Defaut
        CouleurSyllabe2.Enabled = True
        CouleurSyllabe2.BackColor = Syllabe2Defaut
    End Sub

End Class
