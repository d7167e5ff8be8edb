''' <summary>
''' Dialog for choosing which options are active and which colour goes with each swatch button,
''' turning each checkbox's label red while it is checked. Every swatch opens a ColorDialog seeded
''' with the button's current BackColor and writes the result back, so the button itself holds the
''' chosen colour. Only the Muette swatch also pushes its colour outward, into the shared
''' MuettesDefaut value and the Palette form's Muette control, and phoneme2_Load reads MuettesDefaut
''' back on each load. Saving and loading colours and selections are handed to phoneme. The reset
''' button restyles the whole text of Editeur.RichTextBox1 with the default font, black text and a
''' white background.
''' </summary>
Public Class Phoneme2


    ''' <summary>
    ''' Setting DialogResult before Close lets a caller that opened this form with ShowDialog read
    ''' OK as the outcome.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reports Cancel instead of OK so the caller can tell the two exits apart; colours picked
    ''' through the swatch buttons take effect at once and are not reverted by this handler.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    ''' <summary>
    ''' Unlike the other swatch handlers, this one reaches beyond the form: the button, the shared
    ''' MuettesDefaut value and Palette.Muette are set in that order, so all three end up holding
    ''' the same colour.
    ''' </summary>
    Private Sub CouleurMuette_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CouleurMuette.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurMuette.BackColor

        ' The dialog's return value is not checked, but ColorDialog only replaces Color when the
        ' user confirms, so after a cancel the seeded colour is simply written back unchanged.
        Cpa.ShowDialog()
        CouleurMuette.BackColor = Cpa.Color
        ' MuettesDefaut is the value phoneme2_Load reads, so the choice is still shown after this
        ' form is closed and reopened.
        MuettesDefaut = CouleurMuette.BackColor
        ' Palette.Muette takes the value from MuettesDefaut, keeping the other form's control in
        ' step with this swatch.
        Palette.Muette.BackColor = MuettesDefaut
    End Sub

    ''' <summary>
    ''' Runs on every load, so the swatch shows whatever MuettesDefaut last held rather than the
    ''' colour set in the designer.
    ''' </summary>
    Private Sub phoneme2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CouleurMuette.BackColor = MuettesDefaut
    End Sub

    Private Sub col_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If col.Checked = True Then
            col.ForeColor = Color.Red
        Else
            col.ForeColor = Color.Black
        End If
    End Sub

    Private Sub gras_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If gras.Checked = True Then
            gras.ForeColor = Color.Red
        Else
            gras.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Each wired checkbox handler follows the same rule: red text marks an option as checked and
    ''' black as unchecked. The colour is recomputed from Checked on every change, so setting
    ''' Checked from code, as BtnDeselectionner_Click does, updates the label too.
    ''' </summary>
    Private Sub CheckBoxMuette_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxMuette.CheckedChanged
        If CheckBoxMuette.Checked = True Then
            CheckBoxMuette.ForeColor = Color.Red
        Else
            CheckBoxMuette.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxBR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBR.CheckedChanged
        If CheckBoxBR.Checked = True Then
            CheckBoxBR.ForeColor = Color.Red
        Else
            CheckBoxBR.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxCR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCR.CheckedChanged
        If CheckBoxCR.Checked = True Then
            CheckBoxCR.ForeColor = Color.Red
        Else
            CheckBoxCR.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxDR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDR.CheckedChanged
        If CheckBoxDR.Checked = True Then
            CheckBoxDR.ForeColor = Color.Red
        Else
            CheckBoxDR.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxFR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFR.CheckedChanged
        If CheckBoxFR.Checked = True Then
            CheckBoxFR.ForeColor = Color.Red
        Else
            CheckBoxFR.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxGR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGR.CheckedChanged
        If CheckBoxGR.Checked = True Then
            CheckBoxGR.ForeColor = Color.Red
        Else
            CheckBoxGR.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxPR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPR.CheckedChanged
        If CheckBoxPR.Checked = True Then
            CheckBoxPR.ForeColor = Color.Red
        Else
            CheckBoxPR.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxTR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTR.CheckedChanged
        If CheckBoxTR.Checked = True Then
            CheckBoxTR.ForeColor = Color.Red
        Else
            CheckBoxTR.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxVR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxVR.CheckedChanged
        If CheckBoxVR.Checked = True Then
            CheckBoxVR.ForeColor = Color.Red
        Else
            CheckBoxVR.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxBL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBL.CheckedChanged
        If CheckBoxBL.Checked = True Then
            CheckBoxBL.ForeColor = Color.Red
        Else
            CheckBoxBL.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxCL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCL.CheckedChanged
        If CheckBoxCL.Checked = True Then
            CheckBoxCL.ForeColor = Color.Red
        Else
            CheckBoxCL.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxFL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFL.CheckedChanged
        If CheckBoxFL.Checked = True Then
            CheckBoxFL.ForeColor = Color.Red
        Else
            CheckBoxFL.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxGL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGL.CheckedChanged
        If CheckBoxGL.Checked = True Then
            CheckBoxGL.ForeColor = Color.Red
        Else
            CheckBoxGL.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxPL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPL.CheckedChanged
        If CheckBoxPL.Checked = True Then
            CheckBoxPL.ForeColor = Color.Red
        Else
            CheckBoxPL.ForeColor = Color.Black
        End If
    End Sub

    Private Sub CheckBoxTL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTL.CheckedChanged
        If CheckBoxTL.Checked = True Then
            CheckBoxTL.ForeColor = Color.Red
        Else
            CheckBoxTL.ForeColor = Color.Black
        End If
    End Sub


    Private Sub souligne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If souligne.Checked = True Then
            souligne.ForeColor = Color.Red
        Else
            souligne.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Clears the options by setting Checked to False; each assignment that actually changes a box
    ''' raises its CheckedChanged handler, which turns its label black again.
    ''' </summary>
    Private Sub BtnDeselectionner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDeselectionner.Click

        CheckBoxBL.Checked = False
        CheckBoxBR.Checked = False

        CheckBoxCL.Checked = False
        CheckBoxCR.Checked = False

        CheckBoxDR.Checked = False

        CheckBoxFL.Checked = False
        CheckBoxFR.Checked = False

        CheckBoxGL.Checked = False
        CheckBoxGR.Checked = False

        CheckBoxMuette.Checked = False

        CheckBoxPL.Checked = False
        CheckBoxPR.Checked = False

        CheckBoxTL.Checked = False
        CheckBoxTR.Checked = False

        CheckBoxVR.Checked = False

        ' The style boxes gras, col and souligne are reset here as well, through their _1
        ' handlers, which are the ones bound with Handles.
        gras.Checked = False
        col.Checked = False
        souligne.Checked = False

        CheckBoxMuette.Checked = False

    End Sub

    ''' <summary>
    ''' The save itself happens in phoneme.enregistrerCouleur; this form only triggers it.
    ''' </summary>
    Private Sub EnregistrerConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerConfig.Click

        phoneme.enregistrerCouleur("")

    End Sub

    ''' <summary>
    ''' Loading is done by phoneme.afficherCouleur; nothing on this form is read or changed here
    ''' directly.
    ''' </summary>
    Private Sub ChargerCouleur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChargerCouleur.Click

        phoneme.afficherCouleur("")
    End Sub


    ''' <summary>
    ''' As with every R and L swatch, the chosen colour is stored only in this button's BackColor;
    ''' no shared variable or other form is touched, unlike CouleurMuette_Click.
    ''' </summary>
    Private Sub CouleurBR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurBR.Click

        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurBR.BackColor

        ' Cancelling leaves Color at the value seeded above, so the assignment below then rewrites
        ' the same colour.
        Cpa.ShowDialog()
        CouleurBR.BackColor = Cpa.Color

    End Sub


    Private Sub CouleurCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurCR.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurCR.BackColor

        Cpa.ShowDialog()
        CouleurCR.BackColor = Cpa.Color

    End Sub

    Private Sub CouleurDR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurDR.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurDR.BackColor

        Cpa.ShowDialog()

        CouleurDR.BackColor = Cpa.Color

    End Sub

    Private Sub CouleurFR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurFR.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurFR.BackColor

        Cpa.ShowDialog()
        CouleurFR.BackColor = Cpa.Color

    End Sub

    Private Sub CouleurGR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurGR.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurGR.BackColor

        Cpa.ShowDialog()
        CouleurGR.BackColor = Cpa.Color

    End Sub

    Private Sub CouleurPR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurPR.Click

        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurPR.BackColor

        Cpa.ShowDialog()
        CouleurPR.BackColor = Cpa.Color
    End Sub


    Private Sub CouleurTR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurTR.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurTR.BackColor
        Cpa.ShowDialog()
        CouleurTR.BackColor = Cpa.Color
    End Sub

    ''' <summary>
    ''' Same seed, show and write-back sequence as the other swatches.
    ''' </summary>
    Private Sub CouleurVR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurVR.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurVR.BackColor
        Cpa.ShowDialog()
        CouleurVR.BackColor = Cpa.Color

    End Sub


    ''' <summary>
    ''' The L swatches behave exactly like the R ones, each keeping its colour in its own BackColor.
    ''' </summary>
    Private Sub CouleurBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurBL.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurBL.BackColor
        Cpa.ShowDialog()
        CouleurBL.BackColor = Cpa.Color
    End Sub

    Private Sub CouleurCL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurCL.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurCL.BackColor
        Cpa.ShowDialog()
        CouleurCL.BackColor = Cpa.Color
    End Sub

    Private Sub CouleurFL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurFL.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurFL.BackColor
        Cpa.ShowDialog()
        CouleurFL.BackColor = Cpa.Color
    End Sub

    Private Sub CouleurGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurGL.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurGL.BackColor
        Cpa.ShowDialog()
        CouleurGL.BackColor = Cpa.Color
    End Sub

    Private Sub CouleurPL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurPL.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurPL.BackColor
        Cpa.ShowDialog()
        CouleurPL.BackColor = Cpa.Color
    End Sub

    Private Sub CouleurTL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurTL.Click
        Dim Cpa As New ColorDialog
        Cpa.Color = CouleurTL.BackColor
        Cpa.ShowDialog()
        CouleurTL.BackColor = Cpa.Color
    End Sub

    ''' <summary>
    ''' Resets the formatting of the entire editor text, not just the user's selection: SelectAll
    ''' widens the selection so that the following Selection* assignments apply to every character.
    ''' </summary>
    Private Sub BtnRAZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRAZ.Click
        ' SuspendreEchoCar is raised before the restyling and lowered after it, so the flag is set
        ' only while the selection and formatting changes run.
        SuspendreEchoCar = True
        With Editeur.RichTextBox1
            .SelectAll()
            ' PoliceDefaut and TaillePDefaut supply the font family and size; the style is forced
            ' to Regular, which drops any bold or underline.
            .SelectionFont = New Font(PoliceDefaut, TaillePDefaut, FontStyle.Regular)
            .SelectionColor = Color.Black
            .SelectionBackColor = Color.White
            ' After SelectAll the selection starts at 0, so cutting its length to 0 leaves the
            ' caret at the very start of the text with nothing selected.
            .SelectionLength = 0
            ' Forces an immediate repaint so the reset is visible before the handler returns.
            .Refresh()
        End With
        SuspendreEchoCar = False
    End Sub

    ''' <summary>
    ''' The selection of options is saved by phoneme.EnregisterSelectionSon; this handler only
    ''' triggers it.
    ''' </summary>
    Private Sub EnregistrerSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerSelection.Click
        phoneme.EnregisterSelectionSon()
    End Sub

    ''' <summary>
    ''' The selection is restored by phoneme.ChargerSelectionSon; checkboxes it changes redraw their
    ''' label colour through their own CheckedChanged handlers.
    ''' </summary>
    Private Sub ChargerSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChargerSelection.Click
        phoneme.ChargerSelectionSon()
    End Sub

    ''' <summary>
    ''' Bound to col through Handles; applies the same red-when-checked rule as the other option
    ''' boxes.
    ''' </summary>
    Private Sub col_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles col.CheckedChanged
        If col.Checked = True Then
            col.ForeColor = Color.Red
        Else
            col.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Surligne follows the same rule, red while checked and black otherwise.
    ''' </summary>
    Private Sub Surligne_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Surligne.CheckedChanged
        If Surligne.Checked = True Then
            Surligne.ForeColor = Color.Red
        Else
            Surligne.ForeColor = Color.Black
        End If
    End Sub

    Private Sub gras_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gras.CheckedChanged
        If gras.Checked = True Then
            gras.ForeColor = Color.Red
        Else
            gras.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Bound to souligne through Handles, so this is the handler that recolours it when
    ''' BtnDeselectionner_Click clears it.
    ''' </summary>
    Private Sub souligne_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles souligne.CheckedChanged
        If souligne.Checked = True Then
            souligne.ForeColor = Color.Red
        Else
            souligne.ForeColor = Color.Black
        End If
    End Sub
End Class
