Public Class EspacementMots

    Private Sub EspacementMots_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NombreEspaces.Value = EspacementMot
    End Sub

    ''' <summary>
    ''' EspacementMot 1 to 4 gives Espace 0 to 3 spaces, as lecturePreferences maps them: Editeur
    ''' adds Espace before each typed space. EspacementMot is saved with the preferences.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        EspacementMot = CInt(NombreEspaces.Value)
        Espace = Space(EspacementMot - 1)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
