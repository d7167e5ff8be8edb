' Reads the text of Editeur.RichTextBox1 aloud, exports it to a wave file, and speaks single words
' for the echo feature. A full reading speaks either the selection or the whole text
' asynchronously. The progress handler then selects each spoken word by adding the event's offset
' to debutSelection. The completion handler clears the highlight and parks the caret after
' positionfin. The shared flags LectureOn and EchoOn tell these handlers whether a full reading or
' a word echo produced the event, so echoes never move the selection. DemarrerEcho applies rate,
' volume and voice before the echo methods are used.
Imports System.Speech.Synthesis
Imports System.Windows.Forms
Imports System.IO

Public Class Son

    Public WithEvents speaker As New SpeechSynthesizer()

    ''' <summary>
    ''' Text offset where the spoken string begins; progress positions are relative to that string,
    ''' so they are added to this.
    ''' </summary>
    Private debutSelection As Long
    ''' <summary>
    ''' End offset of the read range; it is set when a reading starts.
    ''' </summary>
    Private finSelection As Long
    ''' <summary>
    ''' Offset just past the last word reported by the progress handler; the completion handler
    ''' moves the caret from here.
    ''' </summary>
    Private positionfin As Long

    ''' <summary>
    ''' Returns OK to whoever opened this form with ShowDialog.
    ''' </summary>
    Private Sub ToolStripButtonFermer_Click(sender As System.Object, e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ToolStripButtonExporter_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonExporter.Click
        Dim SaveFile1 As New SaveFileDialog
        SaveFile1.DefaultExt = "*.wav"
        SaveFile1.Filter = "Wave Files|*.wav"
        ' Rate 0 and volume 100 are the synthesizer defaults; a later reading sets them from
        ' vitesseLecture and volumeLecture again.
        speaker.Rate = 0
        speaker.Volume = 100

        If (SaveFile1.ShowDialog = DialogResult.OK And SaveFile1.FileName.Length > 0) Then
            Try
                speaker.SetOutputToWaveFile(SaveFile1.FileName)
                ' Speak is synchronous, so the file is complete before output is switched back and
                ' the success message appears.
                speaker.Speak(Editeur.RichTextBox1.Text)
                speaker.SetOutputToDefaultAudioDevice()
                MessageBox.Show("Fichier créé avec succès.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                ' Later readings go to the speakers again, not to this file.
                speaker.SetOutputToDefaultAudioDevice()
                MessageBox.Show("Une erreur est survenue lors de la création du fichier." & vbCrLf & ex.Message, "File error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub ToolStripButtonConfigurer_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonConfigurer.Click
        ConfigurerVoix.ShowDialog()
    End Sub

    Private Sub ToolStripButtonDemarer_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonDemarer.Click

        ' Settings are applied on every start, so changes made in ConfigurerVoix take effect on
        ' the next reading.
        speaker.Rate = vitesseLecture
        speaker.Volume = volumeLecture

        Try
            speaker.SelectVoice(Voix)
        Catch ex As Exception
            MsgBox("La voix " & Voix & " n'est pas installée", MsgBoxStyle.Critical, "Voix de synthèse manquante")
            Exit Sub
        End Try

        Try
            speaker.SetOutputToDefaultAudioDevice()
            ' The selection must stay visible while the form, not the editor, has focus, or the
            ' word highlight would not show.
            Editeur.RichTextBox1.HideSelection = False
            LectureOn = True
            If Editeur.RichTextBox1.SelectedText.Length <> 0 Then
                debutSelection = Editeur.RichTextBox1.SelectionStart
                finSelection = debutSelection + Editeur.RichTextBox1.SelectionLength
                speaker.SpeakAsync(Editeur.RichTextBox1.SelectedText)
            Else
                debutSelection = 0
                ' With nothing selected, the whole text is selected, so debutSelection 0 and the
                ' progress offsets line up with the full text.
                Editeur.RichTextBox1.SelectAll()
                finSelection = debutSelection + Editeur.RichTextBox1.SelectionLength
                speaker.SpeakAsync(Editeur.RichTextBox1.SelectedText)
            End If

        Catch ex As Exception
            arreter_lecture()
            Return
        End Try

    End Sub

    Private Sub arreter_lecture()
        ' Cancels queued and current speech; SpeakCompleted is raised with LectureOn still True
        ' until the last line here.
        speaker.SpeakAsyncCancelAll()
        Editeur.RichTextBox1.HideSelection = True
        Editeur.RichTextBox1.SelectAll()
        Editeur.RichTextBox1.SelectionBackColor = Color.White
        Editeur.RichTextBox1.Select(0, 0)
        LectureOn = False
        ' A reading paused with the Pause button would otherwise leave the synthesizer paused for
        ' the next one.
        speaker.Resume()
    End Sub

    Private Sub ToolStripButtonArreter_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonArreter.Click
        arreter_lecture()
    End Sub

    Private Sub Son_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim InstalledVoiceCount As Integer

        Try
            InstalledVoiceCount = 0
            ' GetInstalledVoices returns a collection that is only counted here.
            For Each voice In speaker.GetInstalledVoices
                InstalledVoiceCount += 1
            Next
            ' With no voice, the editor's sound buttons are hidden and this form closes during its
            ' own load.
            If InstalledVoiceCount = 0 Then
                MsgBox("Il n'y a pas de voix installée", MsgBoxStyle.Information, "Voix de synthèse manquantes")
                Editeur.BoutonSon.Visible = False
                Editeur.BoutonEchoMot.Visible = False
                Editeur.BoutonEchoMotOff.Visible = False
                Me.Close()
            End If
        Catch ex As Exception
            Editeur.BoutonSon.Visible = False
            Editeur.BoutonEchoMot.Visible = False
            Editeur.BoutonEchoMotOff.Visible = False
        End Try
    End Sub

    Public Sub speaker_SpeakProgress(ByVal sender As Object, ByVal e As SpeakProgressEventArgs) Handles speaker.SpeakProgress
        ' During a word echo, only the end position is tracked and the editor's selection is left
        ' alone.
        If EchoOn And Not LectureOn Then
            positionfin = debutSelection + e.CharacterPosition
            Return
        End If
        ' Example: reading starts at offset 100 and the event reports position 5, count 4, so
        ' offsets 105 to 108 are selected and positionfin becomes 109.
        Editeur.RichTextBox1.Select(debutSelection + e.CharacterPosition, e.CharacterCount)
        positionfin = debutSelection + e.CharacterPosition + e.CharacterCount
    End Sub

    Public Sub speaker_SpeakCompleted(ByVal sender As Object, ByVal e As SpeakCompletedEventArgs) Handles speaker.SpeakCompleted
        If EchoOn And Not LectureOn Then
            Exit Sub
        End If
        Editeur.RichTextBox1.HideSelection = True
        ' Selects from the read start so the yellow background is cleared from the read range.
        Editeur.RichTextBox1.Select(debutSelection, positionfin + 2)
        Editeur.RichTextBox1.SelectionBackColor = Color.White
        Editeur.RichTextBox1.SelectionStart = positionfin + 1
        Editeur.RichTextBox1.SelectionLength = 0
        LectureOn = False
    End Sub

    Public Sub speaker_SpeakStarted(ByVal sender As Object, ByVal e As SpeakStartedEventArgs) Handles speaker.SpeakStarted
        If LectureOn Then
            ' When fond is set, the whole range selected in the start handler is painted yellow
            ' once.
            If Not fond Then Return
            Editeur.RichTextBox1.SelectionBackColor = Color.Yellow
        End If
    End Sub

    Sub DemarrerEcho()
        speaker.Rate = vitesseLecture
        speaker.Volume = volumeLecture
        Try
            speaker.SelectVoice(Voix)
        Catch ex As Exception
            MsgBox("La voix " & Voix & " n'est pas installée", MsgBoxStyle.Critical, "Voix de synthèse manquante")
            ' Editeur's load and BoutonEchoMot hide the sound buttons when this throws.
            Throw
        End Try

        ' A failure to reach the audio device is ignored here; the echo then speaks to whatever
        ' output is current.
        Try
            speaker.SetOutputToDefaultAudioDevice()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub EchoMot()
        Dim mot As String
        speaker.SelectVoice(Voix)
        debutSelection = Editeur.RichTextBox1.SelectionStart
        ' The suffix pattern finds the first character followed by a word boundary, and the prefix
        ' pattern, searching right to left, finds the last character preceded by one. A missing
        ' match gives index 0.
        Dim regexSuffix As New Text.RegularExpressions.Regex(".\b{1}")
        Dim regexPrefix As New Text.RegularExpressions.Regex("\b.{1}", System.Text.RegularExpressions.RegexOptions.RightToLeft)
        Dim start As Integer = CInt(debutSelection)
        ' These lines sit outside the Try, so start must lie between 0 and the text length.
        Dim i1 As Integer = regexSuffix.Match(Editeur.RichTextBox1.Text.Substring(start)).Index
        Dim i2 As Integer = regexPrefix.Match(Editeur.RichTextBox1.Text.Substring(0, start)).Index
        Try
            ' Example with the caret just after a typed word: in "le chat noir" with start 7, i1
            ' is 0 (the space) and i2 is 3, so Substring(3, 4) gives "chat".
            mot = Editeur.RichTextBox1.Text.Substring(i2, start - i2 + i1)
            speaker.SpeakAsync(mot)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Example: "le chat noir" with cursorAt 5 gives i1 1 and i2 3, so length 5-3+1+1 = 4 selects
    ''' and speaks "chat". Speech here is synchronous.
    ''' </summary>
    Public Sub EchoMotSouris(ByVal cursorAt As Integer)
        Dim mot As String
        speaker.SelectVoice(Voix)
        debutSelection = Editeur.RichTextBox1.SelectionStart
        Dim regexSuffix As New Text.RegularExpressions.Regex(".\b{1}")
        Dim regexPrefix As New Text.RegularExpressions.Regex("\b.{1}", System.Text.RegularExpressions.RegexOptions.RightToLeft)
        Dim start As Integer = cursorAt
        Dim i1 As Integer = regexSuffix.Match(Editeur.RichTextBox1.Text.Substring(start)).Index
        Dim i2 As Integer = regexPrefix.Match(Editeur.RichTextBox1.Text.Substring(0, start)).Index
        Try
            Editeur.RichTextBox1.Select(i2, start - i2 + i1 + 1)
            mot = Editeur.RichTextBox1.Text.Substring(i2, start - i2 + i1 + 1)
            speaker.Speak(mot)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButtonPause_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonPause.Click
        speaker.Pause()
    End Sub

    Private Sub ToolStripButtonResume_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonResume.Click
        speaker.Resume()
    End Sub

    Private Sub ToolStripButtonHorizontal_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonHorizontal.Click
        ' A toolstrip wider than 60 pixels is taken as horizontal, so each click flips between the
        ' two form sizes and layouts.
        If ToolStrip1.Width > 60 Then
            Me.Width = 70
            Me.Height = 433
            ToolStrip1.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
        Else
            Me.Width = 395
            Me.Height = 96
            ToolStrip1.LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow
        End If
    End Sub

    Private Sub Son_MouseEnter(sender As System.Object, e As System.EventArgs) Handles MyBase.MouseEnter
        Me.Focus()
    End Sub
End Class
