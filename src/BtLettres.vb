''' <summary>
''' Dialogue "Lettres" : une case et un bouton de couleur par lettre ; traitementLettres colore
''' ensuite les lettres cochées.
''' </summary>
Public Class BtLettres

    ''' <summary>
    ''' Un seul gestionnaire pour les boutons de couleur : la couleur choisie reste sur le bouton.
    ''' </summary>
    Private Sub Couleur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurA.Click, CouleurB.Click,
        CouleurC.Click, CouleurD.Click, CouleurE.Click, CouleurF.Click, CouleurG.Click, CouleurH.Click, CouleurI.Click,
        CouleurJ.Click, CouleurK.Click, CouleurL.Click, CouleurM.Click, CouleurN.Click, CouleurO.Click, CouleurP.Click,
        CouleurQ.Click, CouleurR.Click, CouleurS.Click, CouleurT.Click, CouleurU.Click, CouleurV.Click, CouleurW.Click,
        CouleurX.Click, CouleurY.Click, CouleurZ.Click
        Dim Cpa As New ColorDialog
        If Cpa.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sender.BackColor = Cpa.Color
        End If
    End Sub

    ''' <summary>
    ''' Une case cochée a son texte en rouge, comme dans Phoneme2.
    ''' </summary>
    Private Sub Case_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxA.CheckedChanged,
        CheckBoxB.CheckedChanged, CheckBoxC.CheckedChanged, CheckBoxD.CheckedChanged, CheckBoxE.CheckedChanged,
        CheckBoxF.CheckedChanged, CheckBoxG.CheckedChanged, CheckBoxH.CheckedChanged, CheckBoxI.CheckedChanged,
        CheckBoxJ.CheckedChanged, CheckBoxK.CheckedChanged, CheckBoxL.CheckedChanged, CheckBoxM.CheckedChanged,
        CheckBoxN.CheckedChanged, CheckBoxO.CheckedChanged, CheckBoxP.CheckedChanged, CheckBoxQ.CheckedChanged,
        CheckBoxR.CheckedChanged, CheckBoxS.CheckedChanged, CheckBoxT.CheckedChanged, CheckBoxU.CheckedChanged,
        CheckBoxV.CheckedChanged, CheckBoxW.CheckedChanged, CheckBoxX.CheckedChanged, CheckBoxY.CheckedChanged,
        CheckBoxZ.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.Red
        Else
            sender.ForeColor = Color.Black
        End If
    End Sub
End Class
