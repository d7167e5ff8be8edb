''' <summary>
''' Builds a floating sound palette and uses it to colour text in Editeur.RichTextBox1. When the
''' form loads, its ten numbered buttons are filled from the sounds ticked on the phoneme and
''' Phoneme2 forms, and each button takes the sound's label and the colour chosen for it there.
''' Clicking a button later applies that button's BackColor to the editor's current selection.
''' ToolStripComboBox1 decides whether the colour goes to the text or behind it, and the load step
''' presets the combo box from a col checkbox. Muette and Noir give fixed colours, and
''' ToolStripButton5 switches the strip between a vertical and a horizontal layout.
''' </summary>
Public Class PaletteSon


    ''' <summary>
    ''' Walks the checkboxes in a fixed order, all of phoneme first and then Phoneme2, and fills
    ''' slots 1 to 10 in that order. Once all ten slots are used, any further ticked sounds are
    ''' dropped. For example, if twelve sounds are ticked, only the first ten in this order get a
    ''' button.
    ''' </summary>
    Private Sub PaletteSon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'La palette de sons est initialisée en fonction de l'utilisateur
        Dim i, nbsons, nbsons2 As Integer
        ' Maps a 1-based slot number to a toolbar button, following the order of ToolStrip1.Items.
        Dim Li As New Dictionary(Of Integer, System.Windows.Forms.ToolStripButton)
        Dim Son As System.Windows.Forms.ToolStripButton
        nbsons = 0 : nbsons2 = 0
        'initialisation de la palette
        Try
            ' Keys start at 1 so that they match the slot numbers i used below.
            i = 1
            ' Because Son is typed as ToolStripButton, each item is cast as the loop runs. A
            ' non-button item throws InvalidCastException, which leaves the loop and keeps only
            ' the buttons found before it. The Li(i) lookups below need keys 1 to 10, so the first
            ' ten items of ToolStrip1 must be the sound buttons.
            For Each Son In ToolStrip1.Items
                Li.Add(i, Son)
                i = i + 1
            Next
        Catch ex As InvalidCastException
            ' Gestion de l'exception de cast invalide
        Catch ex As NullReferenceException
            ' Gestion de l'exception de référence nulle
            MsgBox("erreur à la création de la palette")
            ' Leaving here skips both the slot filling and the combo box setup, so the palette
            ' keeps its designer state.
            Exit Sub
        End Try
        'â, é, î, ï, ô, ù, û', à, ã, õ, ë, ê, î, oe, ae, ç
        i = 1
        ' This first test needs no slot guard because i is still 1 at this point.
        If phoneme.CheckBoxA.Checked Then
            Li(i).Text = "[a] a"
            Li(i).BackColor = phoneme.CouleurA.BackColor

            i += 1
            nbsons += 1
        End If
        ' The i < 11 guard stops filling once slot 10 is used. Every later test repeats it, so
        ' ticking more than ten sounds never reaches a key that Li lacks. For example, with A, B
        ' and D ticked, slots 1, 2 and 3 get "[a] a", "[b] b" and "[d] d, dd", i ends at 4 and
        ' nbsons is 3.
        If phoneme.CheckBoxAi.Checked And i < 11 Then
            Li(i).Text = "[ɛ] è, ê, ai, ei"
            Li(i).BackColor = phoneme.CouleurAI.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxAn.Checked And i < 11 Then
            Li(i).Text = "[ã] an/m, en/m"
            Li(i).BackColor = phoneme.CouleurAN.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxB.Checked And i < 11 Then
            Li(i).Text = "[b] b"
            Li(i).BackColor = phoneme.CouleurB.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxCh.Checked And i < 11 Then
            Li(i).Text = "[ʃ] ch, sh"
            Li(i).BackColor = phoneme.CouleurCH.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxD.Checked And i < 11 Then
            Li(i).Text = "[d] d, dd"
            Li(i).BackColor = phoneme.CouleurD.BackColor

            i += 1
            nbsons += 1
        End If
        ' The label shows two sounds, but a single checkbox and a single colour cover both.
        If phoneme.CheckBoxEu.Checked And i < 11 Then
            Li(i).Text = "[œ] [ø] eu, oeu"
            Li(i).BackColor = phoneme.CouleurE.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxEz.Checked And i < 11 Then
            Li(i).Text = "[e] é, et, ez ,er, ai"
            Li(i).BackColor = phoneme.CouleurET.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxF.Checked And i < 11 Then
            Li(i).Text = "[f] f,ff,ph"
            Li(i).BackColor = phoneme.CouleurF.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxG.Checked And i < 11 Then
            Li(i).Text = "[g] c, g, gu"
            Li(i).BackColor = phoneme.CouleurG.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxGn.Checked And i < 11 Then
            Li(i).Text = "[ɲ] gn"
            Li(i).BackColor = phoneme.CouleurGN.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxI.Checked And i < 11 Then
            Li(i).Text = "[i] i"
            Li(i).BackColor = phoneme.CouleurI.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxIen.Checked And i < 11 Then
            ' A few entries, such as this one, ion and oin, show only the spelling with no
            ' bracketed sound before it.
            Li(i).Text = "ien"
            Li(i).BackColor = phoneme.CouleurIEN.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxIl.Checked And i < 11 Then
            Li(i).Text = "[j] (a/e/eu) il"
            Li(i).BackColor = phoneme.CouleurAIL.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxIn.Checked And i < 11 Then
            Li(i).Text = "[ɛ̃] in/m, yn/m, ein, ain/m"
            Li(i).BackColor = phoneme.CouleurIN.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxIng.Checked And i < 11 Then
            Li(i).Text = "[ŋ] ing"
            Li(i).BackColor = phoneme.CouleurING.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxIon.Checked And i < 11 Then
            Li(i).Text = "ion"
            Li(i).BackColor = phoneme.CouleurION.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxJ.Checked And i < 11 Then
            Li(i).Text = "[ʒ] j, g, ge"
            Li(i).BackColor = phoneme.CouleurJ.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxK.Checked And i < 11 Then
            Li(i).Text = "[k] c, k, q"
            Li(i).BackColor = phoneme.CouleurK.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxL.Checked And i < 11 Then
            Li(i).Text = "[l] l, ll"
            Li(i).BackColor = phoneme.CouleurL.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxM.Checked And i < 11 Then
            Li(i).Text = "[m] m,mm"
            Li(i).BackColor = phoneme.CouleurM.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxN.Checked And i < 11 Then
            Li(i).Text = "[n] n, nn"
            Li(i).BackColor = phoneme.CouleurN.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxO.Checked And i < 11 Then
            ' Like the eu entry, this single slot covers two sounds, [o] and [ɔ].
            Li(i).Text = "[o] [ɔ] o, au, eau"
            Li(i).BackColor = phoneme.CouleurO.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxOi.Checked And i < 11 Then
            Li(i).Text = "[wa] oi"
            Li(i).BackColor = phoneme.CouleurOI.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxOin.Checked And i < 11 Then
            Li(i).Text = "oin, ouin"
            Li(i).BackColor = phoneme.CouleurOIN.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxOn.Checked And i < 11 Then
            Li(i).Text = "[ɔ̃] on/m"
            Li(i).BackColor = phoneme.CouleurON.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxOu.Checked And i < 11 Then
            Li(i).Text = "[u] ou, ow, oo"
            Li(i).BackColor = phoneme.CouleurOU.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxP.Checked And i < 11 Then
            Li(i).Text = "[p] p, pp"
            Li(i).BackColor = phoneme.CouleurP.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxR.Checked And i < 11 Then
            Li(i).Text = "[r] r, rr"
            Li(i).BackColor = phoneme.CouleurR.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxS.Checked And i < 11 Then
            Li(i).Text = "[s] c, ç, s, ss"
            Li(i).BackColor = phoneme.CouleurS.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxT.Checked And i < 11 Then
            Li(i).Text = "[t] t, th, tt"
            Li(i).BackColor = phoneme.CouleurT.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxU.Checked And i < 11 Then
            Li(i).Text = "[y] u"
            Li(i).BackColor = phoneme.CouleurU.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxUn.Checked And i < 11 Then
            Li(i).Text = "[œ̃] un, um"
            Li(i).BackColor = phoneme.CouleurUN.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxV.Checked And i < 11 Then
            Li(i).Text = "[v] v, w"
            Li(i).BackColor = phoneme.CouleurV.BackColor

            i += 1
            nbsons += 1
        End If
        If phoneme.CheckBoxZ.Checked And i < 11 Then
            Li(i).Text = "[z] s, z"
            Li(i).BackColor = phoneme.CouleurZ.BackColor

            i += 1
            nbsons += 1
        End If
        ' Consonant clusters from Phoneme2 only take the slots left after every phoneme sound has
        ' been placed. They are counted in nbsons2, so they affect the mode choice only when no
        ' phoneme sound was ticked.
        If Phoneme2.CheckBoxBR.Checked And i < 11 Then
            Li(i).Text = "br"
            Li(i).BackColor = Phoneme2.CouleurBR.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxCR.Checked And i < 11 Then
            Li(i).Text = "cr"
            Li(i).BackColor = Phoneme2.CouleurCR.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxDR.Checked And i < 11 Then
            Li(i).Text = "dr"
            Li(i).BackColor = Phoneme2.CouleurDR.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxFR.Checked And i < 11 Then
            Li(i).Text = "fr"
            Li(i).BackColor = Phoneme2.CouleurFR.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxGR.Checked And i < 11 Then
            Li(i).Text = "gr"
            Li(i).BackColor = Phoneme2.CouleurGR.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxPR.Checked And i < 11 Then
            Li(i).Text = "pr"
            Li(i).BackColor = Phoneme2.CouleurPR.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxTR.Checked And i < 11 Then
            Li(i).Text = "tr"
            Li(i).BackColor = Phoneme2.CouleurTR.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxVR.Checked And i < 11 Then
            Li(i).Text = "vr"
            Li(i).BackColor = Phoneme2.CouleurVR.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxBL.Checked And i < 11 Then
            Li(i).Text = "bl"
            Li(i).BackColor = Phoneme2.CouleurBL.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxCL.Checked And i < 11 Then
            Li(i).Text = "cl"
            Li(i).BackColor = Phoneme2.CouleurCL.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxFL.Checked And i < 11 Then
            Li(i).Text = "fl"
            Li(i).BackColor = Phoneme2.CouleurFL.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxGL.Checked And i < 11 Then
            Li(i).Text = "gl"
            Li(i).BackColor = Phoneme2.CouleurGL.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxPL.Checked And i < 11 Then
            Li(i).Text = "pl"
            Li(i).BackColor = Phoneme2.CouleurPL.BackColor
            i += 1
            nbsons2 += 1
        End If
        If Phoneme2.CheckBoxTL.Checked And i < 11 Then
            Li(i).Text = "tl"
            Li(i).BackColor = Phoneme2.CouleurTL.BackColor
            i += 1
            nbsons2 += 1
        End If

        ' Muette is reset to MuettesDefaut on every load, whatever the selections are.
        Muette.BackColor = MuettesDefaut
        ' Index 0 is the text colour mode. It stays selected when neither form has a ticked sound.
        ToolStripComboBox1.ComboBox.SelectedIndex = 0

        ' The col checkbox of phoneme decides the mode whenever at least one phoneme sound was
        ' placed. Phoneme2.col is read only when there were none. For example, with nbsons = 0,
        ' nbsons2 = 2 and Phoneme2.col unchecked, the result is index 1, the background mode.
        If nbsons > 0 Then
            If phoneme.col.Checked Then
                ToolStripComboBox1.ComboBox.SelectedIndex = 0
            Else
                ToolStripComboBox1.ComboBox.SelectedIndex = 1
            End If
        Else
            If nbsons2 > 0 Then
                If Phoneme2.col.Checked Then
                    ToolStripComboBox1.ComboBox.SelectedIndex = 0
                Else
                    ToolStripComboBox1.ComboBox.SelectedIndex = 1
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Reads the current orientation from the strip's width. The 90 threshold sits just above the
    ''' 88-pixel width used for the vertical layout, so a wide strip is switched to a tall narrow
    ''' form and a narrow strip is switched to a wide short form.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        If ToolStrip1.Width > 90 Then
            Me.Width = 88
            Me.Height = 395
            ToolStrip1.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
        Else
            Me.Width = 450
            Me.Height = 88
            ToolStrip1.LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow
        End If
    End Sub


    ''' <summary>
    ''' In mode 0 the button's colour becomes the foreground of the selected text. Any other index
    ''' makes it the highlight behind the selection. Setting SelectionLength to 0 then collapses the
    ''' selection at its start, and Focus hands the keyboard back to the editor after the click on
    ''' the palette.
    ''' </summary>
    Private Sub Son1_Click(sender As Object, e As EventArgs) Handles Son1.Click
        If ToolStripComboBox1.ComboBox.SelectedIndex = 0 Then
            Editeur.RichTextBox1.SelectionColor = Son1.BackColor
        Else
            Editeur.RichTextBox1.SelectionBackColor = Son1.BackColor
        End If
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Same steps as Son1, using the colour given to slot 2 at load.
    ''' </summary>
    Private Sub Son2_Click(sender As Object, e As EventArgs) Handles Son2.Click
        If ToolStripComboBox1.ComboBox.SelectedIndex = 0 Then
            Editeur.RichTextBox1.SelectionColor = Son2.BackColor
        Else
            Editeur.RichTextBox1.SelectionBackColor = Son2.BackColor
        End If
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Same steps as Son1, using the colour given to slot 3 at load.
    ''' </summary>
    Private Sub Son3_Click(sender As Object, e As EventArgs) Handles Son3.Click
        If ToolStripComboBox1.ComboBox.SelectedIndex = 0 Then
            Editeur.RichTextBox1.SelectionColor = Son3.BackColor
        Else
            Editeur.RichTextBox1.SelectionBackColor = Son3.BackColor
        End If
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Same steps as Son1, using the colour given to slot 4 at load.
    ''' </summary>
    Private Sub Son4_Click(sender As Object, e As EventArgs) Handles Son4.Click
        If ToolStripComboBox1.ComboBox.SelectedIndex = 0 Then
            Editeur.RichTextBox1.SelectionColor = Son4.BackColor
        Else
            Editeur.RichTextBox1.SelectionBackColor = Son4.BackColor
        End If
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Same steps as Son1, using the colour given to slot 5 at load.
    ''' </summary>
    Private Sub Son5_Click(sender As Object, e As EventArgs) Handles Son5.Click
        If ToolStripComboBox1.ComboBox.SelectedIndex = 0 Then
            Editeur.RichTextBox1.SelectionColor = Son5.BackColor
        Else
            Editeur.RichTextBox1.SelectionBackColor = Son5.BackColor
        End If
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Same steps as Son1, using the colour given to slot 6 at load.
    ''' </summary>
    Private Sub Son6_Click(sender As Object, e As EventArgs) Handles Son6.Click
        If ToolStripComboBox1.ComboBox.SelectedIndex = 0 Then
            Editeur.RichTextBox1.SelectionColor = Son6.BackColor
        Else
            Editeur.RichTextBox1.SelectionBackColor = Son6.BackColor
        End If
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Same steps as Son1, using the colour given to slot 7 at load.
    ''' </summary>
    Private Sub Son7_Click(sender As Object, e As EventArgs) Handles Son7.Click
        If ToolStripComboBox1.ComboBox.SelectedIndex = 0 Then
            Editeur.RichTextBox1.SelectionColor = Son7.BackColor
        Else
            Editeur.RichTextBox1.SelectionBackColor = Son7.BackColor
        End If
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Same steps as Son1, using the colour given to slot 8 at load.
    ''' </summary>
    Private Sub Son8_Click(sender As Object, e As EventArgs) Handles Son8.Click
        If ToolStripComboBox1.ComboBox.SelectedIndex = 0 Then
            Editeur.RichTextBox1.SelectionColor = Son8.BackColor
        Else
            Editeur.RichTextBox1.SelectionBackColor = Son8.BackColor
        End If
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Same steps as Son1, using the colour given to slot 9 at load.
    ''' </summary>
    Private Sub Son9_Click(sender As Object, e As EventArgs) Handles Son9.Click
        If ToolStripComboBox1.ComboBox.SelectedIndex = 0 Then
            Editeur.RichTextBox1.SelectionColor = Son9.BackColor
        Else
            Editeur.RichTextBox1.SelectionBackColor = Son9.BackColor
        End If
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Slot 10 is the last slot the load step fills. If fewer than ten sounds were ticked, this
    ''' button keeps whatever text and colour it already had.
    ''' </summary>
    Private Sub Son10_Click(sender As Object, e As EventArgs) Handles Son10.Click
        If ToolStripComboBox1.ComboBox.SelectedIndex = 0 Then
            Editeur.RichTextBox1.SelectionColor = Son10.BackColor
        Else
            Editeur.RichTextBox1.SelectionBackColor = Son10.BackColor
        End If
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Unlike the numbered buttons, Muette ignores the combo box mode and always sets the text
    ''' colour.
    ''' </summary>
    Private Sub Muette_Click(sender As Object, e As EventArgs) Handles Muette.Click
        Editeur.RichTextBox1.SelectionColor = Muette.BackColor
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' This handler and Palette_MouseEnter are both attached to the form's own MouseEnter event, so
    ''' each time the pointer enters, Me.Focus is called twice.
    ''' </summary>
    Private Sub PaletteSon_MouseEnter(sender As Object, e As EventArgs) Handles MyBase.MouseEnter
        Me.Focus()
    End Sub

    ''' <summary>
    ''' In text mode this applies Noir's colour to the text. In background mode it sets the
    ''' highlight to white rather than to Noir's colour, which clears any highlight painted earlier
    ''' on a white page.
    ''' </summary>
    Private Sub Noir_Click(sender As Object, e As EventArgs) Handles Noir.Click
        If ToolStripComboBox1.ComboBox.SelectedIndex = 0 Then
            Editeur.RichTextBox1.SelectionColor = Noir.BackColor
        Else
            Editeur.RichTextBox1.SelectionBackColor = Color.White
        End If
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Handles the same event as PaletteSon_MouseEnter and does the same thing.
    ''' </summary>
    Private Sub Palette_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
        Me.Focus()
    End Sub
End Class
