Imports System.IO

Public Class SetUpMotsOutil

    Private Sub SetUpMotsOutil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxMots.Lines = liste_outils.ToArray()
        ' A caret at the start rather than the whole list selected, which the first key would replace.
        TextBoxMots.Select(0, 0)
    End Sub

    ''' <summary>
    ''' The non-empty lines become liste_outils and are written to MotsOutils.txt beside the
    ''' program, where Editeur reads them at the next start.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        liste_outils.Clear()
        For Each ligne As String In TextBoxMots.Lines
            If ligne.Trim() <> "" Then
                liste_outils.Add(ligne.Trim())
            End If
        Next
        Try
            File.WriteAllLines(applicationPath + "\MotsOutils.txt", liste_outils)
        Catch erreur As Exception
            MsgBox("Une erreur est survenue lors de l'écriture du fichier de mots outils : " + vbCrLf + erreur.Message)
        End Try
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
