<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Editeur
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try

        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Editeur))
        Me.Subject = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AperçuavantimpressionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiseEnPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiseEnPageEcranToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RétablirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CouperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SélectionnertoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemplacerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspacementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspacementLignesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspacementMotsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotsOutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PréférencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaletteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaletteSyllabesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaletteSonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SyllabesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutresSonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LettresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImporterDepuisWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExporterVersWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImporterDepuisOpenOfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExporterVersOpenOfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ChangeFontColorButton1 = New System.Windows.Forms.ToolStripButton()
        Me.FontButton1 = New System.Windows.Forms.ToolStripButton()
        Me.BoldButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ItalicButton1 = New System.Windows.Forms.ToolStripButton()
        Me.SouligneButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChangeHighliterColorButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ChangerCouleurSurlignage1 = New System.Windows.Forms.ToolStripButton()
        Me.BoutonColorierLigne = New System.Windows.Forms.ToolStripDropDownButton()
        Me.BoutonColorier3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoutonColorier2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.alignLeftButton1 = New System.Windows.Forms.ToolStripButton()
        Me.AlignCenterButton1 = New System.Windows.Forms.ToolStripButton()
        Me.AlignRightButton1 = New System.Windows.Forms.ToolStripButton()
        Me.IndenteButton1 = New System.Windows.Forms.ToolStripButton()
        Me.NonIndenteButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ListePuce1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.Ouvrir1 = New System.Windows.Forms.ToolStripButton()
        Me.BoutonOuvrirImage = New System.Windows.Forms.ToolStripButton()
        Me.Enregistrer1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.BoutonSon = New System.Windows.Forms.ToolStripButton()
        Me.BoutonEchoMot = New System.Windows.Forms.ToolStripButton()
        Me.BoutonEchoMotOff = New System.Windows.Forms.ToolStripButton()
        Me.BoutonEchoCarOn = New System.Windows.Forms.ToolStripButton()
        Me.BoutonEchoCarOff = New System.Windows.Forms.ToolStripButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Subject
        '
        Me.Subject.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Subject.Location = New System.Drawing.Point(12, 112)
        Me.Subject.Multiline = True
        Me.Subject.Name = "Subject"
        Me.Subject.Size = New System.Drawing.Size(128, 50)
        Me.Subject.TabIndex = 2
        Me.Subject.TabStop = False
        Me.Subject.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.EditionToolStripMenuItem, Me.EspacementsToolStripMenuItem, Me.SetUpToolStripMenuItem, Me.PaletteToolStripMenuItem, Me.SyllabesToolStripMenuItem, Me.ColorierToolStripMenuItem, Me.ToolStripMenuItem1, Me.AProposToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(912, 29)
        Me.MenuStrip1.TabIndex = 32
        Me.MenuStrip1.Text = "Fichier"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem, Me.OuvrirToolStripMenuItem, Me.toolStripSeparator, Me.EnregistrerToolStripMenuItem, Me.toolStripSeparator1, Me.ImprimerToolStripMenuItem, Me.AperçuavantimpressionToolStripMenuItem, Me.MiseEnPageToolStripMenuItem, Me.MiseEnPageEcranToolStripMenuItem, Me.toolStripSeparator2, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(68, 25)
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.Image = CType(resources.GetObject("NouveauToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NouveauToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.NouveauToolStripMenuItem.Text = "&Nouveau"
        '
        'OuvrirToolStripMenuItem
        '
        Me.OuvrirToolStripMenuItem.Image = CType(resources.GetObject("OuvrirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OuvrirToolStripMenuItem.Name = "OuvrirToolStripMenuItem"
        Me.OuvrirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OuvrirToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.OuvrirToolStripMenuItem.Text = "&Ouvrir"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(250, 6)
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(250, 6)
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.Image = CType(resources.GetObject("ImprimerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.ImprimerToolStripMenuItem.Text = "&Imprimer"
        '
        'AperçuavantimpressionToolStripMenuItem
        '
        Me.AperçuavantimpressionToolStripMenuItem.Image = CType(resources.GetObject("AperçuavantimpressionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AperçuavantimpressionToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AperçuavantimpressionToolStripMenuItem.Name = "AperçuavantimpressionToolStripMenuItem"
        Me.AperçuavantimpressionToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.AperçuavantimpressionToolStripMenuItem.Text = "Aperçu a&vant impression"
        '
        'MiseEnPageToolStripMenuItem
        '
        Me.MiseEnPageToolStripMenuItem.Name = "MiseEnPageToolStripMenuItem"
        Me.MiseEnPageToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.MiseEnPageToolStripMenuItem.Text = "Mise en page Impression"
        '
        'MiseEnPageEcranToolStripMenuItem
        '
        Me.MiseEnPageEcranToolStripMenuItem.Name = "MiseEnPageEcranToolStripMenuItem"
        Me.MiseEnPageEcranToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.MiseEnPageEcranToolStripMenuItem.Text = "Mise en page Ecran"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(250, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(253, 26)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'EditionToolStripMenuItem
        '
        Me.EditionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnnulerToolStripMenuItem, Me.RétablirToolStripMenuItem, Me.toolStripSeparator3, Me.CouperToolStripMenuItem, Me.CopierToolStripMenuItem, Me.CollerToolStripMenuItem, Me.toolStripSeparator4, Me.SélectionnertoutToolStripMenuItem, Me.ToolStripSeparator5, Me.ChercherToolStripMenuItem, Me.RemplacerToolStripMenuItem})
        Me.EditionToolStripMenuItem.Name = "EditionToolStripMenuItem"
        Me.EditionToolStripMenuItem.Size = New System.Drawing.Size(70, 25)
        Me.EditionToolStripMenuItem.Text = "&Edition"
        '
        'AnnulerToolStripMenuItem
        '
        Me.AnnulerToolStripMenuItem.Name = "AnnulerToolStripMenuItem"
        Me.AnnulerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.AnnulerToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.AnnulerToolStripMenuItem.Text = "&Annuler"
        '
        'RétablirToolStripMenuItem
        '
        Me.RétablirToolStripMenuItem.Name = "RétablirToolStripMenuItem"
        Me.RétablirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RétablirToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.RétablirToolStripMenuItem.Text = "&Rétablir"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(217, 6)
        '
        'CouperToolStripMenuItem
        '
        Me.CouperToolStripMenuItem.Image = CType(resources.GetObject("CouperToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CouperToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CouperToolStripMenuItem.Name = "CouperToolStripMenuItem"
        Me.CouperToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CouperToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.CouperToolStripMenuItem.Text = "&Couper"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Image = CType(resources.GetObject("CopierToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopierToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.CopierToolStripMenuItem.Text = "Co&pier"
        '
        'CollerToolStripMenuItem
        '
        Me.CollerToolStripMenuItem.Image = CType(resources.GetObject("CollerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CollerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CollerToolStripMenuItem.Name = "CollerToolStripMenuItem"
        Me.CollerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.CollerToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.CollerToolStripMenuItem.Text = "Co&ller"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(217, 6)
        '
        'SélectionnertoutToolStripMenuItem
        '
        Me.SélectionnertoutToolStripMenuItem.Name = "SélectionnertoutToolStripMenuItem"
        Me.SélectionnertoutToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.SélectionnertoutToolStripMenuItem.Text = "Sélectio&nner tout"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(217, 6)
        '
        'ChercherToolStripMenuItem
        '
        Me.ChercherToolStripMenuItem.Name = "ChercherToolStripMenuItem"
        Me.ChercherToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.ChercherToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.ChercherToolStripMenuItem.Text = " Rechercher "
        '
        'RemplacerToolStripMenuItem
        '
        Me.RemplacerToolStripMenuItem.Name = "RemplacerToolStripMenuItem"
        Me.RemplacerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.RemplacerToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.RemplacerToolStripMenuItem.Text = "Remplacer"
        '
        'EspacementsToolStripMenuItem
        '
        Me.EspacementsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EspacementLignesToolStripMenuItem, Me.EspacementMotsToolStripMenuItem1})
        Me.EspacementsToolStripMenuItem.Name = "EspacementsToolStripMenuItem"
        Me.EspacementsToolStripMenuItem.Size = New System.Drawing.Size(112, 25)
        Me.EspacementsToolStripMenuItem.Text = "Espacements"
        Me.EspacementsToolStripMenuItem.ToolTipText = "Choisir l'espacement entre les lignes ou les mots"
        '
        'EspacementLignesToolStripMenuItem
        '
        Me.EspacementLignesToolStripMenuItem.Name = "EspacementLignesToolStripMenuItem"
        Me.EspacementLignesToolStripMenuItem.Size = New System.Drawing.Size(208, 26)
        Me.EspacementLignesToolStripMenuItem.Text = "Espacement lignes"
        '
        'EspacementMotsToolStripMenuItem1
        '
        Me.EspacementMotsToolStripMenuItem1.Name = "EspacementMotsToolStripMenuItem1"
        Me.EspacementMotsToolStripMenuItem1.Size = New System.Drawing.Size(208, 26)
        Me.EspacementMotsToolStripMenuItem1.Text = "Espacement Mots"
        '
        'SetUpToolStripMenuItem
        '
        Me.SetUpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MotsOutilsToolStripMenuItem, Me.PréférencesToolStripMenuItem})
        Me.SetUpToolStripMenuItem.Name = "SetUpToolStripMenuItem"
        Me.SetUpToolStripMenuItem.Size = New System.Drawing.Size(115, 25)
        Me.SetUpToolStripMenuItem.Text = "Personnaliser"
        Me.SetUpToolStripMenuItem.ToolTipText = "Définir les mots outils / choisir les valeurs par défauts"
        '
        'MotsOutilsToolStripMenuItem
        '
        Me.MotsOutilsToolStripMenuItem.Name = "MotsOutilsToolStripMenuItem"
        Me.MotsOutilsToolStripMenuItem.Size = New System.Drawing.Size(161, 26)
        Me.MotsOutilsToolStripMenuItem.Text = "Mots outils"
        '
        'PréférencesToolStripMenuItem
        '
        Me.PréférencesToolStripMenuItem.Name = "PréférencesToolStripMenuItem"
        Me.PréférencesToolStripMenuItem.Size = New System.Drawing.Size(161, 26)
        Me.PréférencesToolStripMenuItem.Text = "Préférences"
        '
        'PaletteToolStripMenuItem
        '
        Me.PaletteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaletteSyllabesToolStripMenuItem, Me.PaletteSonsToolStripMenuItem})
        Me.PaletteToolStripMenuItem.Name = "PaletteToolStripMenuItem"
        Me.PaletteToolStripMenuItem.Size = New System.Drawing.Size(75, 25)
        Me.PaletteToolStripMenuItem.Text = "Palettes"
        Me.PaletteToolStripMenuItem.ToolTipText = "Palettes des couleurs utilisées pour colorer les syllabes ou les sons"
        '
        'PaletteSyllabesToolStripMenuItem
        '
        Me.PaletteSyllabesToolStripMenuItem.Name = "PaletteSyllabesToolStripMenuItem"
        Me.PaletteSyllabesToolStripMenuItem.Size = New System.Drawing.Size(187, 26)
        Me.PaletteSyllabesToolStripMenuItem.Text = "Palette Syllabes"
        '
        'PaletteSonsToolStripMenuItem
        '
        Me.PaletteSonsToolStripMenuItem.Name = "PaletteSonsToolStripMenuItem"
        Me.PaletteSonsToolStripMenuItem.Size = New System.Drawing.Size(187, 26)
        Me.PaletteSonsToolStripMenuItem.Text = "Palette Sons"
        '
        'SyllabesToolStripMenuItem
        '
        Me.SyllabesToolStripMenuItem.Name = "SyllabesToolStripMenuItem"
        Me.SyllabesToolStripMenuItem.Size = New System.Drawing.Size(79, 25)
        Me.SyllabesToolStripMenuItem.Text = "Syllabes"
        Me.SyllabesToolStripMenuItem.ToolTipText = "Colorier les syllabes en alternant 2 couleurs"
        '
        'ColorierToolStripMenuItem
        '
        Me.ColorierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SonToolStripMenuItem, Me.AutresSonsToolStripMenuItem, Me.LettresToolStripMenuItem})
        Me.ColorierToolStripMenuItem.Name = "ColorierToolStripMenuItem"
        Me.ColorierToolStripMenuItem.Size = New System.Drawing.Size(117, 25)
        Me.ColorierToolStripMenuItem.Text = "Colorier_sons"
        Me.ColorierToolStripMenuItem.ToolTipText = "Colorier les sons / lettres"
        '
        'SonToolStripMenuItem
        '
        Me.SonToolStripMenuItem.Name = "SonToolStripMenuItem"
        Me.SonToolStripMenuItem.Size = New System.Drawing.Size(167, 26)
        Me.SonToolStripMenuItem.Text = "Sons : série1"
        '
        'AutresSonsToolStripMenuItem
        '
        Me.AutresSonsToolStripMenuItem.Name = "AutresSonsToolStripMenuItem"
        Me.AutresSonsToolStripMenuItem.Size = New System.Drawing.Size(167, 26)
        Me.AutresSonsToolStripMenuItem.Text = "Sons : série2"
        '
        'LettresToolStripMenuItem
        '
        Me.LettresToolStripMenuItem.Name = "LettresToolStripMenuItem"
        Me.LettresToolStripMenuItem.Size = New System.Drawing.Size(167, 26)
        Me.LettresToolStripMenuItem.Text = "Lettres"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImporterDepuisWordToolStripMenuItem, Me.ExporterVersWordToolStripMenuItem, Me.ToolStripSeparator10, Me.ImporterDepuisOpenOfficeToolStripMenuItem, Me.ExporterVersOpenOfficeToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(147, 25)
        Me.ToolStripMenuItem1.Text = "Importer/Exporter"
        Me.ToolStripMenuItem1.ToolTipText = "Imporyer ou exporter du texte depuis ou vers Word ou Open-Office"
        '
        'ImporterDepuisWordToolStripMenuItem
        '
        Me.ImporterDepuisWordToolStripMenuItem.Name = "ImporterDepuisWordToolStripMenuItem"
        Me.ImporterDepuisWordToolStripMenuItem.Size = New System.Drawing.Size(277, 26)
        Me.ImporterDepuisWordToolStripMenuItem.Text = "Importer depuis Word"
        '
        'ExporterVersWordToolStripMenuItem
        '
        Me.ExporterVersWordToolStripMenuItem.Name = "ExporterVersWordToolStripMenuItem"
        Me.ExporterVersWordToolStripMenuItem.Size = New System.Drawing.Size(277, 26)
        Me.ExporterVersWordToolStripMenuItem.Text = "Exporter vers Word"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(274, 6)
        '
        'ImporterDepuisOpenOfficeToolStripMenuItem
        '
        Me.ImporterDepuisOpenOfficeToolStripMenuItem.Name = "ImporterDepuisOpenOfficeToolStripMenuItem"
        Me.ImporterDepuisOpenOfficeToolStripMenuItem.Size = New System.Drawing.Size(277, 26)
        Me.ImporterDepuisOpenOfficeToolStripMenuItem.Text = "Importer depuis Libre-Office"
        '
        'ExporterVersOpenOfficeToolStripMenuItem
        '
        Me.ExporterVersOpenOfficeToolStripMenuItem.Name = "ExporterVersOpenOfficeToolStripMenuItem"
        Me.ExporterVersOpenOfficeToolStripMenuItem.Size = New System.Drawing.Size(277, 26)
        Me.ExporterVersOpenOfficeToolStripMenuItem.Text = "Exporter vers Libre-Office"
        '
        'AProposToolStripMenuItem
        '
        Me.AProposToolStripMenuItem.Name = "AProposToolStripMenuItem"
        Me.AProposToolStripMenuItem.Size = New System.Drawing.Size(85, 25)
        Me.AProposToolStripMenuItem.Text = "&À propos"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowCurrentPage = True
        Me.PrintDialog1.AllowSelection = True
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.PrintToFile = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        Me.PageSetupDialog1.EnableMetric = True
        Me.PageSetupDialog1.MinMargins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        Me.PageSetupDialog1.ShowNetwork = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.HideSelection = False
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 78)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(891, 502)
        Me.RichTextBox1.TabIndex = 33
        Me.RichTextBox1.Text = " "
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeFontColorButton1, Me.FontButton1, Me.BoldButton1, Me.ItalicButton1, Me.SouligneButton1, Me.ToolStripSeparator9, Me.ChangeHighliterColorButton1, Me.ChangerCouleurSurlignage1, Me.BoutonColorierLigne, Me.ToolStripSeparator6, Me.alignLeftButton1, Me.AlignCenterButton1, Me.AlignRightButton1, Me.IndenteButton1, Me.NonIndenteButton1, Me.ListePuce1, Me.ToolStripSeparator7, Me.Ouvrir1, Me.BoutonOuvrirImage, Me.Enregistrer1, Me.ToolStripSeparator8, Me.BoutonSon, Me.BoutonEchoMot, Me.BoutonEchoMotOff, Me.BoutonEchoCarOn, Me.BoutonEchoCarOff})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 29)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(917, 40)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 34
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ChangeFontColorButton1
        '
        Me.ChangeFontColorButton1.BackColor = System.Drawing.Color.Silver
        Me.ChangeFontColorButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ChangeFontColorButton1.Image = My.Resources.Resources.CouleurPolice
        Me.ChangeFontColorButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ChangeFontColorButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ChangeFontColorButton1.Margin = New System.Windows.Forms.Padding(0, 2, 4, 2)
        Me.ChangeFontColorButton1.Name = "ChangeFontColorButton1"
        Me.ChangeFontColorButton1.Size = New System.Drawing.Size(36, 36)
        Me.ChangeFontColorButton1.Text = "Couleur Police"
        Me.ChangeFontColorButton1.ToolTipText = "Choisir une couleur de caractères"
        '
        'FontButton1
        '
        Me.FontButton1.BackColor = System.Drawing.Color.Silver
        Me.FontButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FontButton1.Image = My.Resources.Resources.police
        Me.FontButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FontButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FontButton1.Margin = New System.Windows.Forms.Padding(0, 2, 4, 2)
        Me.FontButton1.Name = "FontButton1"
        Me.FontButton1.Size = New System.Drawing.Size(36, 36)
        Me.FontButton1.Text = "Police"
        Me.FontButton1.ToolTipText = "Choisir une police de caractères"
        '
        'BoldButton1
        '
        Me.BoldButton1.BackColor = System.Drawing.Color.Silver
        Me.BoldButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BoldButton1.Image = My.Resources.Resources.gras1
        Me.BoldButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BoldButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BoldButton1.Margin = New System.Windows.Forms.Padding(0, 2, 4, 2)
        Me.BoldButton1.Name = "BoldButton1"
        Me.BoldButton1.Size = New System.Drawing.Size(36, 36)
        Me.BoldButton1.Text = "Mettre le texte en gras"
        '
        'ItalicButton1
        '
        Me.ItalicButton1.BackColor = System.Drawing.Color.Silver
        Me.ItalicButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ItalicButton1.Image = My.Resources.Resources.Italique
        Me.ItalicButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ItalicButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ItalicButton1.Margin = New System.Windows.Forms.Padding(0, 2, 4, 2)
        Me.ItalicButton1.Name = "ItalicButton1"
        Me.ItalicButton1.Size = New System.Drawing.Size(36, 36)
        Me.ItalicButton1.Text = "Mettre le texte en italique"
        '
        'SouligneButton1
        '
        Me.SouligneButton1.BackColor = System.Drawing.Color.Silver
        Me.SouligneButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SouligneButton1.Image = My.Resources.Resources.Souligner
        Me.SouligneButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SouligneButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SouligneButton1.Margin = New System.Windows.Forms.Padding(0, 2, 4, 2)
        Me.SouligneButton1.Name = "SouligneButton1"
        Me.SouligneButton1.Size = New System.Drawing.Size(36, 36)
        Me.SouligneButton1.Text = "Souligner le texte"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 40)
        '
        'ChangeHighliterColorButton1
        '
        Me.ChangeHighliterColorButton1.BackColor = System.Drawing.Color.Gainsboro
        Me.ChangeHighliterColorButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ChangeHighliterColorButton1.Image = My.Resources.Resources.Highlighter
        Me.ChangeHighliterColorButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ChangeHighliterColorButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ChangeHighliterColorButton1.Margin = New System.Windows.Forms.Padding(0, 2, 2, 2)
        Me.ChangeHighliterColorButton1.Name = "ChangeHighliterColorButton1"
        Me.ChangeHighliterColorButton1.Size = New System.Drawing.Size(36, 36)
        Me.ChangeHighliterColorButton1.Text = "Choisir la couleur du surlignage et surligner"
        Me.ChangeHighliterColorButton1.ToolTipText = "Surligner"
        '
        'ChangerCouleurSurlignage1
        '
        Me.ChangerCouleurSurlignage1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ChangerCouleurSurlignage1.Image = CType(resources.GetObject("ChangerCouleurSurlignage1.Image"), System.Drawing.Image)
        Me.ChangerCouleurSurlignage1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ChangerCouleurSurlignage1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ChangerCouleurSurlignage1.Name = "ChangerCouleurSurlignage1"
        Me.ChangerCouleurSurlignage1.Size = New System.Drawing.Size(42, 37)
        Me.ChangerCouleurSurlignage1.Text = "Surligner"
        Me.ChangerCouleurSurlignage1.ToolTipText = "Changer la couleur du surlignage"
        '
        'BoutonColorierLigne
        '
        Me.BoutonColorierLigne.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BoutonColorierLigne.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BoutonColorier3, Me.BoutonColorier2})
        Me.BoutonColorierLigne.Image = CType(resources.GetObject("BoutonColorierLigne.Image"), System.Drawing.Image)
        Me.BoutonColorierLigne.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BoutonColorierLigne.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BoutonColorierLigne.Margin = New System.Windows.Forms.Padding(0, 2, 2, 2)
        Me.BoutonColorierLigne.Name = "BoutonColorierLigne"
        Me.BoutonColorierLigne.Size = New System.Drawing.Size(45, 36)
        Me.BoutonColorierLigne.Text = "Colorier les lignes en deux ou trois couleurs"
        '
        'BoutonColorier3
        '
        Me.BoutonColorier3.Name = "BoutonColorier3"
        Me.BoutonColorier3.Size = New System.Drawing.Size(189, 22)
        Me.BoutonColorier3.Text = "Colorier en 3 couleurs"
        '
        'BoutonColorier2
        '
        Me.BoutonColorier2.Name = "BoutonColorier2"
        Me.BoutonColorier2.Size = New System.Drawing.Size(189, 22)
        Me.BoutonColorier2.Text = "Colorier en 2 couleurs"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 40)
        '
        'alignLeftButton1
        '
        Me.alignLeftButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.alignLeftButton1.Image = My.Resources.Resources.text_align_left
        Me.alignLeftButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.alignLeftButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.alignLeftButton1.Margin = New System.Windows.Forms.Padding(0, 1, 2, 2)
        Me.alignLeftButton1.Name = "alignLeftButton1"
        Me.alignLeftButton1.Size = New System.Drawing.Size(36, 37)
        Me.alignLeftButton1.Text = "Aligner à gauche"
        Me.alignLeftButton1.ToolTipText = "Aligner à gauche"
        '
        'AlignCenterButton1
        '
        Me.AlignCenterButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AlignCenterButton1.Image = My.Resources.Resources.text_align_center
        Me.AlignCenterButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AlignCenterButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AlignCenterButton1.Margin = New System.Windows.Forms.Padding(0, 1, 2, 2)
        Me.AlignCenterButton1.Name = "AlignCenterButton1"
        Me.AlignCenterButton1.Size = New System.Drawing.Size(36, 37)
        Me.AlignCenterButton1.Text = "Centrer"
        '
        'AlignRightButton1
        '
        Me.AlignRightButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AlignRightButton1.Image = My.Resources.Resources.text_align_right
        Me.AlignRightButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AlignRightButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AlignRightButton1.Margin = New System.Windows.Forms.Padding(0, 1, 2, 2)
        Me.AlignRightButton1.Name = "AlignRightButton1"
        Me.AlignRightButton1.Size = New System.Drawing.Size(36, 37)
        Me.AlignRightButton1.Text = "Aligner à droite"
        '
        'IndenteButton1
        '
        Me.IndenteButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IndenteButton1.Image = My.Resources.Resources.indent
        Me.IndenteButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IndenteButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.IndenteButton1.Margin = New System.Windows.Forms.Padding(0, 2, 2, 2)
        Me.IndenteButton1.Name = "IndenteButton1"
        Me.IndenteButton1.Size = New System.Drawing.Size(36, 36)
        Me.IndenteButton1.Text = "Augmenter le retrait"
        '
        'NonIndenteButton1
        '
        Me.NonIndenteButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NonIndenteButton1.Image = My.Resources.Resources.non_indente1
        Me.NonIndenteButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NonIndenteButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NonIndenteButton1.Margin = New System.Windows.Forms.Padding(0, 2, 2, 2)
        Me.NonIndenteButton1.Name = "NonIndenteButton1"
        Me.NonIndenteButton1.Size = New System.Drawing.Size(34, 36)
        Me.NonIndenteButton1.Text = "Diminuer le retrait"
        '
        'ListePuce1
        '
        Me.ListePuce1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ListePuce1.Image = My.Resources.Resources.liste_puce1
        Me.ListePuce1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ListePuce1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ListePuce1.Margin = New System.Windows.Forms.Padding(0, 2, 2, 2)
        Me.ListePuce1.Name = "ListePuce1"
        Me.ListePuce1.Size = New System.Drawing.Size(34, 36)
        Me.ListePuce1.Text = "Liste à puce"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 40)
        '
        'Ouvrir1
        '
        Me.Ouvrir1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ouvrir1.Image = My.Resources.Resources.open
        Me.Ouvrir1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Ouvrir1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Ouvrir1.Margin = New System.Windows.Forms.Padding(0, 2, 2, 2)
        Me.Ouvrir1.Name = "Ouvrir1"
        Me.Ouvrir1.Size = New System.Drawing.Size(36, 36)
        Me.Ouvrir1.Text = "Ouvrir"
        Me.Ouvrir1.ToolTipText = "Ouvrir un fichier .txt, .rtf, .pdf, .docx, .odt"
        '
        'BoutonOuvrirImage
        '
        Me.BoutonOuvrirImage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BoutonOuvrirImage.Image = CType(resources.GetObject("BoutonOuvrirImage.Image"), System.Drawing.Image)
        Me.BoutonOuvrirImage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BoutonOuvrirImage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BoutonOuvrirImage.Name = "BoutonOuvrirImage"
        Me.BoutonOuvrirImage.Size = New System.Drawing.Size(36, 37)
        Me.BoutonOuvrirImage.Text = "BoutonOuvrirImage"
        Me.BoutonOuvrirImage.ToolTipText = "Ouvrir une image : bmp, jpeg, png ou gif"
        '
        'Enregistrer1
        '
        Me.Enregistrer1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Enregistrer1.Image = My.Resources.Resources.Save
        Me.Enregistrer1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Enregistrer1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Enregistrer1.Margin = New System.Windows.Forms.Padding(0, 2, 2, 2)
        Me.Enregistrer1.Name = "Enregistrer1"
        Me.Enregistrer1.Size = New System.Drawing.Size(36, 36)
        Me.Enregistrer1.Text = "Enregistrer"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 40)
        '
        'BoutonSon
        '
        Me.BoutonSon.BackColor = System.Drawing.Color.Azure
        Me.BoutonSon.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BoutonSon.Image = CType(resources.GetObject("BoutonSon.Image"), System.Drawing.Image)
        Me.BoutonSon.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BoutonSon.ImageTransparentColor = System.Drawing.Color.WhiteSmoke
        Me.BoutonSon.Margin = New System.Windows.Forms.Padding(0, 2, 6, 2)
        Me.BoutonSon.Name = "BoutonSon"
        Me.BoutonSon.Size = New System.Drawing.Size(36, 36)
        Me.BoutonSon.ToolTipText = "Ouvrir la barre ""lecture vocale"""
        '
        'BoutonEchoMot
        '
        Me.BoutonEchoMot.BackColor = System.Drawing.Color.LimeGreen
        Me.BoutonEchoMot.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BoutonEchoMot.Image = CType(resources.GetObject("BoutonEchoMot.Image"), System.Drawing.Image)
        Me.BoutonEchoMot.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BoutonEchoMot.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BoutonEchoMot.Margin = New System.Windows.Forms.Padding(0, 2, 6, 2)
        Me.BoutonEchoMot.Name = "BoutonEchoMot"
        Me.BoutonEchoMot.Size = New System.Drawing.Size(36, 36)
        Me.BoutonEchoMot.Text = "ToolStripButton1"
        Me.BoutonEchoMot.ToolTipText = "Echo Mot"
        '
        'BoutonEchoMotOff
        '
        Me.BoutonEchoMotOff.BackColor = System.Drawing.Color.DarkRed
        Me.BoutonEchoMotOff.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BoutonEchoMotOff.Image = CType(resources.GetObject("BoutonEchoMotOff.Image"), System.Drawing.Image)
        Me.BoutonEchoMotOff.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BoutonEchoMotOff.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BoutonEchoMotOff.Margin = New System.Windows.Forms.Padding(0, 2, 6, 2)
        Me.BoutonEchoMotOff.Name = "BoutonEchoMotOff"
        Me.BoutonEchoMotOff.Size = New System.Drawing.Size(36, 36)
        Me.BoutonEchoMotOff.Text = "ToolStripButton2"
        Me.BoutonEchoMotOff.ToolTipText = "Arrêt Echo Mot"
        '
        'BoutonEchoCarOn
        '
        Me.BoutonEchoCarOn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BoutonEchoCarOn.Image = CType(resources.GetObject("BoutonEchoCarOn.Image"), System.Drawing.Image)
        Me.BoutonEchoCarOn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BoutonEchoCarOn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BoutonEchoCarOn.Margin = New System.Windows.Forms.Padding(0, 2, 6, 2)
        Me.BoutonEchoCarOn.Name = "BoutonEchoCarOn"
        Me.BoutonEchoCarOn.Size = New System.Drawing.Size(36, 36)
        Me.BoutonEchoCarOn.ToolTipText = "Echo caractère On"
        '
        'BoutonEchoCarOff
        '
        Me.BoutonEchoCarOff.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BoutonEchoCarOff.Image = CType(resources.GetObject("BoutonEchoCarOff.Image"), System.Drawing.Image)
        Me.BoutonEchoCarOff.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BoutonEchoCarOff.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BoutonEchoCarOff.Margin = New System.Windows.Forms.Padding(0, 2, 6, 2)
        Me.BoutonEchoCarOff.Name = "BoutonEchoCarOff"
        Me.BoutonEchoCarOff.Size = New System.Drawing.Size(36, 36)
        Me.BoutonEchoCarOff.Text = "Echo caratère off"
        Me.BoutonEchoCarOff.ToolTipText = "Arrêt écho caractère"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = My.Resources.Resources.Blue
        Me.PictureBox2.Location = New System.Drawing.Point(-1, 72)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(913, 524)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 30
        Me.PictureBox2.TabStop = False
        '
        'Editeur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(912, 589)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Subject)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(425, 368)
        Me.Name = "Editeur"
        Me.Text = "Syllabes et compagnie"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents Subject As TextBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FichierToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OuvrirToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator As ToolStripSeparator
    Friend WithEvents EnregistrerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ImprimerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AperçuavantimpressionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AnnulerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RétablirToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As ToolStripSeparator
    Friend WithEvents CouperToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopierToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CollerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As ToolStripSeparator
    Friend WithEvents SélectionnertoutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As PageSetupDialog
    Friend WithEvents MiseEnPageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AProposToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SetUpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MotsOutilsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PréférencesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ChercherToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RemplacerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ChangeFontColorButton1 As ToolStripButton
    Friend WithEvents FontButton1 As ToolStripButton
    Friend WithEvents BoldButton1 As ToolStripButton
    Friend WithEvents ItalicButton1 As ToolStripButton
    Friend WithEvents SouligneButton1 As ToolStripButton
    Friend WithEvents ChangeHighliterColorButton1 As ToolStripButton
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents BoutonColorierLigne As ToolStripDropDownButton
    Friend WithEvents BoutonColorier3 As ToolStripMenuItem
    Friend WithEvents BoutonColorier2 As ToolStripMenuItem
    Friend WithEvents IndenteButton1 As ToolStripButton
    Friend WithEvents NonIndenteButton1 As ToolStripButton
    Friend WithEvents ListePuce1 As ToolStripButton
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents Enregistrer1 As ToolStripButton
    Friend WithEvents Ouvrir1 As ToolStripButton
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents BoutonSon As ToolStripButton
    Friend WithEvents alignLeftButton1 As ToolStripButton
    Friend WithEvents AlignCenterButton1 As ToolStripButton
    Friend WithEvents AlignRightButton1 As ToolStripButton
    Friend WithEvents ChangerCouleurSurlignage1 As ToolStripButton
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents PaletteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaletteSyllabesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaletteSonsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ImporterDepuisWordToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExporterVersWordToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents ImporterDepuisOpenOfficeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExporterVersOpenOfficeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SyllabesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BoutonEchoMot As ToolStripButton
    Friend WithEvents BoutonEchoMotOff As ToolStripButton
    Friend WithEvents ColorierToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SonToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AutresSonsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LettresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EspacementsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EspacementLignesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EspacementMotsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents MiseEnPageEcranToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BoutonOuvrirImage As ToolStripButton
    Friend WithEvents BoutonEchoCarOn As ToolStripButton
    Friend WithEvents BoutonEchoCarOff As ToolStripButton
End Class
