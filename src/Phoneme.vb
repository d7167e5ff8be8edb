' SQUELETTE : la série1 de sons (issue 4) le remplace.
Public Class Phoneme
    Inherits Form
    Friend WithEvents CheckBoxA As New CheckBox
    Friend WithEvents CheckBoxAi As New CheckBox
    Friend WithEvents CheckBoxAn As New CheckBox
    Friend WithEvents CheckBoxB As New CheckBox
    Friend WithEvents CheckBoxCh As New CheckBox
    Friend WithEvents CheckBoxD As New CheckBox
    Friend WithEvents CheckBoxEu As New CheckBox
    Friend WithEvents CheckBoxEz As New CheckBox
    Friend WithEvents CheckBoxF As New CheckBox
    Friend WithEvents CheckBoxG As New CheckBox
    Friend WithEvents CheckBoxGn As New CheckBox
    Friend WithEvents CheckBoxI As New CheckBox
    Friend WithEvents CheckBoxIen As New CheckBox
    Friend WithEvents CheckBoxIl As New CheckBox
    Friend WithEvents CheckBoxIn As New CheckBox
    Friend WithEvents CheckBoxIng As New CheckBox
    Friend WithEvents CheckBoxIon As New CheckBox
    Friend WithEvents CheckBoxJ As New CheckBox
    Friend WithEvents CheckBoxK As New CheckBox
    Friend WithEvents CheckBoxL As New CheckBox
    Friend WithEvents CheckBoxM As New CheckBox
    Friend WithEvents CheckBoxN As New CheckBox
    Friend WithEvents CheckBoxO As New CheckBox
    Friend WithEvents CheckBoxOi As New CheckBox
    Friend WithEvents CheckBoxOin As New CheckBox
    Friend WithEvents CheckBoxOn As New CheckBox
    Friend WithEvents CheckBoxOu As New CheckBox
    Friend WithEvents CheckBoxP As New CheckBox
    Friend WithEvents CheckBoxR As New CheckBox
    Friend WithEvents CheckBoxS As New CheckBox
    Friend WithEvents CheckBoxT As New CheckBox
    Friend WithEvents CheckBoxU As New CheckBox
    Friend WithEvents CheckBoxUn As New CheckBox
    Friend WithEvents CheckBoxV As New CheckBox
    Friend WithEvents CheckBoxZ As New CheckBox
    Friend WithEvents CouleurA As New Button
    Friend WithEvents CouleurAI As New Button
    Friend WithEvents CouleurAIL As New Button
    Friend WithEvents CouleurAN As New Button
    Friend WithEvents CouleurB As New Button
    Friend WithEvents CouleurCH As New Button
    Friend WithEvents CouleurD As New Button
    Friend WithEvents CouleurE As New Button
    Friend WithEvents CouleurET As New Button
    Friend WithEvents CouleurF As New Button
    Friend WithEvents CouleurG As New Button
    Friend WithEvents CouleurGN As New Button
    Friend WithEvents CouleurI As New Button
    Friend WithEvents CouleurIEN As New Button
    Friend WithEvents CouleurIN As New Button
    Friend WithEvents CouleurING As New Button
    Friend WithEvents CouleurION As New Button
    Friend WithEvents CouleurJ As New Button
    Friend WithEvents CouleurK As New Button
    Friend WithEvents CouleurL As New Button
    Friend WithEvents CouleurM As New Button
    Friend WithEvents CouleurMuette As New Button
    Friend WithEvents CouleurN As New Button
    Friend WithEvents CouleurO As New Button
    Friend WithEvents CouleurOI As New Button
    Friend WithEvents CouleurOIN As New Button
    Friend WithEvents CouleurON As New Button
    Friend WithEvents CouleurOU As New Button
    Friend WithEvents CouleurP As New Button
    Friend WithEvents CouleurR As New Button
    Friend WithEvents CouleurS As New Button
    Friend WithEvents CouleurT As New Button
    Friend WithEvents CouleurU As New Button
    Friend WithEvents CouleurUN As New Button
    Friend WithEvents CouleurV As New Button
    Friend WithEvents CouleurZ As New Button
    Friend WithEvents col As New RadioButton
    Friend WithEvents gras As New CheckBox
    Friend WithEvents souligne As New CheckBox
    Public Sub enregistrerCouleur(ByVal fichier As String)
    End Sub
    Public Sub afficherCouleur(ByVal fichier As String)
    End Sub
    Public Sub EnregisterSelectionSon()
    End Sub
    Public Sub ChargerSelectionSon()
    End Sub
End Class
