''' <summary>
''' Colours a RichTextBox line by line, selecting each line in turn and setting its selection colour
''' so the colours cycle through two or three defaults. The line count and line lengths come from
''' Win32 edit-control messages sent through SendMessage, while line start offsets come from the
''' control itself. The last line stays selected afterwards.
''' </summary>
Module ColorierLignes
    Private Const EM_LINEINDEX As Long = &HBB
    Private Const EM_GETLINECOUNT As Integer = &HBA
    Private Const EM_LINELENGTH As Integer = &HC1

    Public Sub ColorierLigne2(ByRef surface As RichTextBox)
        Dim StartIndex As Integer
        Dim LineLength As Integer
        Dim LineCount As Integer = NombreDeLignes(surface)
        For i As Integer = 0 To LineCount - 1
            StartIndex = surface.GetFirstCharIndexFromLine(i)
            ' EM_LINELENGTH takes a character index rather than a line number, so the line's first
            ' offset is passed.
            LineLength = LongueurDeLigne(StartIndex, surface)
            surface.Select(StartIndex, LineLength)

            ' Even lines (0, 2, 4) get Ligne1Defaut and odd lines get Ligne2Defaut.
            If (i Mod 2 = 0) Then
                surface.SelectionColor = Ligne1Defaut
            Else
                surface.SelectionColor = Ligne2Defaut
            End If
        Next
    End Sub

    Public Sub ColorierLigne3(ByRef surface As RichTextBox)
        Dim StartIndex As Integer
        Dim LineCount As Integer = NombreDeLignes(surface)
        ' Mode ligne
        Dim ChoixLigne As Integer = 0

        For i As Integer = 0 To LineCount - 1
            StartIndex = surface.GetFirstCharIndexFromLine(i)


            surface.Select(StartIndex, LongueurDeLigne(StartIndex, surface))

            Select Case ChoixLigne
                Case 0
                    surface.SelectionColor = Ligne1Defaut
                Case 1
                    surface.SelectionColor = Ligne2Defaut
                Case 2
                    surface.SelectionColor = Ligne3Defaut
            End Select

            ChoixLigne += 1

            If ChoixLigne = 3 Then
                ChoixLigne = 0
            End If
        Next
    End Sub


    Private Function NombreDeLignes(ByRef surface As RichTextBox) As Integer
        ' An empty box still reports one line.
        Return NativeMethods.SendMessage(surface.Handle, EM_GETLINECOUNT, 0, 0)
    End Function

    Private Function LongueurDeLigne(ByVal index As Integer, ByRef surface As RichTextBox) As Integer
        Return NativeMethods.SendMessage(surface.Handle, EM_LINELENGTH, index, 0)
    End Function

    Friend NotInheritable Class NativeMethods
        Private Sub New()
        End Sub
        ''' <summary>
        ''' SendMessage delivers the message synchronously to the control's window and returns its
        ''' result.
        ''' </summary>
        <System.Runtime.InteropServices.DllImport("user32.dll", EntryPoint:="SendMessage")> _
        Friend Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As UInt32, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
        End Function
    End Class
End Module
