' Find-and-replace dialog that works on the text of Editeur.RichTextBox1, driven by its case,
' whole-word and direction options. SetSearchMode turns those options into Find flags for both
' search handlers. Each search takes its range from the editor's current selection, so a search
' continues from the last match. Replace acts on whatever is selected, so it relies on an earlier
' find.
Imports System.Windows.Forms

Public Class ChercherRemplacerDG

    'Fermer le dialogue
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    'Créer un objet RichTextBoxFinds en fonction des boutons options activés pour la recherche
    Function SetSearchMode() As RichTextBoxFinds
        ' With no option checked the result stays None, which means a forward, case-insensitive
        ' search that also matches inside words.
        Dim searchMode As System.Windows.Forms.RichTextBoxFinds = RichTextBoxFinds.None
        If chkCase.Checked() Then
            searchMode = searchMode Or RichTextBoxFinds.MatchCase
        End If
        If chkWord.Checked() Then
            searchMode = searchMode Or RichTextBoxFinds.WholeWord
        End If
        If RBHaut.Checked() Then
            searchMode = searchMode Or RichTextBoxFinds.Reverse
        End If
        Return searchMode
    End Function
    '
    '-------------------------------------------------------------------------------- Bouton chercher suivant
    Private Sub bttnFindNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnFindNext.Click
        Dim index As Integer
        Dim startIndex As Integer = 0
        Dim endIndex As Integer = 0

        Dim searchMode As System.Windows.Forms.RichTextBoxFinds = SetSearchMode()
        ' An upward search covers 0 up to the caret, and the Reverse flag makes it return the
        ' nearest match before the caret; a downward search starts just after the selection so the
        ' current match is skipped, e.g. selection at 10 with length 3 searches from 13 to
        ' TextLength.
        If RBHaut.Checked() = True Then
            startIndex = 0
            endIndex = Editeur.RichTextBox1.SelectionStart
        Else
            startIndex = Editeur.RichTextBox1.SelectionStart + Editeur.RichTextBox1.SelectionLength
            endIndex = Editeur.RichTextBox1.TextLength
        End If
        
        index = Editeur.RichTextBox1.Find(txtSearchWord.Text, startIndex, endIndex, searchMode)
        If index = -1 Then
            MsgBox("Il n'y a plus de correspondance")
        Else
            Editeur.RichTextBox1.Select(index, txtSearchWord.Text.Length())
            ' This keeps the match highlighted while focus remains on the dialog.
            Editeur.RichTextBox1.HideSelection = False
            Editeur.RichTextBox1.ScrollToCaret()
        End If
    End Sub
    '
    '---------------------------------------------------------------------------- Bouton remplacer
    Private Sub bttnReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnReplace.Click
        ' Whatever text is selected is overwritten, whether or not it matches the search word.
        Editeur.RichTextBox1.SelectedText = txtSearchReplace.Text
    End Sub
    '
    '---------------------------------------------------------------------------- Bouton remplacer tout
    ' (utilise les même mécanismes de recherche)
    Private Sub bttnReplaceAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnReplaceAll.Click
        Dim index As Integer = 0
        ' The loop stops once Find returns -1, and each pass searches from the selection left by
        ' the previous pass.
        While index <> -1
            Dim startIndex As Integer = 0
            Dim endIndex As Integer = 0
            Dim searchMode As System.Windows.Forms.RichTextBoxFinds = SetSearchMode()
            If RBHaut.Checked() = True Then
                startIndex = 0
                endIndex = Editeur.RichTextBox1.SelectionStart
            Else
                startIndex = Editeur.RichTextBox1.SelectionStart + Editeur.RichTextBox1.SelectionLength
                endIndex = Editeur.RichTextBox1.TextLength
            End If

            index = Editeur.RichTextBox1.Find(txtSearchWord.Text, startIndex, endIndex, searchMode)
            If index <> -1 Then
                Editeur.RichTextBox1.Select(index, txtSearchWord.Text.Length())
                Editeur.RichTextBox1.SelectedText = txtSearchReplace.Text
                ' Selecting the inserted text moves the next downward range past it, e.g.
                ' replacing "a" with "aa" at 5 selects 5–7, so searching resumes at 7.
                Editeur.RichTextBox1.Select(index, txtSearchReplace.Text.Length())
                Editeur.RichTextBox1.ScrollToCaret()
            End If
        End While
    End Sub

End Class
