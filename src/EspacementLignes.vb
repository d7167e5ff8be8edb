Imports System.Text.RegularExpressions

Public Class EspacementLignes

    Private Sub EspacementLignes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioSimple.Checked = (EspacementLigne = 20)
        RadioUnEtDemi.Checked = (EspacementLigne = 30)
        RadioDouble.Checked = (EspacementLigne = 40)
    End Sub

    ''' <summary>
    ''' EspacementLigne is the spacing in twentieths of a line (20 single, 30 one and a half, 40
    ''' double). It is applied to the text now and saved with the preferences.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If RadioSimple.Checked Then EspacementLigne = 20
        If RadioUnEtDemi.Checked Then EspacementLigne = 30
        If RadioDouble.Checked Then EspacementLigne = 40
        RTFspacing(EspacementLigne)
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Gives every paragraph of Editeur.RichTextBox1 a spacing of espacement / 20 lines: the RTF
    ''' of the box gets \sl (espacement * 12 twips, 240 being one line) \slmult1 after each \pard,
    ''' in place of any spacing it had, and is loaded back, so text and formatting are kept.
    ''' </summary>
    Public Sub RTFspacing(ByVal espacement As Integer)
        Dim boite As RichTextBox = Editeur.RichTextBox1
        Dim debut As Integer = boite.SelectionStart
        Dim longueur As Integer = boite.SelectionLength
        Dim modifie As Boolean = boite.Modified
        Dim nbCaracteres As Integer = boite.TextLength

        SuspendreEchoCar = True
        boite.Rtf = RtfEspace(boite.Rtf, espacement)
        ' Mono writes a \par after the last paragraph and reads it back as one more line.
        If boite.TextLength > nbCaracteres Then
            boite.Select(nbCaracteres, boite.TextLength - nbCaracteres)
            boite.SelectedText = ""
        End If
        boite.Select(debut, longueur)
        boite.Modified = modifie
        SuspendreEchoCar = False
    End Sub

    Private Function RtfEspace(ByVal rtf As String, ByVal espacement As Integer) As String
        ' The space that may follow a removed control word stays, to end the one before it.
        rtf = Regex.Replace(rtf, "\\sl(mult)?-?\d+", "")
        Return Regex.Replace(rtf, "\\pard(?![a-z])", "\pard\sl" & (espacement * 12) & "\slmult1")
    End Function

End Class
