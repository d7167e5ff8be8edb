' Dialog for choosing the reading voice, speed, volume and background option, kept in the shared
' variables Voix, Voixcar, vitesseLecture, volumeLecture and fond. Load asks SpeechSynthesizer for
' the installed voices, lists a language label only for each of five known voice names present,
' and preselects the one matching Voix. Every control handler writes straight into the shared
' variables, so a change is already stored when OK or Cancel only sets DialogResult and closes.
Imports System.Speech.Synthesis
Public Class ConfigurerVoix
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Nothing is applied here; the handlers have already saved every choice.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub



    Private Sub ChoixVoix_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChoixVoix.SelectedIndexChanged
        ' A label outside the five cases leaves Voix unchanged, yet Voixcar is still copied from
        ' it. Setting SelectedIndex in Load also runs this, so with Voix "Microsoft Hazel Desktop"
        ' installed, "Anglais" is selected and Voixcar becomes that name.
        Select Case CStr(ChoixVoix.SelectedItem)
            Case "Français"
                Voix = "Microsoft Hortense Desktop"
            Case "Anglais"
                Voix = "Microsoft Hazel Desktop"
            Case "Espagnol"
                Voix = "Microsoft Helena Desktop"
            Case "Allemand"
                Voix = "Microsoft Hedda Desktop"
            Case "Italien"
                Voix = "Microsoft Elsa Desktop"
        End Select
        Voixcar = Voix
    End Sub

    Private Sub ConfigurerVoix_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim voicesynth As New SpeechSynthesizer
        ' Clearing keeps labels from doubling when the dialog is opened again.
        ChoixVoix.Items.Clear()

        ' Labels follow the order the voices are enumerated, so positions vary and IndexOf finds
        ' them; if the stored voice is absent, nothing is selected and Voix stays.
        For Each voice As InstalledVoice In voicesynth.GetInstalledVoices()
            With voice.VoiceInfo
                If .Name = "Microsoft Hortense Desktop" Then
                    ChoixVoix.Items.Add("Français")
                    If Voix = .Name Then
                        ChoixVoix.SelectedIndex = ChoixVoix.Items.IndexOf("Français")
                    End If
                End If
                If .Name = "Microsoft Hazel Desktop" Then
                    ChoixVoix.Items.Add("Anglais")
                    If Voix = .Name Then
                        ChoixVoix.SelectedIndex = ChoixVoix.Items.IndexOf("Anglais")
                    End If
                End If
                If .Name = "Microsoft Helena Desktop" Then
                    ChoixVoix.Items.Add("Espagnol")
                    If Voix = .Name Then
                        ChoixVoix.SelectedIndex = ChoixVoix.Items.IndexOf("Espagnol")
                    End If
                End If
                If .Name = "Microsoft Hedda Desktop" Then
                    ChoixVoix.Items.Add("Allemand")
                    If Voix = .Name Then
                        ChoixVoix.SelectedIndex = ChoixVoix.Items.IndexOf("Allemand")
                    End If
                End If
                If .Name = "Microsoft Elsa Desktop" Then
                    ChoixVoix.Items.Add("Italien")
                    If Voix = .Name Then
                        ChoixVoix.SelectedIndex = ChoixVoix.Items.IndexOf("Italien")
                    End If
                End If
            End With
        Next
        ' The synthesizer serves only to enumerate voices.
        voicesynth.Dispose()
        ' Setting Value in code raises no Scroll event, so nothing is written back; a stored value
        ' outside the bar's range throws.
        TrackBarVitesse.Value = vitesseLecture
        TrackBarVolume.Value = volumeLecture
        ' The stored choice is shown. Checking one button first unchecks the other, whose handler
        ' runs before its own, so fond keeps its value.
        If fond Then FondO.Checked = True Else FondN.Checked = True
    End Sub

    Private Sub FondN_CheckedChanged(sender As Object, e As EventArgs) Handles FondN.CheckedChanged
        fond = False
    End Sub

    ''' <summary>
    ''' Neither button starts checked: Load checks the one that fond stores.
    ''' </summary>
    Private Sub FondO_CheckedChanged(sender As Object, e As EventArgs) Handles FondO.CheckedChanged
        fond = True
    End Sub

    Private Sub TrackBarVitesse_Scroll(sender As Object, e As EventArgs) Handles TrackBarVitesse.Scroll
        ' Scroll comes from user moves, saving each new position at once.
        vitesseLecture = TrackBarVitesse.Value
    End Sub

    Private Sub TrackBarVolume_Scroll(sender As Object, e As EventArgs) Handles TrackBarVolume.Scroll
        volumeLecture = TrackBarVolume.Value
    End Sub
End Class
