''' <summary>
''' Searches the text of Editeur's RichTextBox1 for txtSearchWord, one match per Find Next click.
''' The checkboxes and RBHaut become RichTextBoxFinds flags, and the current selection sets where
''' the search starts, so each found match is selected and becomes the next starting point.
''' </summary>
Public Class Chercher

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' Flags combine with Or; for example, case and RBHaut checked gives MatchCase Or Reverse.
    ''' </summary>
    Function SetSearchMode() As RichTextBoxFinds
        Dim mode As RichTextBoxFinds = RichTextBoxFinds.None

        If chkCase.Checked Then
            mode = mode Or RichTextBoxFinds.MatchCase
        End If

        If chkWord.Checked Then
            mode = mode Or RichTextBoxFinds.WholeWord
        End If


        If RBHaut.Checked Then
            mode = mode Or RichTextBoxFinds.Reverse
        End If

        Return mode

    End Function
    Private Sub bttnFindNext_Click(sender As Object, e As EventArgs) Handles bttnFindNext.Click
        Dim indexPos, startingPos, searchLimit As Integer

        Dim searchMode As RichTextBoxFinds = SetSearchMode()

        ' Upward searches from 0 to SelectionStart with Reverse, so the nearest earlier match is
        ' found.
        If RBHaut.Checked Then
            startingPos = 0
            searchLimit = Editeur.RichTextBox1.SelectionStart
        Else
            ' Starting past the selection skips the match already selected.
            startingPos = Editeur.RichTextBox1.SelectionStart + Editeur.RichTextBox1.SelectionLength
            searchLimit = Editeur.RichTextBox1.TextLength
        End If


        indexPos = Editeur.RichTextBox1.Find(txtSearchWord.Text, startingPos, searchLimit, searchMode)

        If indexPos = -1 Then MsgBox("Il n'y a plus de correspondance") : Exit Sub

        Editeur.RichTextBox1.Select(indexPos, txtSearchWord.Text.Length)
        ' Keeps the highlight visible while this dialog has focus.
        Editeur.RichTextBox1.HideSelection = False
        Editeur.RichTextBox1.ScrollToCaret()
    End Sub

End Class
