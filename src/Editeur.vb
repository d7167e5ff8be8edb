Imports System.IO
Imports System.IO.Compression
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports System.Threading
Imports DordeRo.Syllabe

Public Class Editeur
    Dim PageSettings As Printing.PageSettings
    Dim PrinterSettings As Printing.PrinterSettings
    Dim indentation As Integer
    Dim m_nFirstCharOnPage As Integer
    Dim surlignage As Color
    Dim arguments As String()


    ''' <summary>
    ''' Both this handler and Editeur_FormClosing handle FormClosing, so both run on every close.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal _
    e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        Try
            'quand le formulaire est fermé                
            '------enregistrement du fichier avant fermeture si demandé
            If RichTextBox1.Modified = True Then
                Fermeture_Enregistrement.ShowDialog()
            End If

            If monDoc IsNot Nothing Then
                monDoc = Nothing
            End If

            If monWord IsNot Nothing Then
                monWord = Nothing
            End If

            ' The second collect-and-wait pass frees objects whose finalizers ran in the first
            ' pass, so released COM references are let go before exit.
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()
        Catch ex As Exception 'Traitement en cas d'erreur.

        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' on charge les données et lance les vérifications

        ' On charge le fichier listant les mots outils par defaut pour syllabiser et couleur
        applicationPath = My.Application.Info.DirectoryPath
        liste_outils = New List(Of String)
        ' The list must exist first, since the reader only appends to it.
        lectureFichierMotsOutils(applicationPath + "\MotsOutils.txt")
        'On charge les préférences par defaut pour la police, couleur etc. Si le fichier n'est pas présent, on prend les valeurs par défaut
        lecturePreferences(applicationPath + "\Preferences.dat")
        'on charge le fichier couleur
        lectureCouleur(applicationPath + "\Couleurs.dat")

        'On met tout en ordre pour démarrer
        RichTextBox1.Location = New Point(10, RichTextBox1.Location.Y)
        RichTextBox1.Width = Me.Size.Width - 40
        RichTextBox1.DetectUrls = False
        RichTextBox1.SelectionBackColor = Color.White
        RichTextBox1.Select(0, 0)
        indentation = 0
        surlignage = Color.Yellow
        ' This must come after lecturePreferences, which sets EspacementLigne.
        EspacementLignes.RTFspacing(EspacementLigne)
        EchoOn = False
        EchocaracOn = False
        SuspendreEchoCar = False
        BoutonEchoMot.Visible = True
        BoutonEchoMotOff.Visible = False
        BoutonEchoCarOn.Visible = True
        BoutonEchoCarOff.Visible = False


        Try
            'on démarre l'echo à partir de la barre menu (on vérifie que Microsoft Hortense est installé)
            Son.DemarrerEcho()
            ' voixOK gates reading on right-click. When DemarrerEcho throws, the sound buttons are
            ' hidden instead.
            voixOK = True
        Catch ex As Exception
            BoutonSon.Visible = False
            BoutonEchoMot.Visible = False
            BoutonEchoMotOff.Visible = False
            voixOK = False
        End Try

        'on vérifie que les touches echo caractère peuvent être lancees
        SapiVoix()
        ' An empty Voixcar after SapiVoix means no voice for character echo, so both of its
        ' buttons are hidden.
        If Voixcar = "" Then
            BoutonEchoCarOn.Visible = False
            BoutonEchoCarOff.Visible = False
        End If


        'si un fichier a été ouvert à partir du gestionnaire de fichier on le lance

        arguments = Environment.GetCommandLineArgs()
        ' arguments(0) is the program path. The first real argument is loaded as RTF, or as plain
        ' text when it ends in .txt.
        If arguments.Length > 1 Then
            RichTextBox1.LoadFile(arguments(1), If(LCase(Path.GetExtension(arguments(1))) = ".txt", RichTextBoxStreamType.PlainText, RichTextBoxStreamType.RichText))
        Else
            Me.RichTextBox1.Text = ""
        End If

    End Sub

    ' pour agrandir la fenêtre richtextbox en fonction de la taille de la fenêtre

    Private Sub Create_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        RichTextBox1.Width = Me.Size.Width - 40
        ' Anchoring only Top and Bottom leaves the horizontal position and width to this code: a
        ' margin of 10 on the left, and the width is the form width minus 40.
        RichTextBox1.Anchor = AnchorStyles.None
        RichTextBox1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom
        RichTextBox1.Location = New Point(10, RichTextBox1.Location.Y)

    End Sub
    Private Sub Create_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Me.RichTextBox1.Width = Me.Size.Width - 40
        Me.RichTextBox1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom
        RichTextBox1.Location = New Point(10, RichTextBox1.Location.Y)

    End Sub

#Region "Bouton Edition du menu"

    'Dans le menu Edition de la barre de menu ou avec les raccourcis claviers:
    'Copier, couper, coller, annuler, rétablir, sélctionner tout, rechercher, et rechercher remplacer
    'celles marquées DG sont dans ChercherRemplacerDG.vb'
    'ces commandes sont déjà implémentées par windows ; mais on active les boutons dans le menu et le raccourci
    '(par exemple Ctrl C pour copier)

    Private Sub CopierToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopierToolStripMenuItem.Click
        ' Clearing first means a failed copy leaves the clipboard empty rather than holding older
        ' content.
        My.Computer.Clipboard.Clear()

        Try
            RichTextBox1.Copy()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub CouperToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CouperToolStripMenuItem.Click
        My.Computer.Clipboard.Clear()
        Try
            ' SuspendreEchoCar makes TextChanged skip the spoken character echo. Every change made
            ' by code is wrapped in it so that only real typing is read aloud.
            SuspendreEchoCar = True
            RichTextBox1.Cut()
            SuspendreEchoCar = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CollerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CollerToolStripMenuItem.Click
        ' Only text is pasted from this menu. Images go through BoutonOuvrirImage.
        If My.Computer.Clipboard.ContainsText = True Then
            SuspendreEchoCar = True
            RichTextBox1.Paste()
            SuspendreEchoCar = False
        End If
    End Sub

    Private Sub AnnulerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnnulerToolStripMenuItem.Click
        RichTextBox1.Undo()
        RichTextBox1.Focus()
    End Sub

    Private Sub RétablirToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RétablirToolStripMenuItem.Click
        RichTextBox1.Redo()
        RichTextBox1.Focus()
    End Sub

    Private Sub SélectionnertoutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SélectionnertoutToolStripMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub
#End Region

#Region "Bouton Fichier du menu"


    Private Sub OuvrirToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OuvrirToolStripMenuItem.Click
        Ouvrir1_Click(sender, e)
    End Sub
    Private Sub EnregistrerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click
        Enregistrer1_Click(sender, e)
    End Sub
    Private Sub AProposToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AProposToolStripMenuItem.Click
        AboutBox1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each line, empty ones included, is appended. The list is never cleared here, so a second
    ''' call adds duplicates. A missing file leaves the list as it was.
    ''' </summary>
    Public Sub lectureFichierMotsOutils(ByVal fichier As String)
        ' cette fonction lit le fichier de mots outils pour réglage par défaut de la syllabation uniquement (sauf si modifié par le 'setup')
        Try
            If File.Exists(fichier) Then
                Dim reader As New StreamReader(fichier)
                Dim ligne As String
                Do While reader.Peek() >= 0
                    ligne = reader.ReadLine()
                    liste_outils.Add(ligne)
                Loop
                reader.Close()
            End If

        Catch erreur As Exception
            MsgBox("Une erreur est survenue lors de la lecture du fichier de mots outil : " + vbCrLf + erreur.Message)

        End Try

    End Sub


    Public Sub lectureCouleur(ByVal fichier As String)
        Try
            ' A missing colour file keeps the current colours.
            If Not File.Exists(fichier) Then
                Exit Sub
            End If
            ' dans cette fonction, on dit que si une couleur a déja eté choisie par default pour une lettre, on efface la couleur par défaut.
            'ainsi on assure qu'une lettre ou un son se voit attribuer une seule couleur
            phoneme.afficherCouleur(fichier)
        Catch erreur As Exception
            MsgBox("Une erreur est survenue lors de la lecture du fichier de couleur : " + vbCrLf + erreur.Message)
        End Try

    End Sub


    Private Sub MotsOutilsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MotsOutilsToolStripMenuItem.Click
        SetUpMotsOutil.ShowDialog()
    End Sub


    Private Sub NouveauToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NouveauToolStripMenuItem.Click
        RichTextBox1.Clear()
    End Sub

    Private Sub PréférencesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PréférencesToolStripMenuItem.Click
        Preference.ShowDialog()
    End Sub


    Public Sub parametreParDefaut()
        PoliceDefaut = "Arial"
        TaillePDefaut = 14.25
        Syllabe1Defaut = Color.Blue
        Syllabe2Defaut = Color.Red
        SyllabeGras = False
        MuettesDefaut = Color.Silver
        Ligne1Defaut = Color.Blue
        Ligne2Defaut = Color.Red
        Ligne3Defaut = Color.LimeGreen
        EspacementLigne = 30
        EspacementMot = 1
        Espace = ""
        RichTextBox1.Font = New Font("Arial", 14, FontStyle.Regular)
        Voix = "Microsoft Hortense Desktop"
        vitesseLecture = 0
        volumeLecture = 100
        fond = False
        SyllabeCF = 0
    End Sub


    Private Sub lecturePreferences(ByVal fichier As String)


        Try
            If Not File.Exists(fichier) Then
                parametreParDefaut()
                Exit Sub
            End If
            Dim fileStreamIn As New FileStream(fichier, FileMode.Open)
            Dim binFormatter As New BinaryFormatter
            ' The binder limits what the file may create. Any other type throws
            ' SerializationException, which is caught below and leads to the defaults. String() is
            ' allowed because List(Of String) stores its items in one.
            binFormatter.Binder = New PreferencesBinder()
            Try

                ' Désérialisation du tableau contenant les données préférence
                Dim preference As List(Of String) = CType(binFormatter.Deserialize(fileStreamIn), List(Of String))


                ' Indexes 0 to 15 must follow the order of the Add calls in
                ' sauvegarderPreferences. An older, shorter list throws on the first missing index
                ' and falls back to parametreParDefaut.
                PoliceDefaut = preference(0)
                TaillePDefaut = preference(1)

                Syllabe1Defaut = ColorTranslator.FromHtml(preference(2))
                Syllabe2Defaut = ColorTranslator.FromHtml(preference(3))

                MuettesDefaut = ColorTranslator.FromHtml(preference(4))
                Ligne1Defaut = ColorTranslator.FromHtml(preference(5))
                Ligne2Defaut = ColorTranslator.FromHtml(preference(6))
                Ligne3Defaut = ColorTranslator.FromHtml(preference(7))

                RichTextBox1.Font = New Font(PoliceDefaut, TaillePDefaut, FontStyle.Regular)
                Voix = preference(8)
                volumeLecture = preference(9)
                vitesseLecture = preference(10)
                fond = preference(11)
                EspacementLigne = preference(12)
                EspacementMot = preference(13)
                ' EspacementMot 1 to 4 maps to 0 to 3 extra spaces per typed space. Any other
                ' value leaves Espace as it was.
                If EspacementMot = 1 Then
                    Espace = ""
                End If
                If EspacementMot = 2 Then
                    Espace = " "
                End If
                If EspacementMot = 3 Then
                    Espace = "  "
                End If
                If EspacementMot = 4 Then
                    Espace = "   "
                End If

                SyllabeCF = preference(14)
                SyllabeGras = preference(15)
            Catch erreur As Exception
                MsgBox("Une erreur est survenue lors de la lecture du fichier de préférences : " + vbCrLf + erreur.Message)
                parametreParDefaut()


            Finally
                fileStreamIn.Close()

            End Try

        Catch erreur1 As UnauthorizedAccessException
            MsgBox("Impossible d'accéder au fichier de préférences : " + vbCrLf + erreur1.Message)
            End

        End Try


    End Sub

    Friend Class PreferencesBinder
        Inherits SerializationBinder

        ' n'autorise que les types attendus dans le fichier de préférences
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            If typeName = GetType(List(Of String)).FullName Then Return GetType(List(Of String))
            If typeName = GetType(String).FullName Then Return GetType(String)
            If typeName = GetType(String()).FullName Then Return GetType(String())
            Throw New SerializationException("Type non autorisé dans le fichier de préférences : " + typeName)
        End Function
    End Class

#End Region

#Region "Bouton Imprimer du menu:Imprimer, aperçu, mise en page"

    ''' <summary>
    ''' Print and print preview are separate jobs, and each one restarts from the first character.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        m_nFirstCharOnPage = 0
    End Sub
    ''' <summary>
    ''' FormatRange returns the first character that did not fit on the page. For a 5000-character
    ''' text, the pages might end at 2100, 4300 and 5000, and the third call stops the job.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim nTotalLength As Integer = RichTextBox1.TextLength
        'print the RTB contents a page at a time

        m_nFirstCharOnPage = MiseEnForme.FormatRange(False, e, m_nFirstCharOnPage, nTotalLength, RichTextBox1)

        If m_nFirstCharOnPage < nTotalLength Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub

    ''' <summary>
    ''' This is called once per job, after the last page.
    ''' </summary>
    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        'Finalizes printing by clearing the Formating Cache
        MiseEnForme.FormatRangeDone(RichTextBox1)
    End Sub

    Private Sub AperçuavantimpressionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AperçuavantimpressionToolStripMenuItem.Click
        'Standard Printpreview

        PrintDocument1.PrintController = Nothing
        PrintPreviewDialog1.ShowDialog()

    End Sub


    Private Sub ImprimerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImprimerToolStripMenuItem.Click

        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrintController = New Printing.StandardPrintController
            Me.PrintDocument1.Print()

        End If


    End Sub


    Private Sub MiseEnPageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MiseEnPageToolStripMenuItem.Click
        PageSetupDialog1.ShowDialog()
        ' The display is re-laid out to the new page width chosen in the dialog.
        modWYSIWYG.WYSIWYG_RTF(RichTextBox1, PrintDocument1)
        RichTextBox1.Refresh()
    End Sub

#End Region

#Region "bouton Edition du menut suite"
    Private Sub ChercherToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChercherToolStripMenuItem.Click
        Chercher.Show()
    End Sub

    Private Sub RemplacerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemplacerToolStripMenuItem.Click
        ChercherRemplacerDG.Show()
    End Sub
#End Region

#Region "bouton formatage du texte et autres dans la barre d'outil"

    ''' <summary>
    ''' The colour chosen is applied. On cancel nothing changes, so a selection of several
    ''' colours keeps them.
    ''' </summary>
    Private Sub ChangeFontColorButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeFontColorButton1.Click
        Dim ColorDlg As New ColorDialog()
        ColorDlg.Color = RichTextBox1.SelectionColor
        If ColorDlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        SuspendreEchoCar = True
        RichTextBox1.SelectionColor = ColorDlg.Color
        RichTextBox1.Refresh()
        RichTextBox1.Focus()
        SuspendreEchoCar = False
    End Sub

    Private Sub FontButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontButton1.Click
        Dim FontDlg As New FontDialog()
        Dim nompolice As String
        Dim taillepolice As String
        Dim string1 As String
        Dim indexname As Integer
        Dim indexsize As Integer
        Dim indexunits As Integer
        Dim tabSizeCar As Integer

        SuspendreEchoCar = True
        FontDlg.Font = RichTextBox1.SelectionFont
        ' On cancel nothing changes: a selection of several fonts has no SelectionFont, and the
        ' dialog's own font would be applied to all of it.
        If FontDlg.ShowDialog() <> DialogResult.OK Then
            SuspendreEchoCar = False
            Exit Sub
        End If

        ' Only the name and size are taken from the dialog. Any style chosen in the dialog is not
        ' passed on.
        string1 = FontDlg.Font.ToString
        indexname = string1.IndexOf("Name")
        indexsize = string1.IndexOf("Size")
        ' Font.ToString has the form "[Font: Name=Arial, Size=14.25, Units=3, ...]". Here "Name"
        ' is at 7 and "Size" at 19, so the name starts at 12 and has length 19 - 7 - 7 = 5, giving
        ' "Arial".
        nompolice = string1.Substring(indexname + 5, indexsize - 7 - indexname)
        tabSizeCar = indexsize + 5
        indexunits = string1.IndexOf("Units")
        ' With the same string, the size starts at 19 + 5 = 24, "Units" is at 31, and the length
        ' is 31 - 2 - 24 = 5, giving "14.25". The ", " before the next key is left out.
        taillepolice = string1.Substring(tabSizeCar, indexunits - 2 - tabSizeCar)


        MiseEnForme.SetSelectionFont(nompolice)
        MiseEnForme.SetSelectionSize(taillepolice)
        RichTextBox1.Refresh()
        RichTextBox1.Focus()
        SuspendreEchoCar = False

    End Sub

    Private Sub BoldButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BoldButton1.Click
        SuspendreEchoCar = True
        ' SelectionFont is Nothing when the selection mixes fonts. It is then replaced by the
        ' default font so there is a style to test and toggle.
        If RichTextBox1.SelectionFont Is Nothing Then
            RichTextBox1.SelectionFont = New Font(PoliceDefaut, TaillePDefaut, FontStyle.Regular)
        End If
        If RichTextBox1.SelectionFont.Bold Then
            MiseEnForme.SetSelectionBold(False)
        Else
            MiseEnForme.SetSelectionBold(True)
        End If
        RichTextBox1.Refresh()
        RichTextBox1.Focus()
        SuspendreEchoCar = False
    End Sub

    Private Sub ItalicButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItalicButton1.Click
        SuspendreEchoCar = True
        If RichTextBox1.SelectionFont Is Nothing Then
            RichTextBox1.SelectionFont = New Font(PoliceDefaut, TaillePDefaut, FontStyle.Regular)
        End If
        If RichTextBox1.SelectionFont.Italic Then
            MiseEnForme.SetSelectionItalic(False)
        Else
            MiseEnForme.SetSelectionItalic(True)
        End If
        RichTextBox1.Refresh()
        RichTextBox1.Focus()
        SuspendreEchoCar = False
    End Sub

    Private Sub SouligneButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SouligneButton1.Click
        SuspendreEchoCar = True
        If RichTextBox1.SelectionFont Is Nothing Then
            RichTextBox1.SelectionFont = New Font(PoliceDefaut, TaillePDefaut, FontStyle.Regular)
        End If
        If RichTextBox1.SelectionFont.Underline Then
            MiseEnForme.SetSelectionUnderlined(False)
        Else
            MiseEnForme.SetSelectionUnderlined(True)
        End If
        RichTextBox1.Refresh()
        RichTextBox1.Focus()
        SuspendreEchoCar = False
    End Sub

    Private Sub ChangeHighliterColorButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangeHighliterColorButton1.Click
        SuspendreEchoCar = True
        RichTextBox1.SelectionBackColor = surlignage
        ' HideSelection is False, so a selected range would hide the new background. Collapsing
        ' the selection shows the highlight at once.
        RichTextBox1.SelectionLength = 0
        RichTextBox1.Focus()
        SuspendreEchoCar = False
    End Sub

    Private Sub ChangerCouleurSurlignage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangerCouleurSurlignage1.Click
        Dim typeSurlignage As ColorDialog
        typeSurlignage = New ColorDialog()
        typeSurlignage.Color = surlignage
        typeSurlignage.ShowDialog()
        surlignage = typeSurlignage.Color
    End Sub


    Private Sub alignLeftButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alignLeftButton1.Click
        SuspendreEchoCar = True
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
        SuspendreEchoCar = False
    End Sub

    Private Sub AlignCenterButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlignCenterButton1.Click
        SuspendreEchoCar = True
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        SuspendreEchoCar = False
    End Sub

    Private Sub AlignRightButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlignRightButton1.Click
        SuspendreEchoCar = True
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Right
        SuspendreEchoCar = False
    End Sub


    Private Sub IndenteButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndenteButton1.Click
        SuspendreEchoCar = True
        ' indentation is one counter for the whole form, not read back from the paragraph. A click
        ' applies the counter in steps of 15, whatever the paragraph had before.
        indentation = indentation + 15
        RichTextBox1.SelectionIndent = indentation
        RichTextBox1.Focus()
        SuspendreEchoCar = False
    End Sub
    Private Sub NonIndenteButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NonIndenteButton1.Click
        SuspendreEchoCar = True
        ' The lower bound of 0 is kept only here, on decrease.
        indentation = indentation - 15
        If indentation < 0 Then indentation = 0
        RichTextBox1.SelectionIndent = indentation
        RichTextBox1.Focus()
        SuspendreEchoCar = False
    End Sub

    Private Sub ListePuce1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListePuce1.Click

        'activer ou désactiver la puce de la ligne courante
        'meme commande pour activer et desactiver
        SuspendreEchoCar = True
        If RichTextBox1.SelectionBullet = False Then
            RichTextBox1.SelectionBullet = True
        Else
            RichTextBox1.SelectionBullet = False
        End If
        SuspendreEchoCar = False
    End Sub

#End Region
#Region "barre d'outils bouton fichier et son"
    Private Sub Enregistrer1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer1.Click
        Dim dialog As New SaveFileDialog
        dialog.DefaultExt = "*.rtf"
        dialog.Filter = "RTF Files|*.rtf"
        ' Modified is reset only after a save, so the closing prompt no longer fires for this
        ' text.
        If dialog.ShowDialog = DialogResult.OK And dialog.FileName.Length > 0 Then

            RichTextBox1.SaveFile(dialog.FileName)
            RichTextBox1.Modified = False

        End If

    End Sub

    Private Sub Ouvrir1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ouvrir1.Click

        Dim dialog As New OpenFileDialog
        Dim monProc As New System.Diagnostics.Process
        dialog.Filter = "Texte|*.rtf;*.txt;*.pdf;*.docx;*.odt;"
        'on filtre les fichiers qui ont les extensions rtf, txt pdf docx odt pour l'ouverture
        If dialog.ShowDialog = DialogResult.OK And dialog.FileName.Length > 0 Then

            SuspendreEchoCar = True

            '----Initialisation, mise a jour de la date mise a jour------------
            Dim fich As String = dialog.FileName
            ' These are the last four characters, for example ".txt", ".pdf" or ".odt", but "docx"
            ' has no dot, which is why the Word branch tests "docx". They are put in lower case, so
            ' "COURS.PDF" opens as ".pdf".
            Dim ext As String = LCase(Mid(fich, fich.Length - 3))
            ' This is the first backslash, not the last. For "C:\Docs\cours.pdf" the index is 2
            ' and repertoire is "C:\", so TempSy is created at the root of the file's drive.
            Dim index As Integer = fich.IndexOf("\"c)
            Dim repertoire As String = Microsoft.VisualBasic.Left(fich, index + 1)

            Try
                ' on ouvre le fichier
                If ext = ".txt" Then ' fichier texte
                    RichTextBox1.Clear()
                    RichTextBox1.LoadFile(dialog.FileName, RichTextBoxStreamType.PlainText)

                ElseIf ext = ".rtf" Then ' fichier rtf
                    RichTextBox1.Clear()
                    RichTextBox1.LoadFile(dialog.FileName, RichTextBoxStreamType.RichText)

                ElseIf ext = ".pdf" Then
                    RichTextBox1.Clear()
                    Dim creerRepertoire As Boolean
                    creerRepertoire = False
                    ' ces 2 lignes permettent de crer un repertoire pour écrire des fichiers temporaires
                    If My.Computer.FileSystem.DirectoryExists(repertoire + "TempSy") = Nothing Then
                        My.Computer.FileSystem.CreateDirectory(repertoire + "TempSy")
                        creerRepertoire = True
                    End If

                    Dim fichTemp1 As String = repertoire + "TempSy\tempSy.pdf"
                    Dim fichTemp2 As String = repertoire + "TempSy\tempSy.txt"

                    'on copie le fichier pdf dans le répertoire temp

                    My.Computer.FileSystem.CopyFile(fich, fichTemp1, True)

                    'on lance l'exe pour lire le fichier temporaire
                    monProc.StartInfo.FileName = "pdftotext.exe"
                    monProc.StartInfo.Arguments = " -eol dos " + ArgumentCite(fichTemp1) + " " + ArgumentCite(fichTemp2)
                    monProc.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                    monProc.StartInfo.CreateNoWindow = True
                    ' Its output and errors are not read, so they are not redirected: a full pipe
                    ' would stop the converter and WaitForExit with it.
                    monProc.StartInfo.RedirectStandardOutput = False
                    monProc.StartInfo.RedirectStandardError = False
                    monProc.StartInfo.RedirectStandardInput = True
                    monProc.StartInfo.UseShellExecute = False
                    monProc.StartInfo.ErrorDialog = False
                    monProc.Start()
                    monProc.WaitForExit()

                    ' Exit code 1 is taken to mean a protected file, and the conversion is retried
                    ' once with -upw. Cancelling the InputBox gives an empty string, which is sent
                    ' as an empty password.
                    If monProc.ExitCode = 1 Then

                        Dim motdepasse As String

                        motdepasse = InputBox("Le fichier pdf semble protégé. Entrez votre mot de passe")
                        motdepasse = motdepasse.Trim()
                        monProc.StartInfo.Arguments = " -eol dos -upw " + ArgumentCite(motdepasse) + " " + ArgumentCite(fichTemp1) + " " + ArgumentCite(fichTemp2)
                        monProc.Start()
                        monProc.WaitForExit()
                    End If

                    monProc.Close()

                    'on ouvre le fichier temporaire
                    RichTextBox1.LoadFile(fichTemp2, RichTextBoxStreamType.PlainText)

                    'on efface les fichiers temporaires pdf et txt
                    My.Computer.FileSystem.DeleteFile(fichTemp2)
                    My.Computer.FileSystem.DeleteFile(fichTemp1)
                    If creerRepertoire = True Then
                        My.Computer.FileSystem.DeleteDirectory(repertoire + "TempSy", FileIO.DeleteDirectoryOption.DeleteAllContents)

                    End If


                ElseIf ext = ".odt" Then
                    ' Only plain text is taken from .odt and .docx files, so their formatting is
                    ' dropped.
                    Dim o As OdtToText = New OdtToText(fich)
                    RichTextBox1.Clear()
                    RichTextBox1.Text = o.ExtractText()


                ElseIf ext = "docx" Then
                    Dim o As DocxToText = New DocxToText(fich)
                    RichTextBox1.Clear()
                    RichTextBox1.Text = o.ExtractText()

                End If

            Catch ex As Exception
                MsgBox("Il est impossible d'ouvrir le fichier." + vbCrLf + ex.Message,
                        MsgBoxStyle.Information, "Ouverture de fichier impossible")
            End Try


            SuspendreEchoCar = False


        Else
            Exit Sub
        End If

        ' The text just opened is reset to the default font. The size is rounded to whole points:
        ' CInt(14.25) = 14, CInt(14.5) = 14, CInt(15.5) = 16 (half to even).
        RichTextBox1.SelectAll()
        MiseEnForme.SetSelectionFont(PoliceDefaut)
        MiseEnForme.SetSelectionSize(CInt(TaillePDefaut))

        RichTextBox1.Refresh()
        EspacementLignes.RTFspacing(EspacementLigne)

        RichTextBox1.DeselectAll()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
    Function ConvertToURL(ByVal Fichier As String)
        Dim FileTmp As String

        FileTmp = Fichier
        FileTmp = Replace(FileTmp, "\", "/")
        ConvertToURL = "file:///" & FileTmp
    End Function

    Private Function ArgumentCite(ByVal valeur As String) As String
        ' met l'argument entre guillemets pour la ligne de commande
        Dim resultat As String = Regex.Replace(valeur, "(\\*)""", "$1$1\""")
        ' Trailing backslashes are doubled so they do not escape the closing quote: C:\dir\
        ' becomes "C:\dir\\".
        resultat = Regex.Replace(resultat, "(\\+)$", "$1$1")
        Return """" & resultat & """"
    End Function

    ''' <summary>
    ''' Preferences and letter colours are written on every close, including their unchanged values.
    ''' </summary>
    Private Sub Editeur_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        sauvegarderPreferences()
        ' on enregistre la couleur créée de certaines lettres ou sons
        phoneme.enregistrerCouleur(applicationPath + "\Couleurs.dat")
    End Sub

    Public Sub sauvegarderPreferences()
        'enregistrement des préférences pour une utilisation ultérieure
        Try
            Dim preference As New List(Of String)
            ' FileMode.Create replaces the previous file.
            Dim fileStreamOut As New FileStream(applicationPath + "\Preferences.dat", FileMode.Create)
            Dim binFormatter As New BinaryFormatter

            ' The order of these Add calls is the file format read by lecturePreferences. Add new
            ' entries only at the end.
            preference.Add(PoliceDefaut)
            ' Numbers and Booleans become strings when added (30 becomes "30", True becomes
            ' "True") and are converted back on reading. Both conversions use the current culture,
            ' so 14.25 is written and read with that culture's decimal separator.
            preference.Add(TaillePDefaut)

            preference.Add(ColorTranslator.ToHtml(Syllabe1Defaut))
            preference.Add(ColorTranslator.ToHtml(Syllabe2Defaut))

            preference.Add(ColorTranslator.ToHtml(MuettesDefaut))
            preference.Add(ColorTranslator.ToHtml(Ligne1Defaut))
            preference.Add(ColorTranslator.ToHtml(Ligne2Defaut))
            preference.Add(ColorTranslator.ToHtml(Ligne3Defaut))

            preference.Add(Voix)
            preference.Add(volumeLecture)
            preference.Add(vitesseLecture)
            preference.Add(fond)
            preference.Add(EspacementLigne)
            preference.Add(EspacementMot)
            preference.Add(SyllabeCF)
            preference.Add(SyllabeGras)

            ' Sérialisation binaire du tableau contenant les données préférence
            binFormatter.Serialize(fileStreamOut, preference)
            fileStreamOut.Close()
        Catch erreur As Exception
            MsgBox("Une erreur est suvenue lors de l'écritre dans le fichier Preferences.dat" + vbCrLf + erreur.Message)
        End Try
    End Sub

    Private Sub PaletteSyllabesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaletteSyllabesToolStripMenuItem.Click
        Palette.Show()

    End Sub

    Private Sub PaletteSonsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaletteSonsToolStripMenuItem.Click
        PaletteSon.Show()
    End Sub
    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        [Close]()
    End Sub


    Private Sub CopieWord_Click(sender As Object, e As EventArgs)
        'copie le document dans word ('importer depuis word')

        Dim vInstance As Microsoft.Office.Interop.Word.Application
        Try

            ' on verifie si word est lancé.
            Dim ProcessesWord() As Process
            ProcessesWord = Process.GetProcessesByName("WINWORD")
            If ProcessesWord.Length > 0 Then
                vInstance = Marshal.GetActiveObject("Word.Application")
                With vInstance
                    .Documents.Add()

                End With
            Else
                Dim Word1 As New Process
                Word1.StartInfo.UseShellExecute = True
                Word1.StartInfo.FileName = "WINWORD.exe"
                Word1.Start()
                Thread.Sleep(1000)
                System.Windows.Forms.Application.DoEvents()
                vInstance = Marshal.GetActiveObject("Word.Application")

            End If
            ' on sélectionne le texte de richtextbox1 et on le copie

            RichTextBox1.SelectAll()
            RichTextBox1.Copy()

            'on colle le document dans la nouvelle page de word

            vInstance.Selection.Paste()

        Catch erreur As Exception
            MsgBox("Word n'est pas prêt :" + vbCrLf + "Attendez que Word s'ouvre et recliquez sur le bouton 'Copier dans Word'")
        End Try

        Clipboard.Clear()
        RichTextBox1.Select(0, 0)
        RichTextBox1.Focus()
        vInstance = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()

    End Sub

    Private Sub CopierWriter_Click(sender As Object, e As EventArgs)
        'copie le document dans writer ('importer depuis opne-office')

        Dim args() As Object = New Object() {}
        Dim oServiceManager, oDesk, oDispatchHelper, oWriterDoc As Object
        Try
            oServiceManager = CreateObject("com.sun.star.serviceManager")
            oDesk = oServiceManager.createInstance("com.sun.star.frame.Desktop")
            oDispatchHelper = oServiceManager.createInstance(
              "com.sun.star.frame.DispatchHelper")
            oWriterDoc = oDesk.loadComponentFromURL("private:factory/swriter",
                "_blank", 0, args)

            'on accede au texte de richtextbox1 dans le clipboard et on le colle dans writer

            RichTextBox1.SelectAll()
            RichTextBox1.Copy()
            oDispatchHelper.executeDispatch(oWriterDoc.currentController.Frame,
            ".uno:Paste", "", 0, args)

        Catch
        Finally
            oDispatchHelper = Nothing
            oServiceManager = Nothing
            oDesk = Nothing
            oWriterDoc = Nothing
        End Try

        Clipboard.Clear()
        RichTextBox1.Select(0, 0)
        RichTextBox1.Focus()
        monWord = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()

    End Sub

    Private Sub ExporterVersWordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExporterVersWordToolStripMenuItem.Click

        Dim vInstance As Microsoft.Office.Interop.Word.Application
        ' on sauvegarde le contenu du clipboard

        Dim monClipboardObject As Object
        ' The user's clipboard is saved here and handed back to SetDataObject at the end, because
        ' the transfer goes through Copy and Paste.
        monClipboardObject = Clipboard.GetDataObject()


        'on copie le document dans word

        Try

            ' verification si word est lancé.
            Dim ProcessesWord() As Process
            ProcessesWord = Process.GetProcessesByName("WINWORD")
            If ProcessesWord.Length > 0 Then
                ' GetActiveObject throws while Word has not yet registered. The Catch then asks
                ' the user to click again.
                vInstance = Marshal.GetActiveObject("Word.Application")

                With vInstance
                    .Documents.Add()

                End With
            Else
                Dim Word1 As New Process
                Word1.StartInfo.UseShellExecute = True
                Word1.StartInfo.FileName = "WINWORD.exe"
                Word1.Start()
                ' This gives a newly started Word time to register before GetActiveObject is
                ' called.
                Thread.Sleep(2000)
                System.Windows.Forms.Application.DoEvents()
                vInstance = Marshal.GetActiveObject("Word.Application")
                vInstance.Documents.Add()

            End If
            'on copie le texte de richtextbox1 dans word
            RichTextBox1.SelectAll()
            RichTextBox1.Copy()
            vInstance.Selection.Paste()


        Catch erreur As Exception
            MsgBox("Word n'est pas prêt :" + vbCrLf + "Attendez que Word s'ouvre et recliquez sur le bouton 'Exporter vers Word'")
        End Try

        'on remet le contenu du clipboard
        Try
            Clipboard.SetDataObject(monClipboardObject)


            RichTextBox1.Select(0, 0)
            RichTextBox1.Focus()


            vInstance = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()
        Catch erreur As Exception
        End Try

    End Sub
    Private Sub ImporterDepuisWordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImporterDepuisWordToolStripMenuItem.Click
        ' on copie le contenu du document actif de word (word doit être lancé)

        Dim vInstance As Microsoft.Office.Interop.Word.Application
        Dim monClipboardObject As Object
        monClipboardObject = Clipboard.GetDataObject()

        Try
            vInstance = Marshal.GetActiveObject("Word.Application")
            'on sélectionne tout le document de word et on le copie
            vInstance.Selection.WholeStory()
            vInstance.Selection.Copy()

            'on colle dans richtextbox1
            SuspendreEchoCar = True
            RichTextBox1.Paste()
            SuspendreEchoCar = False

        Catch erreur As Exception
            MsgBox("Word n'est pas prêt :" + vbCrLf + "Attendez que Word s'ouvre et recliquez sur le bouton 'Importer depuis Word'")
        End Try

        'on remet le contenu du clipboard
        Try
            Clipboard.SetDataObject(monClipboardObject)
            RichTextBox1.Focus()
            vInstance = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()
        Catch erreur As Exception
        End Try

    End Sub

    Private Sub ExporterVersOpenOfficeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExporterVersOpenOfficeToolStripMenuItem.Click
        'copie le contenu de RichTextBox1 dans Writer de Open-office

        Dim args() As Object = New Object() {}
        Dim oServiceManager, oDesk, oDispatchHelper, oWriterDoc As Object
        Dim monClipboardObject As Object
        monClipboardObject = Clipboard.GetDataObject()
        Try

            ' LibreOffice is driven by late-bound UNO automation. On any failure, including no
            ' LibreOffice at all, nothing is pasted and a message says so.
            oServiceManager = CreateObject("com.sun.star.serviceManager")
            oDesk = oServiceManager.createInstance("com.sun.star.frame.Desktop")
            oDispatchHelper = oServiceManager.createInstance(
              "com.sun.star.frame.DispatchHelper")
            ' "private:factory/swriter" in a "_blank" frame opens a new, empty Writer document.
            oWriterDoc = oDesk.loadComponentFromURL("private:factory/swriter",
                "_blank", 0, args)

            'on copie le texte de richtextbox1 dans le clipboard et on colle dans writer

            RichTextBox1.SelectAll()
            RichTextBox1.Copy()
            oDispatchHelper.executeDispatch(oWriterDoc.currentController.Frame,
                ".uno:Paste", "", 0, args)
        Catch
            MsgBox("Libre-Office n'est pas prêt :" + vbCrLf + "Le texte n'a pas été exporté")
        Finally
            oDispatchHelper = Nothing
            oServiceManager = Nothing
            oDesk = Nothing
            oWriterDoc = Nothing
        End Try

        'on remet le contenu du clipboard
        Clipboard.SetDataObject(monClipboardObject)
        RichTextBox1.Select(0, 0)
        RichTextBox1.Focus()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Private Sub ImporterDepuisOpenOfficeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImporterDepuisOpenOfficeToolStripMenuItem.Click

        ' on copie le contenu du document d'open office writer (le document en cours s'il y en a un)

        Dim args() As Object = New Object() {}
        Dim oServiceManager, oDesk, oDispatchHelper, oWriterDoc As Object

        Dim monClipboardObject As Object
        monClipboardObject = Clipboard.GetDataObject()

        Try
            oServiceManager = CreateObject("com.sun.star.serviceManager")
            oDesk = oServiceManager.createInstance("com.sun.star.frame.Desktop")
            oDispatchHelper = oServiceManager.createInstance(
                          "com.sun.star.frame.DispatchHelper")
            ' This works on the frame that is active in LibreOffice. Without one, the dispatches
            ' fail, the Paste below is skipped and a message says so.
            oWriterDoc = oDesk.CurrentFrame


            'select tout
            oDispatchHelper.executeDispatch(oWriterDoc,
              ".uno:SelectAll", "", 0, args)
            'copie tout
            oDispatchHelper.executeDispatch(oWriterDoc,
              ".uno:Copy", "", 0, args)

            'attente pour copie clipboard
            Thread.Sleep(1000)
            System.Windows.Forms.Application.DoEvents()

            'on colle dans richtextbox1, si je fait un traitement sans coller avant, cela ne fonctionne pas pas

            SuspendreEchoCar = True
            RichTextBox1.Paste()
            SuspendreEchoCar = False

        Catch
            MsgBox("Libre-Office n'est pas prêt :" + vbCrLf + "Ouvrez le document dans Libre-Office et recliquez sur le bouton 'Importer depuis Libre-Office'")
        End Try

        'écrire la copie en focus sur richtextbox1 et remettre clipboard avec son contenu initial
        RichTextBox1.Focus()
        Clipboard.SetDataObject(monClipboardObject)
        oDispatchHelper = Nothing
        oServiceManager = Nothing
        oDesk = Nothing
        oWriterDoc = Nothing

        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub
#End Region

#Region " appel à la palette, au type de syllabation et au colorier son ou lettre"

    Private Sub RichTextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox1.KeyDown

        Try
            'si les modes echo son sont corrects , on lance l'echo du mot lors d'un appui  sur :
            'espace, stop point  !?, virgule, enter, c
            ' le test qui suit est necessaire car Key Xpress met environ 2 caracteres par seconde ...!

            If EchoOn = True Then
                Select Case e.KeyCode
                    ' KeyDown fires before the character is inserted, so the word read is the one
                    ' just finished. The term "Keys.Decimal And e.KeyValue = Keys.Decimal" is a
                    ' bitwise And with a Boolean: it gives Keys.Decimal (the keypad point) when
                    ' KeyValue is Keys.Decimal, and 0 otherwise.
                    Case Keys.Space, Keys.Oem8, Keys.OemPeriod, Keys.OemQuestion, Keys.Oemcomma, Keys.Decimal And e.KeyValue = Keys.Decimal
                        Son.EchoMot()

                End Select
            End If

            'appel pour la syllabation : sitotal ou en mot par mot'

            If SyllabeCF = 1 Then
                Select Case e.KeyCode
                    ' Return also ends a word for syllable colouring, but not for the word echo
                    ' above.
                    Case Keys.Space, Keys.Oem8, Keys.OemPeriod, Keys.OemQuestion, Keys.Oemcomma, Keys.Decimal And e.KeyValue = Keys.Decimal, Keys.Return
                        Call Syllabe.syllabeUnMot()
                End Select
            End If

            'on renvoie d'éventuels espaces suplémentaires si l'espacement par mot est >1''
            If e.KeyCode = Keys.Space Then
                ' This runs on KeyDown, before the typed space is inserted, so Espace goes in
                ' ahead of it. With EspacementMot 3, Espace holds two spaces and each word ends up
                ' followed by three.
                RichTextBox1.SelectedText = Espace
            End If

        Catch erreur As Exception
        End Try


    End Sub

    Private Sub SyllabesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SyllabesToolStripMenuItem.Click
        Call Syllabe.syllabiser()

    End Sub

    Private Sub SonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SonToolStripMenuItem.Click
        If phoneme.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RichTextBox1.Focus()
            traitementPhonemes()
        End If
    End Sub


    Private Sub AutresSonsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutresSonsToolStripMenuItem.Click
        If Phoneme2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RichTextBox1.Focus()
            traitementPhonemes2()

        End If
    End Sub

    Private Sub LettresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LettresToolStripMenuItem.Click
        If BtLettres.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RichTextBox1.Focus()
            traitementLettres()
        End If
    End Sub
#End Region

    Private Sub BoutonSon_Click(sender As Object, e As EventArgs) Handles BoutonSon.Click
        ' Barre de menu pour son : parler son, molette de réglage vitesse, volume, voix...
        Try
            Son.Show()
        Catch erreur As Exception
            BoutonSon.Visible = False
            BoutonEchoMot.Visible = False
            BoutonEchoMotOff.Visible = False
        End Try

        Son.Focus()

    End Sub

    Private Sub BoutonEchoMot_Click(sender As Object, e As EventArgs) Handles BoutonEchoMot.Click
        'avec ce bouton, on active le mode echo Mot, qui est déclenché à chaque fin de mot à l'appuie sur la barre espace, !?.... entrée etc
        EchoOn = True
        BoutonEchoMot.Visible = False
        BoutonEchoMotOff.Visible = True
        Try
            Son.DemarrerEcho()
        Catch
            BoutonSon.Visible = False
            BoutonEchoMot.Visible = False
            BoutonEchoMotOff.Visible = False
        End Try


    End Sub

    Private Sub BoutonEchoMotOff_Click(sender As Object, e As EventArgs) Handles BoutonEchoMotOff.Click
        ' arrêt du mode Echo Mot : pas de lecture en fin de mot
        EchoOn = False
        BoutonEchoMotOff.Visible = False
        BoutonEchoMot.Visible = True
    End Sub

    Private Sub EspacementLignesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EspacementLignesToolStripMenuItem.Click
        'par le bouton de menu "espace entre deux lignes" ou 'espace entre deux mots', d'afficher une fenettre pour regler l'écart
        EspacementLignes.Show()

    End Sub

    Private Sub EspacementMotsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles EspacementMotsToolStripMenuItem1.Click

        'régle l''écart entre les mot. au clavier, une touche espace créée un certain nombre de touche espace règlables
        EspacementMots.ShowDialog()

    End Sub

    Private Sub BoutonColorier2_Click(sender As Object, e As EventArgs) Handles BoutonColorier2.Click
        'appel de la classe pour colorier deux lignes et les syllabes

        ColorierLignes.ColorierLigne2(RichTextBox1)
    End Sub

    Private Sub BoutonColorier3_Click(sender As Object, e As EventArgs) Handles BoutonColorier3.Click
        'appel de la classe pour colorier trois lignes et les syllabes
        ColorierLignes.ColorierLigne3(RichTextBox1)
    End Sub

    Private Sub MiseEnPageEcranToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MiseEnPageEcranToolStripMenuItem.Click
        NoWYSIWYG_RTF(RichTextBox1)

    End Sub

    Private Sub BoutonOuvrirImage_Click(sender As Object, e As EventArgs) Handles BoutonOuvrirImage.Click
        Dim monOpendialog As New OpenFileDialog
        monOpendialog.Filter = "Image|*.jpg;*.png;*.bmp;*.gif"
        If monOpendialog.ShowDialog = DialogResult.OK And monOpendialog.FileName.Length > 0 Then

            Try
                Dim cNew As IDataObject = Clipboard.GetDataObject


                ' Images are inserted by pasting through the clipboard. The previous content is
                ' put back only when the paste happened.
                Dim imageChoisie As Image = Image.FromFile(monOpendialog.FileName)
                Clipboard.SetImage(imageChoisie)
                Dim fmt As DataFormats.Format = DataFormats.GetFormat(DataFormats.Bitmap)
                If RichTextBox1.CanPaste(fmt) Then

                    RichTextBox1.Paste()
                    Clipboard.SetDataObject(cNew)
                    ' Image.FromFile keeps the file open until the image is disposed.
                    imageChoisie.Dispose()
                End If
            Catch
                MsgBox("Impossible d'insérer l'image sélectionnée")
            End Try


        End If


    End Sub

    Private Sub RichTextBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles RichTextBox1.MouseDown

        ' voixOK is set only when DemarrerEcho succeeded at load.
        If e.Button = Windows.Forms.MouseButtons.Right And voixOK = True Then

            Dim i As Integer = RichTextBox1.GetCharIndexFromPosition(e.Location)
            ' Index 0 is skipped, so a right-click on the very first character reads nothing.
            If i <> 0 Then
                Son.EchoMotSouris(i)
            End If
        End If

    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

        ' This speaks the character just before the caret. After a deletion, that is the character
        ' now in front of the caret. At position 0 nothing is said.
        If EchocaracOn = True And SuspendreEchoCar = False Then
            Dim i As Integer
            i = RichTextBox1.SelectionStart
            If i > 0 Then
                parler(CStr(RichTextBox1.Text.Chars(i - 1)))
            End If

        End If

    End Sub

    Private Sub BoutonEchoCarOn_Click(sender As Object, e As EventArgs) Handles BoutonEchoCarOn.Click
        EchocaracOn = True
        BoutonEchoCarOn.Visible = False
        BoutonEchoCarOff.Visible = True
        demarrerEchoCar()

    End Sub

    Private Sub BoutonEchoCarOff_Click(sender As Object, e As EventArgs) Handles BoutonEchoCarOff.Click
        EchocaracOn = False
        BoutonEchoCarOn.Visible = True
        BoutonEchoCarOff.Visible = False
    End Sub
End Class
