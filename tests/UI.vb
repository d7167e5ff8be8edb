Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one STA thread with a message loop, the thread where the program's default
''' form instances (Forms.Editeur, Forms.Phoneme2 …) live, as they do in the running program.
''' </summary>
Friend Module UI
    Private hote As Control

    ''' <summary>The program's default form instances (My.Forms), on the calling thread.</summary>
    Public ReadOnly Property Forms As DordeRo.My.MyProject.MyForms
        Get
            Return DordeRo.My.MyProject.Forms
        End Get
    End Property
    Private ReadOnly verrou As New Object

    Public Sub Run(ByVal action As Action)
        SyncLock verrou
            If hote Is Nothing Then
                Dim pret As New ManualResetEvent(False)
                Dim fil As New Thread(New ThreadStart(Sub()
                                          hote = New Control()
                                          hote.CreateControl()
                                          Dim h = hote.Handle
                                          pret.Set()
                                          Application.Run()
                                      End Sub))
                fil.SetApartmentState(ApartmentState.STA)
                fil.IsBackground = True
                fil.Start()
                pret.WaitOne()
                ' The UI thread ends its loop before the runner exits; Mono hangs when it has to
                ' abort a thread that is inside X11.
                AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                                    hote.BeginInvoke(New MethodInvoker(Sub()
                                                                                                           ' No closing prompt for what the tests typed.
                                                                                                           Forms.Editeur.RichTextBox1.Modified = False
                                                                                                           Application.ExitThread()
                                                                                                       End Sub))
                                                                    fil.Join(5000)
                                                                End Sub
                Run(AddressOf Demarrer)
            End If
        End SyncLock
        Dim erreur As Exception = Nothing
        hote.Invoke(New MethodInvoker(Sub()
                                          Try
                                              action()
                                          Catch ex As Exception
                                              erreur = ex
                                          End Try
                                      End Sub))
        If erreur IsNot Nothing Then Throw New Exception(erreur.GetType().Name & ": " & erreur.Message, erreur)
    End Sub

    ''' <summary>
    ''' Starts the editor as the program does. Its Load opens the first command-line argument as
    ''' RTF; under a test runner that is the runner's own argument, so that last step may throw,
    ''' after everything else in Load has run. Mono hands that exception to Application.ThreadException
    ''' and, with no handler, ends the message loop: a handler ignores it while the editor starts.
    ''' </summary>
    Private Sub Demarrer()
        Dim ignorer As ThreadExceptionEventHandler = Sub(s, e) Return
        AddHandler Application.ThreadException, ignorer
        Try
            Forms.Editeur.Show()
        Catch
        End Try
        RemoveHandler Application.ThreadException, ignorer
        Forms.Editeur.RichTextBox1.Clear()
    End Sub

    ''' <summary>
    ''' Processes pending messages until the condition holds or the time runs out (on the UI thread).
    ''' </summary>
    Public Function Attendre(ByVal condition As Func(Of Boolean), Optional ByVal ms As Integer = 10000) As Boolean
        Dim fin = Date.Now.AddMilliseconds(ms)
        Do Until condition()
            If Date.Now > fin Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs an action (on the UI thread) that opens a modal dialog or message box; when it shows,
    ''' reponse gets the dialog (by default it is closed). Returns the dialog's text and the
    ''' texts of its controls, or Nothing when no dialog opened.
    ''' </summary>
    Public Function Dialogue(ByVal action As Action, Optional ByVal reponse As Action(Of Form) = Nothing) As String
        Dim avant As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim vu As String = Nothing
        Dim minuterie As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler minuterie.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If Not avant.Contains(f) AndAlso f.Visible AndAlso vu Is Nothing Then
                                               vu = f.Text & vbLf & String.Join(vbLf, Textes(f).Concat(ChampsTexte(f)))
                                               minuterie.Stop()
                                               If reponse Is Nothing Then f.Close() Else reponse(f)
                                           End If
                                       Next
                                   End Sub
        minuterie.Start()
        Try
            action()
        Finally
            minuterie.Stop()
        End Try
        Return vu
    End Function

    ''' <summary>Mono's message box draws its text itself: it is read from the form's own string fields.</summary>
    Private Function ChampsTexte(ByVal f As Form) As IEnumerable(Of String)
        Return f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly) _
            .Where(Function(c) c.FieldType Is GetType(String)).Select(Function(c) CStr(c.GetValue(f)))
    End Function

    Private Function Textes(ByVal c As Control) As IEnumerable(Of String)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x.Text}.Concat(Textes(x)))
    End Function
End Module

''' <summary>Réponses aux dialogues de Mono : fichier et couleur.</summary>
Friend Module Reponses
    ''' <summary>Écrit le chemin dans la zone « File name » et clique Open ou Save.</summary>
    Public Function Fichier(ByVal chemin As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = chemin
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" Or b.Text = "Save").PerformClick()
               End Sub
    End Function

    ''' <summary>Clique la case de base de cette couleur, puis OK.</summary>
    Public Function Couleur(ByVal voulue As Color) As Action(Of Form)
        Return Sub(f)
                   Dim cas = f.Controls.Cast(Of Control)().First(Function(x) x.GetType().Name = "BaseColorControl").Controls.Cast(Of Control)() _
                       .First(Function(x) voulue.Equals(x.GetType().GetProperty("InternalColor")?.GetValue(x)))
                   cas.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cas, {EventArgs.Empty})
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
               End Sub
    End Function
End Module
