Imports System.Speech
Imports System.Speech.Synthesis

Module EchoCar
    Dim Info As VoiceInfo
    Private speaker2 As New SpeechSynthesizer

    Sub SapiVoix()
        ' Copies Voix into Voixcar, so this must run before demarrerEchoCar or that sub finds an
        ' empty name and does nothing.
        Voixcar = Voix
    End Sub

    Sub demarrerEchoCar()
        If Voixcar <> "" Then
            speaker2.Volume = 100
            speaker2.Rate = 0
            Try
                speaker2.SelectVoice(Voixcar)
                speaker2.SetOutputToDefaultAudioDevice()
            Catch ex As Exception
                ' If the named voice cannot be selected, both echo buttons are hidden and
                ' EchocaracOn is cleared.
                MsgBox("La voix " & Voixcar & " n'est pas installée", MsgBoxStyle.Critical, "Voix de synthèse manquante")
                Editeur.BoutonEchoCarOn.Visible = False
                Editeur.BoutonEchoCarOff.Visible = False
                EchocaracOn = False
            End Try
        End If
    End Sub

    Sub parler(ByVal caractere)
        ' The voice is chosen on every call, so a change to Voixcar applies to the next character.
        speaker2.SelectVoice(Voixcar)
        ' Speak is synchronous, so the caller waits until the character has been spoken.
        speaker2.Speak(caractere)
    End Sub


End Module
