' Stand-in for System.Speech.Synthesis (Windows only): only what Son, EchoCar and ConfigurerVoix
' use. The speech is made by Debian's espeak-ng. The installed voices are the five that
' ConfigurerVoix offers, each spoken by espeak-ng in its language when espeak-ng has it. The
' default audio device is a device and is not rebuilt: the speech is made to a temporary file
' and the spoken text is written to standard output.
Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading
Imports System.Threading.Tasks

Namespace System.Speech.Synthesis
    Public Class SpeechSynthesizer
        Implements IDisposable
        Private Shared ReadOnly langues As New Dictionary(Of String, String) From {
            {"Microsoft Hortense Desktop", "fr"}, {"Microsoft Hazel Desktop", "en"},
            {"Microsoft Helena Desktop", "es"}, {"Microsoft Hedda Desktop", "de"},
            {"Microsoft Elsa Desktop", "it"}}
        Private Shared installees As ReadOnlyCollection(Of InstalledVoice)

        Public Property Rate As Integer
        Public Property Volume As Integer = 100
        Public Event SpeakStarted As EventHandler(Of SpeakStartedEventArgs)
        Public Event SpeakProgress As EventHandler(Of SpeakProgressEventArgs)
        Public Event SpeakCompleted As EventHandler(Of SpeakCompletedEventArgs)

        Private langue As String = "fr"
        ' Nothing for the default audio device.
        Private fichierWave As String
        ' SpeakAsync prompts are spoken one after the other, on the thread pool.
        Private suite As Task = Task.FromResult(True)
        Private ReadOnly verrou As New Object
        Private enPause As Boolean
        ' SpeakAsyncCancelAll cancels every prompt queued before it.
        Private annulations As Integer

        Public Function GetInstalledVoices() As ReadOnlyCollection(Of InstalledVoice)
            If installees Is Nothing Then
                Dim presentes As New List(Of String)
                Try
                    ' The second column of "espeak-ng --voices" holds the languages (fr-fr, en-gb, es …).
                    Dim p = Process.Start(New ProcessStartInfo("espeak-ng", "--voices") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    For Each ligne In p.StandardOutput.ReadToEnd().Split(ControlChars.Lf)
                        Dim champs = ligne.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                        If champs.Length > 1 Then presentes.Add(champs(1).Split("-"c)(0))
                    Next
                    p.WaitForExit()
                Catch ex As ComponentModel.Win32Exception
                    ' Without espeak-ng there is no voice.
                End Try
                installees = New ReadOnlyCollection(Of InstalledVoice)(langues.Where(Function(l) presentes.Contains(l.Value)) _
                    .Select(Function(l) New InstalledVoice(New VoiceInfo(l.Key))).ToList())
            End If
            Return installees
        End Function

        Public Sub SelectVoice(name As String)
            If Not GetInstalledVoices().Any(Function(v) v.VoiceInfo.Name = name) Then
                Throw New ArgumentException("Impossible de définir la voix. Aucune voix correspondante n'est installée ou la voix a été désactivée.", "voiceName")
            End If
            langue = langues(name)
        End Sub

        Public Sub SetOutputToWaveFile(path As String)
            fichierWave = path
        End Sub

        Public Sub SetOutputToDefaultAudioDevice()
            fichierWave = Nothing
        End Sub

        Public Sub Speak(text As String)
            If fichierWave Is Nothing Then Console.WriteLine(text)
            Dire(text, langue, Rate, Volume, fichierWave)
        End Sub

        Public Sub SpeakAsync(text As String)
            Dim contexte = If(SynchronizationContext.Current, New SynchronizationContext())
            Dim l = langue, r = Rate, v = Volume, f = fichierWave
            SyncLock verrou
                Dim numero = annulations
                suite = suite.ContinueWith(Sub(t) Lire(text, l, r, v, f, numero, contexte), TaskScheduler.Default)
            End SyncLock
        End Sub

        Public Sub SpeakAsyncCancelAll()
            SyncLock verrou
                annulations += 1
                Monitor.PulseAll(verrou)
            End SyncLock
        End Sub

        Public Sub Pause()
            SyncLock verrou
                enPause = True
            End SyncLock
        End Sub

        Public Sub [Resume]()
            SyncLock verrou
                enPause = False
                Monitor.PulseAll(verrou)
            End SyncLock
        End Sub

        ''' <summary>espeak-ng runs once a prompt and ends: no engine stays open to release.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>
        ''' Speaks one SpeakAsync prompt: SpeakStarted, then each word is reported by SpeakProgress
        ''' (offset and length in the text) as it is spoken, then SpeakCompleted, all posted to
        ''' the caller's context.
        ''' </summary>
        Private Sub Lire(texte As String, langue As String, vitesse As Integer, volume As Integer, fichier As String, numero As Integer, contexte As SynchronizationContext)
            Try
                If Not Continuer(numero) Then Return
                contexte.Post(Sub(o) RaiseEvent SpeakStarted(Me, New SpeakStartedEventArgs()), Nothing)
                If fichier Is Nothing Then Console.WriteLine(texte) Else Dire(texte, langue, vitesse, volume, fichier)
                For Each mot As Match In Regex.Matches(texte, "\w+(?:['’-]\w+)*")
                    If Not Continuer(numero) Then Return
                    contexte.Post(Sub(o) RaiseEvent SpeakProgress(Me, New SpeakProgressEventArgs(mot.Index, mot.Length)), Nothing)
                    If fichier Is Nothing Then Dire(mot.Value, langue, vitesse, volume, Nothing)
                Next
            Finally
                contexte.Post(Sub(o) RaiseEvent SpeakCompleted(Me, New SpeakCompletedEventArgs()), Nothing)
            End Try
        End Sub

        ''' <summary>Waits while paused; False once the prompt is cancelled.</summary>
        Private Function Continuer(numero As Integer) As Boolean
            SyncLock verrou
                Do While enPause AndAlso numero = annulations
                    Monitor.Wait(verrou)
                Loop
                Return numero = annulations
            End SyncLock
        End Function

        ''' <summary>Has espeak-ng write the speech of the text to the wave file, or to a temporary one.</summary>
        Private Shared Sub Dire(texte As String, langue As String, vitesse As Integer, volume As Integer, fichier As String)
            Dim temporaire = fichier Is Nothing
            If temporaire Then fichier = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".wav")
            ' Rate runs from -10 (a third of the normal speed) to 10 (three times); espeak-ng
            ' counts words per minute, 175 being its normal speed. Its amplitude 100 is normal.
            Dim mots = CInt(175 * Math.Pow(3, vitesse / 10))
            Dim info As New ProcessStartInfo("espeak-ng", String.Format("-v {0} -s {1} -a {2} -w ""{3}""", langue, mots, volume, fichier)) With {
                .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardError = True}
            Using p = Process.Start(info)
                ' The text goes through standard input, as UTF-8.
                Dim octets = Text.Encoding.UTF8.GetBytes(texte)
                p.StandardInput.BaseStream.Write(octets, 0, octets.Length)
                p.StandardInput.Close()
                Dim erreur = p.StandardError.ReadToEnd().Trim()
                p.WaitForExit()
                ' espeak-ng exits with 0 when it cannot write the file, but says so.
                If p.ExitCode <> 0 OrElse erreur <> "" Then Throw New IOException(erreur)
            End Using
            If temporaire Then File.Delete(fichier)
        End Sub
    End Class

    Public Class InstalledVoice
        Public ReadOnly Property VoiceInfo As VoiceInfo
        Friend Sub New(info As VoiceInfo)
            VoiceInfo = info
        End Sub
    End Class

    Public Class VoiceInfo
        Public ReadOnly Property Name As String
        Friend Sub New(nom As String)
            Name = nom
        End Sub
    End Class

    Public Class SpeakStartedEventArgs
        Inherits EventArgs
    End Class

    Public Class SpeakCompletedEventArgs
        Inherits EventArgs
    End Class

    Public Class SpeakProgressEventArgs
        Inherits EventArgs
        Public ReadOnly Property CharacterPosition As Integer
        Public ReadOnly Property CharacterCount As Integer
        Friend Sub New(position As Integer, nombre As Integer)
            CharacterPosition = position
            CharacterCount = nombre
        End Sub
    End Class
End Namespace
