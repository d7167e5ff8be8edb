' Stand-in for System.Speech.Synthesis (Windows only). SKELETON: filled in by issue 9.
Namespace System.Speech.Synthesis
    Public Class SpeechSynthesizer
        Public Property Rate As Integer
        Public Property Volume As Integer
        Public Event SpeakStarted As EventHandler(Of SpeakStartedEventArgs)
        Public Event SpeakProgress As EventHandler(Of SpeakProgressEventArgs)
        Public Event SpeakCompleted As EventHandler(Of SpeakCompletedEventArgs)
        Public Sub SelectVoice(name As String)
        End Sub
        Public Function GetInstalledVoices() As System.Collections.ObjectModel.ReadOnlyCollection(Of InstalledVoice)
            Return New System.Collections.ObjectModel.ReadOnlyCollection(Of InstalledVoice)(New List(Of InstalledVoice))
        End Function
        Public Sub SetOutputToWaveFile(path As String)
        End Sub
        Public Sub SetOutputToDefaultAudioDevice()
        End Sub
        Public Sub Speak(text As String)
        End Sub
        Public Sub SpeakAsync(text As String)
        End Sub
        Public Sub SpeakAsyncCancelAll()
        End Sub
        Public Sub Pause()
        End Sub
        Public Sub [Resume]()
        End Sub
    End Class
    Public Class InstalledVoice
        Public Property VoiceInfo As VoiceInfo
    End Class
    Public Class VoiceInfo
        Public Property Name As String
    End Class
    Public Class SpeakStartedEventArgs
        Inherits EventArgs
    End Class
    Public Class SpeakCompletedEventArgs
        Inherits EventArgs
    End Class
    Public Class SpeakProgressEventArgs
        Inherits EventArgs
        Public Property CharacterPosition As Integer
        Public Property CharacterCount As Integer
    End Class
End Namespace
