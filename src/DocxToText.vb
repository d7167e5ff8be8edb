Imports System.IO
Imports System.IO.Compression

''' <summary>
''' Text of a Word document (.docx): the paragraphs of its word/document.xml, one a line, with
''' their tabs and line breaks.
''' </summary>
Public Class DocxToText
    Private ReadOnly fichier As String
    Private Shared ReadOnly nsW As XNamespace = "http://schemas.openxmlformats.org/wordprocessingml/2006/main"

    Public Sub New(ByVal chemin As String)
        fichier = chemin
    End Sub

    Public Function ExtractText() As String
        Dim document As XDocument
        Using archive As ZipArchive = ZipFile.OpenRead(fichier)
            Using flux As Stream = archive.GetEntry("word/document.xml").Open()
                document = XDocument.Load(flux)
            End Using
        End Using
        Dim paragraphes As New List(Of String)
        For Each p As XElement In document.Descendants(nsW + "p")
            paragraphes.Add(TexteDe(p))
        Next
        Return String.Join(vbLf, paragraphes)
    End Function

    ' Only the text of runs counts (w:t, and w:tab, w:br, w:cr inside a w:r): w:tab also names
    ' tab stops in the paragraph properties. A paragraph inside this one (a text box) is a line
    ' of its own.
    Private Function TexteDe(ByVal element As XElement) As String
        Dim resultat As String = ""
        For Each e As XElement In element.Elements()
            If e.Name = nsW + "t" Then
                resultat &= e.Value
            ElseIf e.Name = nsW + "tab" AndAlso element.Name = nsW + "r" Then
                resultat &= vbTab
            ElseIf (e.Name = nsW + "br" OrElse e.Name = nsW + "cr") AndAlso element.Name = nsW + "r" Then
                resultat &= vbLf
            ElseIf e.Name <> nsW + "p" Then
                resultat &= TexteDe(e)
            End If
        Next
        Return resultat
    End Function
End Class
