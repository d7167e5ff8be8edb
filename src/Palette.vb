''' <summary>
''' Floating palette that colors text in Editeur.RichTextBox1: each color button copies its own
''' BackColor into the box's SelectionColor, which colors the selected text or the text typed next
''' at the caret. Each click then collapses the selection and returns focus to the editor so typing
''' can go on. On load, three buttons take their colors from the Defaut values, while Noir keeps its
''' own. One toolbar button swaps between a tall vertical strip and a wide horizontal bar.
''' </summary>
Public Class Palette

    Private Sub Palette_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Syllabe1.BackColor = Syllabe1Defaut
        Syllabe2.BackColor = Syllabe2Defaut
        Muette.BackColor = MuettesDefaut
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ' A toolbar wider than 60 is taken as the horizontal layout, so the window switches to 65
        ' by 203 and vertical stacking; otherwise it goes back to 200 by 81 and horizontal
        ' stacking.
        If ToolStrip1.Width > 60 Then
            Me.Width = 65 : Me.Height = 203 : ToolStrip1.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
        Else
            Me.Width = 200 : Me.Height = 81 : ToolStrip1.LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow
        End If
    End Sub

    Private Sub Syllabe1_Click(sender As Object, e As EventArgs) Handles Syllabe1.Click
        Editeur.RichTextBox1.SelectionColor = Syllabe1.BackColor
        Editeur.RichTextBox1.SelectionLength = 0 'on vire la sélection faute de quoi le backcolor imprime... mais n'imprime pas dans le RTB !
        Editeur.RichTextBox1.Focus()
    End Sub

    Private Sub Syllabe2_Click(sender As Object, e As EventArgs) Handles Syllabe2.Click
        Editeur.RichTextBox1.SelectionColor = Syllabe2.BackColor
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    Private Sub Muette_Click(sender As Object, e As EventArgs) Handles Muette.Click
        Editeur.RichTextBox1.SelectionColor = Muette.BackColor
        Editeur.RichTextBox1.SelectionLength = 0
        Editeur.RichTextBox1.Focus()
    End Sub

    Private Sub Palette_MouseEnter(sender As Object, e As EventArgs) Handles MyBase.MouseEnter
        ' The palette takes focus when the pointer enters it, and each color click hands focus
        ' back to the editor.
        Me.Focus()
    End Sub

    Private Sub Noir_Click(sender As Object, e As EventArgs) Handles Noir.Click
        Editeur.RichTextBox1.SelectionColor = Noir.BackColor
        Editeur.RichTextBox1.SelectionLength = 0 'pourquoi ? Parce que c'est Word qui n'enlève pas la sélection, mais pas moi !!!
        Editeur.RichTextBox1.Focus()
    End Sub
End Class
