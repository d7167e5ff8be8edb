Public Class Fermeture_Enregistrement

    ''' <summary>
    ''' Saves through Editeur's own Enregistrer menu (RTF file dialog), which resets Modified
    ''' once the file is written.
    ''' </summary>
    Private Sub Oui_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Oui_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes
        Editeur.EnregistrerToolStripMenuItem.PerformClick()
        Me.Close()
    End Sub

    Private Sub Non_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Non_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

End Class
