''' <summary>
''' Valeurs partagées par l'éditeur, les préférences, les dialogues et les modules de coloriage.
''' </summary>
Module VariablesGlobales
    Public PoliceDefaut As String
    Public TaillePDefaut As Single
    Public Syllabe1Defaut, Syllabe2Defaut, MuettesDefaut As Color
    Public Ligne1Defaut, Ligne2Defaut, Ligne3Defaut As Color
    Public SyllabeGras, fond, EchoOn, EchocaracOn, SuspendreEchoCar, LectureOn, voixOK As Boolean
    Public EspacementLigne, EspacementMot, vitesseLecture, volumeLecture, SyllabeCF As Integer
    Public Voix, Voixcar As String
    Public Espace As String = ""
    Public applicationPath As String
    Public liste_outils As List(Of String)
    Public Mots As String()
    Public placeMots As Integer()
    Public monDoc, monWord As Object
End Module
