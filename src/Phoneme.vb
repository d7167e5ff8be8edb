Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' Dialogue "Sons : série1" : une case et un bouton de couleur par son. Il garde aussi les couleurs
''' de tous les dialogues de sons et de lettres (Couleurs.dat) et la sélection des sons.
''' </summary>
Public Class Phoneme

    ''' <summary>
    ''' Comme dans Phoneme2, le bouton des lettres muettes reprend MuettesDefaut à l'ouverture.
    ''' </summary>
    Private Sub Phoneme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CouleurMuette.BackColor = MuettesDefaut
    End Sub

    ''' <summary>
    ''' Un seul gestionnaire pour les boutons de couleur : la couleur choisie reste sur le bouton.
    ''' </summary>
    Private Sub Couleur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CouleurA.Click, CouleurAI.Click,
        CouleurAN.Click, CouleurB.Click, CouleurCH.Click, CouleurD.Click, CouleurE.Click, CouleurET.Click, CouleurF.Click,
        CouleurG.Click, CouleurGN.Click, CouleurI.Click, CouleurIEN.Click, CouleurAIL.Click, CouleurIN.Click, CouleurING.Click,
        CouleurION.Click, CouleurJ.Click, CouleurK.Click, CouleurL.Click, CouleurM.Click, CouleurN.Click, CouleurO.Click,
        CouleurOI.Click, CouleurOIN.Click, CouleurON.Click, CouleurOU.Click, CouleurP.Click, CouleurR.Click, CouleurS.Click,
        CouleurT.Click, CouleurU.Click, CouleurUN.Click, CouleurV.Click, CouleurZ.Click
        Dim Cpa As New ColorDialog
        If Cpa.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sender.BackColor = Cpa.Color
        End If
    End Sub

    ''' <summary>
    ''' Comme dans Phoneme2, la couleur des lettres muettes va aussi à MuettesDefaut et à la palette.
    ''' </summary>
    Private Sub CouleurMuette_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CouleurMuette.Click
        Dim Cpa As New ColorDialog
        If Cpa.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CouleurMuette.BackColor = Cpa.Color
            MuettesDefaut = CouleurMuette.BackColor
            Palette.Muette.BackColor = MuettesDefaut
        End If
    End Sub

    ''' <summary>
    ''' Une case cochée a son texte en rouge, comme dans Phoneme2.
    ''' </summary>
    Private Sub Case_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxA.CheckedChanged,
        CheckBoxAi.CheckedChanged, CheckBoxAn.CheckedChanged, CheckBoxB.CheckedChanged, CheckBoxCh.CheckedChanged,
        CheckBoxD.CheckedChanged, CheckBoxEu.CheckedChanged, CheckBoxEz.CheckedChanged, CheckBoxF.CheckedChanged,
        CheckBoxG.CheckedChanged, CheckBoxGn.CheckedChanged, CheckBoxI.CheckedChanged, CheckBoxIen.CheckedChanged,
        CheckBoxIl.CheckedChanged, CheckBoxIn.CheckedChanged, CheckBoxIng.CheckedChanged, CheckBoxIon.CheckedChanged,
        CheckBoxJ.CheckedChanged, CheckBoxK.CheckedChanged, CheckBoxL.CheckedChanged, CheckBoxM.CheckedChanged,
        CheckBoxN.CheckedChanged, CheckBoxO.CheckedChanged, CheckBoxOi.CheckedChanged, CheckBoxOin.CheckedChanged,
        CheckBoxOn.CheckedChanged, CheckBoxOu.CheckedChanged, CheckBoxP.CheckedChanged, CheckBoxR.CheckedChanged,
        CheckBoxS.CheckedChanged, CheckBoxT.CheckedChanged, CheckBoxU.CheckedChanged, CheckBoxUn.CheckedChanged,
        CheckBoxV.CheckedChanged, CheckBoxZ.CheckedChanged, CheckBoxMuette.CheckedChanged, col.CheckedChanged,
        Surligne.CheckedChanged, gras.CheckedChanged, souligne.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = Color.Red
        Else
            sender.ForeColor = Color.Black
        End If
    End Sub

    Private Sub BtnDeselectionner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDeselectionner.Click
        For Each choix As CheckBox In controles("CheckBox", Me)
            choix.Checked = False
        Next
        gras.Checked = False
        col.Checked = False
        souligne.Checked = False
    End Sub

    Private Sub EnregistrerConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerConfig.Click
        enregistrerCouleur("")
    End Sub

    Private Sub ChargerCouleur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChargerCouleur.Click
        afficherCouleur("")
    End Sub

    Private Sub EnregistrerSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerSelection.Click
        EnregisterSelectionSon()
    End Sub

    Private Sub ChargerSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChargerSelection.Click
        ChargerSelectionSon()
    End Sub

    ''' <summary>
    ''' Les contrôles dont le nom commence par prefixe, dans l'ordre du concepteur : cet ordre est
    ''' celui des fichiers de couleurs et de sélection.
    ''' </summary>
    Private Function controles(ByVal prefixe As String, ByVal ParamArray formes() As Control) As List(Of Control)
        Dim liste As New List(Of Control)
        For Each forme In formes
            For Each c As Control In forme.Controls
                If c.Name.StartsWith(prefixe) Then liste.Add(c)
                liste.AddRange(controles(prefixe, c))
            Next
        Next
        Return liste
    End Function

    ''' <summary>
    ''' Écrit la couleur de chaque bouton de couleur de Phoneme, Phoneme2 et BtLettres, comme
    ''' Preferences.dat : une List(Of String) de ColorTranslator.ToHtml. Sans nom de fichier, on le
    ''' demande.
    ''' </summary>
    Public Sub enregistrerCouleur(ByVal fichier As String)
        If fichier = "" Then
            Dim dialogue As New SaveFileDialog With {.Filter = "Couleurs (*.dat)|*.dat"}
            If dialogue.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            fichier = dialogue.FileName
        End If
        Try
            Dim couleurs As New List(Of String)
            For Each bouton In controles("Couleur", Me, Phoneme2, BtLettres)
                couleurs.Add(ColorTranslator.ToHtml(bouton.BackColor))
            Next
            Using fileStreamOut As New FileStream(fichier, FileMode.Create)
                Dim binFormatter As New BinaryFormatter
                binFormatter.Serialize(fileStreamOut, couleurs)
            End Using
        Catch erreur As Exception
            MsgBox("Une erreur est survenue lors de l'écriture du fichier de couleur : " + vbCrLf + erreur.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Relit un fichier écrit par enregistrerCouleur : chaque couleur lue remplace celle du bouton.
    ''' </summary>
    Public Sub afficherCouleur(ByVal fichier As String)
        If fichier = "" Then
            Dim dialogue As New OpenFileDialog With {.Filter = "Couleurs (*.dat)|*.dat"}
            If dialogue.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            fichier = dialogue.FileName
        End If
        Try
            Using fileStreamIn As New FileStream(fichier, FileMode.Open)
                Dim binFormatter As New BinaryFormatter With {.Binder = New Editeur.PreferencesBinder()}
                Dim couleurs As List(Of String) = CType(binFormatter.Deserialize(fileStreamIn), List(Of String))
                Dim boutons = controles("Couleur", Me, Phoneme2, BtLettres)
                For i = 0 To Math.Min(couleurs.Count, boutons.Count) - 1
                    boutons(i).BackColor = ColorTranslator.FromHtml(couleurs(i))
                Next
            End Using
        Catch erreur As Exception
            MsgBox("Une erreur est survenue lors de la lecture du fichier de couleur : " + vbCrLf + erreur.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Écrit à côté du programme quels sons de Phoneme et de Phoneme2 sont cochés.
    ''' </summary>
    Public Sub EnregisterSelectionSon()
        Try
            Dim selection As New List(Of String)
            For Each choix As CheckBox In controles("CheckBox", Me, Phoneme2)
                selection.Add(choix.Checked)
            Next
            Using fileStreamOut As New FileStream(applicationPath + "\SelectionSons.dat", FileMode.Create)
                Dim binFormatter As New BinaryFormatter
                binFormatter.Serialize(fileStreamOut, selection)
            End Using
        Catch erreur As Exception
            MsgBox("Une erreur est survenue lors de l'écriture de la sélection : " + vbCrLf + erreur.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recoche les sons enregistrés par EnregisterSelectionSon ; sans fichier, rien ne change.
    ''' </summary>
    Public Sub ChargerSelectionSon()
        Dim fichier As String = applicationPath + "\SelectionSons.dat"
        If Not File.Exists(fichier) Then Exit Sub
        Try
            Using fileStreamIn As New FileStream(fichier, FileMode.Open)
                Dim binFormatter As New BinaryFormatter With {.Binder = New Editeur.PreferencesBinder()}
                Dim selection As List(Of String) = CType(binFormatter.Deserialize(fileStreamIn), List(Of String))
                Dim cases = controles("CheckBox", Me, Phoneme2)
                For i = 0 To Math.Min(selection.Count, cases.Count) - 1
                    CType(cases(i), CheckBox).Checked = CBool(selection(i))
                Next
            End Using
        Catch erreur As Exception
            MsgBox("Une erreur est survenue lors de la lecture de la sélection : " + vbCrLf + erreur.Message)
        End Try
    End Sub
End Class
