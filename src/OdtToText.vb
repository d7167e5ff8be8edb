Imports System.IO
Imports System.IO.Compression

''' <summary>
''' Text of an OpenDocument text file (.odt): the paragraphs and headings of its content.xml,
''' one a line, with their tabs, line breaks and runs of spaces.
''' </summary>
Public Class OdtToText
    Private ReadOnly fichier As String
    Private Shared ReadOnly nsTexte As XNamespace = "urn:oasis:names:tc:opendocument:xmlns:text:1.0"

    Public Sub New(ByVal chemin As String)
        fichier = chemin
    End Sub

    Public Function ExtractText() As String
        Dim contenu As XDocument
        Using archive As ZipArchive = ZipFile.OpenRead(fichier)
            Using flux As Stream = archive.GetEntry("content.xml").Open()
                contenu = XDocument.Load(flux)
            End Using
        End Using
        Dim paragraphes As New List(Of String)
        For Each p As XElement In contenu.Descendants()
            If p.Name = nsTexte + "p" OrElse p.Name = nsTexte + "h" Then
                paragraphes.Add(TexteDe(p))
            End If
        Next
        Return String.Join(vbLf, paragraphes)
    End Function

    ' A paragraph inside this one (in a note or a frame) is a line of its own, not part of this one.
    Private Function TexteDe(ByVal element As XElement) As String
        Dim resultat As String = ""
        For Each noeud As XNode In element.Nodes()
            If TypeOf noeud Is XText Then
                resultat &= CType(noeud, XText).Value
            Else
                Dim e As XElement = CType(noeud, XElement)
                If e.Name = nsTexte + "tab" Then
                    resultat &= vbTab
                ElseIf e.Name = nsTexte + "line-break" Then
                    resultat &= vbLf
                ElseIf e.Name = nsTexte + "s" Then
                    ' text:s stands for c spaces (1 when c is missing).
                    resultat &= Space(If(CType(e.Attribute(nsTexte + "c"), Integer?), 1))
                ElseIf e.Name <> nsTexte + "p" AndAlso e.Name <> nsTexte + "h" Then
                    resultat &= TexteDe(e)
                End If
            End If
        Next
        Return resultat
    End Function
End Class
