Imports System.Reflection
Imports System.Speech.Synthesis

''' <summary>Reading aloud, export, word and character echo and the voice choice, through espeak-ng.</summary>
Public Class ParoleTests
    ''' <summary>
    ''' A Func reads Forms.Editeur.RichTextBox1 at each use, not once when the class loads.
    ''' </summary>
    Private Shared ReadOnly rtb As Func(Of RichTextBox) = Function() Forms.Editeur.RichTextBox1

    ''' <summary>Runs the action and returns the first line it writes to standard output (what is said to the audio device).</summary>
    Private Shared Function Dit(ByVal action As Action) As String
        ' The console writer is swapped for a StringWriter and restored in Finally, so a throwing
        ' action does not leave output redirected.
        Dim avant = Console.Out, sortie As New StringWriter
        Console.SetOut(sortie)
        Try
            action()
        Finally
            Console.SetOut(avant)
        End Try
        ' Only the first line is kept; with no output, Split gives one empty string, so Dit
        ' returns "".
        Return sortie.ToString().Split(ControlChars.Lf)(0).Trim()
    End Function

    ''' <summary>Runs the action, then waits for the speaker's SpeakCompleted.</summary>
    Private Shared Sub Terminer(ByVal action As Action)
        ' The handler is added before the action runs, so a SpeakCompleted raised quickly is still
        ' seen.
        Dim fini = False
        Dim h As EventHandler(Of SpeakCompletedEventArgs) = Sub(s, e) fini = True
        AddHandler Forms.Son.speaker.SpeakCompleted, h
        action()
        Assert.True(UI.Attendre(Function() fini))
        RemoveHandler Forms.Son.speaker.SpeakCompleted, h
    End Sub

    ''' <summary>
    ''' Appeler calls non-public Editeur methods by name, so renaming a handler breaks it only at
    ''' run time.
    ''' </summary>
    Private Shared Sub Appeler(ByVal nom As String, ByVal ParamArray args As Object())
        GetType(Editeur).GetMethod(nom, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Forms.Editeur, args)
    End Sub

    <Fact>
    Public Sub DemarrerLitChaqueMotEnLeSelectionnantPauseEtReprise()
        UI.Run(Sub()
                   rtb().Text = "le chat dort"
                   fond = True
                   Dim lus As New List(Of String), jaune As New List(Of Boolean)
                   ' At each SpeakProgress the current selection is recorded, so lus lists the
                   ' word selected while it is spoken.
                   Dim h As EventHandler(Of SpeakProgressEventArgs) = Sub(s, e)
                                                                          lus.Add(rtb().SelectedText)
                                                                          jaune.Add(rtb().SelectionBackColor.ToArgb() = Color.Yellow.ToArgb())
                                                                      End Sub
                   Forms.Editeur.BoutonSon.PerformClick()
                   ' The handler is attached after BoutonSon, when the test reads the speaker
                   ' through Forms.Son.
                   AddHandler Forms.Son.speaker.SpeakProgress, h
                   Terminer(Sub()
                                Forms.Son.ToolStripButtonDemarer.PerformClick()
                                Forms.Son.ToolStripButtonPause.PerformClick()
                                ' A condition that is never true just waits 500 ms; fewer than
                                ' three words read by then shows the pause held.
                                UI.Attendre(Function() False, 500)
                                Assert.True(lus.Count < 3)
                                Forms.Son.ToolStripButtonResume.PerformClick()
                            End Sub)
                   RemoveHandler Forms.Son.speaker.SpeakProgress, h
                   Assert.Equal({"le", "chat", "dort"}, lus)
                   Assert.All(jaune, Sub(j) Assert.True(j))
                   Assert.False(LectureOn)
                   ' When reading ends, nothing is selected and the whole text is back on a White
                   ' background.
                   Assert.Equal(0, rtb().SelectionLength)
                   rtb().SelectAll()
                   Assert.Equal(Color.White.ToArgb(), rtb().SelectionBackColor.ToArgb())
                   Forms.Son.Close()
                   fond = False
                   rtb().Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub ArreterCoupeLaLecture()
        UI.Run(Sub()
                   rtb().Text = "un deux trois quatre cinq six sept"
                   Dim lus = 0
                   Dim h As EventHandler(Of SpeakProgressEventArgs) = Sub(s, e) lus += 1
                   AddHandler Forms.Son.speaker.SpeakProgress, h
                   Terminer(Sub()
                                Forms.Son.ToolStripButtonDemarer.PerformClick()
                                ' Arrêter must still lead to SpeakCompleted, or Terminer's assert
                                ' fails.
                                Forms.Son.ToolStripButtonArreter.PerformClick()
                            End Sub)
                   RemoveHandler Forms.Son.speaker.SpeakProgress, h
                   ' Fewer than seven progress events means reading stopped before the last of the
                   ' seven words.
                   Assert.True(lus < 7)
                   Assert.False(LectureOn)
                   rtb().Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub ExporterEcritUnWave()
        UI.Run(Sub()
                   rtb().Text = "le chat"
                   Dim fichier = Path.GetTempFileName()
                   With Forms.Son.speaker
                       .Rate = 0
                       .Volume = 100
                       ' Output goes to the temporary file for this Speak only and is then sent
                       ' back to the audio device for later tests.
                       .SetOutputToWaveFile(fichier)
                       .Speak(rtb().Text)
                       .SetOutputToDefaultAudioDevice()
                   End With
                   Dim octets = File.ReadAllBytes(fichier)
                   File.Delete(fichier)
                   ' In the canonical 44-byte WAV header (16-byte fmt chunk) "RIFF" is at 0,
                   ' "WAVE" at 8, "data" at 36 and the data size at 40; more than 1000 bytes shows
                   ' sound was written.
                   Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(octets, 0, 4))
                   Assert.Equal("WAVE", Text.Encoding.ASCII.GetString(octets, 8, 4))
                   Assert.Equal("data", Text.Encoding.ASCII.GetString(octets, 36, 4))
                   Assert.True(BitConverter.ToInt32(octets, 40) > 1000)
                   rtb().Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub EchoMotDitLeMotFini()
        UI.Run(Sub()
                   Forms.Editeur.BoutonEchoMot.PerformClick()
                   rtb().Text = "le chat"
                   ' The caret is after "chat" (index 7), so the Space key ends that word.
                   rtb().Select(7, 0)
                   ' Terminer sits inside Dit, so output is captured until speech completes.
                   Dim parole = Dit(Sub() Terminer(Sub() Appeler("RichTextBox1_KeyDown", rtb(), New KeyEventArgs(Keys.Space))))
                   Assert.Equal("chat", parole)
                   Forms.Editeur.BoutonEchoMotOff.PerformClick()
                   Assert.False(EchoOn)
                   rtb().Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub ClicDroitDitEtSelectionneLeMot()
        UI.Run(Sub()
                   rtb().Text = "le chat dort"
                   ' Char 9 is the "o" of "dort", and the click lands 2 px inside it.
                   Dim p = rtb().GetPositionFromCharIndex(9)
                   Dim parole = Dit(Sub() Appeler("RichTextBox1_MouseDown", rtb(), New MouseEventArgs(MouseButtons.Right, 1, p.X + 2, p.Y + 2, 0)))
                   Assert.Equal("dort", parole)
                   Assert.Equal("dort", rtb().SelectedText)
                   rtb().Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub EchoCaractereDitLaLettreTapeeSaufSuspendu()
        UI.Run(Sub()
                   Forms.Editeur.BoutonEchoCarOn.PerformClick()
                   ' Setting SelectedText acts as typing "a" at the caret.
                   Assert.Equal("a", Dit(Sub() rtb().SelectedText = "a"))
                   SuspendreEchoCar = True
                   ' While echo is suspended nothing is written, so Dit gives "".
                   Assert.Equal("", Dit(Sub() rtb().SelectedText = "b"))
                   SuspendreEchoCar = False
                   Forms.Editeur.BoutonEchoCarOff.PerformClick()
                   Assert.False(EchocaracOn)
                   rtb().Clear()
               End Sub)
    End Sub

    <Fact>
    Public Sub ConfigurerVoixChoisitAnglais()
        UI.Run(Sub()
                   fond = False
                   Dim vu = UI.Dialogue(Sub() Forms.Son.ToolStripButtonConfigurer.PerformClick(),
                                        Sub(f)
                                            Dim c = CType(f, ConfigurerVoix)
                                            ' The five voices are listed in this order, with
                                            ' French selected.
                                            Assert.Equal({"Français", "Anglais", "Espagnol", "Allemand", "Italien"}, c.ChoixVoix.Items.Cast(Of String)())
                                            Assert.Equal("Français", c.ChoixVoix.SelectedItem)
                                            c.ChoixVoix.SelectedItem = "Anglais"
                                            c.OK_Button.PerformClick()
                                        End Sub)
                   Assert.NotNull(vu)
                   Assert.Equal("Microsoft Hazel Desktop", Voix)
                   Assert.Equal("Microsoft Hazel Desktop", Voixcar)
                   Assert.True(Forms.ConfigurerVoix.FondN.Checked And Not fond)
                   ' parametreParDefaut and SapiVoix put the default voice back for the other
                   ' tests.
                   Forms.Editeur.parametreParDefaut()
                   SapiVoix()
               End Sub)
    End Sub

    <Fact>
    Public Sub SansLaVoixLesBoutonsSonSeCachent()
        UI.Run(Sub()
                   ' This voice name is not installed, so turning echo on shows a message with the
                   ' name and hides the sound buttons.
                   Voix = "Voix absente"
                   Dim vu = UI.Dialogue(Sub() Forms.Editeur.BoutonEchoMot.PerformClick())
                   Assert.Contains("Voix absente", vu)
                   Assert.False(Forms.Editeur.BoutonSon.Visible)
                   Assert.False(Forms.Editeur.BoutonEchoMotOff.Visible)
                   SapiVoix()
                   Assert.Contains("Voix absente", UI.Dialogue(Sub() Forms.Editeur.BoutonEchoCarOn.PerformClick()))
                   ' EchoCarOff stays hidden and character echo stays off.
                   Assert.False(Forms.Editeur.BoutonEchoCarOff.Visible Or EchocaracOn)
                   Forms.Editeur.parametreParDefaut()
                   SapiVoix()
                   ' These lines show again the buttons the missing voice hid and turn word echo
                   ' off.
                   EchoOn = False
                   Forms.Editeur.BoutonSon.Visible = True
                   Forms.Editeur.BoutonEchoMot.Visible = True
                   Forms.Editeur.BoutonEchoCarOn.Visible = True
               End Sub)
    End Sub
End Class
