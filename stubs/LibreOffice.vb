' Stand-in for LibreOffice's automation service manager ("com.sun.star.serviceManager"), which
' Editeur creates with CreateObject and drives late-bound. LibreOffice is a host program that is
' not rebuilt here: the Writer documents are kept in memory for the life of the process, each
' one holding only its text, and a document's text is written to standard output when it changes.
' Only what Editeur calls: the Desktop, the DispatchHelper and the Paste, SelectAll and Copy
' commands, which work with the text of the clipboard.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

<ProgId("com.sun.star.serviceManager")>
Public Class ServiceManagerWriter
    Public Function createInstance(ByVal service As String) As Object
        If service = "com.sun.star.frame.Desktop" Then Return New DesktopWriter
        If service = "com.sun.star.frame.DispatchHelper" Then Return New DispatchHelperWriter
        Return Nothing
    End Function
End Class

Public Class DesktopWriter
    Private Shared ReadOnly documents As New List(Of DocumentWriter)

    ''' <summary>"private:factory/swriter" in a "_blank" frame: a new, empty Writer document.</summary>
    Public Function loadComponentFromURL(ByVal url As String, ByVal cible As String, ByVal drapeaux As Integer, ByVal args As Object()) As DocumentWriter
        Dim document As New DocumentWriter(documents.Count + 1)
        documents.Add(document)
        Return document
    End Function

    ''' <summary>The frame of the newest document, Nothing when there is none.</summary>
    Public ReadOnly Property CurrentFrame As CadreWriter
        Get
            If documents.Count = 0 Then Return Nothing
            Return documents(documents.Count - 1).currentController.Frame
        End Get
    End Property
End Class

Public Class DocumentWriter
    Public ReadOnly Property currentController As ControleurWriter
    Friend ReadOnly Numero As Integer
    Friend Texte As String = ""
    Friend ToutSelectionne As Boolean

    Friend Sub New(ByVal numero As Integer)
        Me.Numero = numero
        currentController = New ControleurWriter(New CadreWriter(Me))
    End Sub
End Class

Public Class ControleurWriter
    Public ReadOnly Property Frame As CadreWriter

    Friend Sub New(ByVal cadre As CadreWriter)
        Frame = cadre
    End Sub
End Class

Public Class CadreWriter
    Friend ReadOnly Document As DocumentWriter

    Friend Sub New(ByVal document As DocumentWriter)
        Me.Document = document
    End Sub
End Class

Public Class DispatchHelperWriter
    ''' <summary>Runs a command on the document of the frame; the cursor stays at the end of its text.</summary>
    Public Function executeDispatch(ByVal cadre As CadreWriter, ByVal commande As String, ByVal cible As String, ByVal drapeaux As Integer, ByVal args As Object()) As Object
        Dim document = cadre.Document
        Select Case commande
            Case ".uno:Paste"
                If Not Clipboard.ContainsText() Then Exit Select
                If document.ToutSelectionne Then document.Texte = ""
                document.Texte &= Clipboard.GetText()
                document.ToutSelectionne = False
                Console.WriteLine("Writer, document " & document.Numero & " :" & vbLf & document.Texte)
            Case ".uno:SelectAll"
                document.ToutSelectionne = True
            Case ".uno:Copy"
                If document.ToutSelectionne AndAlso document.Texte <> "" Then Clipboard.SetText(document.Texte)
        End Select
        Return Nothing
    End Function
End Class
