<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Phoneme
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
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
        Me.GroupBoxSons = New System.Windows.Forms.GroupBox()
        Me.CouleurA = New System.Windows.Forms.Button()
        Me.CheckBoxA = New System.Windows.Forms.CheckBox()
        Me.CouleurAI = New System.Windows.Forms.Button()
        Me.CheckBoxAi = New System.Windows.Forms.CheckBox()
        Me.CouleurAN = New System.Windows.Forms.Button()
        Me.CheckBoxAn = New System.Windows.Forms.CheckBox()
        Me.CouleurB = New System.Windows.Forms.Button()
        Me.CheckBoxB = New System.Windows.Forms.CheckBox()
        Me.CouleurCH = New System.Windows.Forms.Button()
        Me.CheckBoxCh = New System.Windows.Forms.CheckBox()
        Me.CouleurD = New System.Windows.Forms.Button()
        Me.CheckBoxD = New System.Windows.Forms.CheckBox()
        Me.CouleurE = New System.Windows.Forms.Button()
        Me.CheckBoxEu = New System.Windows.Forms.CheckBox()
        Me.CouleurET = New System.Windows.Forms.Button()
        Me.CheckBoxEz = New System.Windows.Forms.CheckBox()
        Me.CouleurF = New System.Windows.Forms.Button()
        Me.CheckBoxF = New System.Windows.Forms.CheckBox()
        Me.CouleurG = New System.Windows.Forms.Button()
        Me.CheckBoxG = New System.Windows.Forms.CheckBox()
        Me.CouleurGN = New System.Windows.Forms.Button()
        Me.CheckBoxGn = New System.Windows.Forms.CheckBox()
        Me.CouleurI = New System.Windows.Forms.Button()
        Me.CheckBoxI = New System.Windows.Forms.CheckBox()
        Me.CouleurIEN = New System.Windows.Forms.Button()
        Me.CheckBoxIen = New System.Windows.Forms.CheckBox()
        Me.CouleurAIL = New System.Windows.Forms.Button()
        Me.CheckBoxIl = New System.Windows.Forms.CheckBox()
        Me.CouleurIN = New System.Windows.Forms.Button()
        Me.CheckBoxIn = New System.Windows.Forms.CheckBox()
        Me.CouleurING = New System.Windows.Forms.Button()
        Me.CheckBoxIng = New System.Windows.Forms.CheckBox()
        Me.CouleurION = New System.Windows.Forms.Button()
        Me.CheckBoxIon = New System.Windows.Forms.CheckBox()
        Me.CouleurJ = New System.Windows.Forms.Button()
        Me.CheckBoxJ = New System.Windows.Forms.CheckBox()
        Me.CouleurK = New System.Windows.Forms.Button()
        Me.CheckBoxK = New System.Windows.Forms.CheckBox()
        Me.CouleurL = New System.Windows.Forms.Button()
        Me.CheckBoxL = New System.Windows.Forms.CheckBox()
        Me.CouleurM = New System.Windows.Forms.Button()
        Me.CheckBoxM = New System.Windows.Forms.CheckBox()
        Me.CouleurN = New System.Windows.Forms.Button()
        Me.CheckBoxN = New System.Windows.Forms.CheckBox()
        Me.CouleurO = New System.Windows.Forms.Button()
        Me.CheckBoxO = New System.Windows.Forms.CheckBox()
        Me.CouleurOI = New System.Windows.Forms.Button()
        Me.CheckBoxOi = New System.Windows.Forms.CheckBox()
        Me.CouleurOIN = New System.Windows.Forms.Button()
        Me.CheckBoxOin = New System.Windows.Forms.CheckBox()
        Me.CouleurON = New System.Windows.Forms.Button()
        Me.CheckBoxOn = New System.Windows.Forms.CheckBox()
        Me.CouleurOU = New System.Windows.Forms.Button()
        Me.CheckBoxOu = New System.Windows.Forms.CheckBox()
        Me.CouleurP = New System.Windows.Forms.Button()
        Me.CheckBoxP = New System.Windows.Forms.CheckBox()
        Me.CouleurR = New System.Windows.Forms.Button()
        Me.CheckBoxR = New System.Windows.Forms.CheckBox()
        Me.CouleurS = New System.Windows.Forms.Button()
        Me.CheckBoxS = New System.Windows.Forms.CheckBox()
        Me.CouleurT = New System.Windows.Forms.Button()
        Me.CheckBoxT = New System.Windows.Forms.CheckBox()
        Me.CouleurU = New System.Windows.Forms.Button()
        Me.CheckBoxU = New System.Windows.Forms.CheckBox()
        Me.CouleurUN = New System.Windows.Forms.Button()
        Me.CheckBoxUn = New System.Windows.Forms.CheckBox()
        Me.CouleurV = New System.Windows.Forms.Button()
        Me.CheckBoxV = New System.Windows.Forms.CheckBox()
        Me.CouleurZ = New System.Windows.Forms.Button()
        Me.CheckBoxZ = New System.Windows.Forms.CheckBox()
        Me.CouleurMuette = New System.Windows.Forms.Button()
        Me.CheckBoxMuette = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.EnregistrerSelection = New System.Windows.Forms.Button()
        Me.ChargerSelection = New System.Windows.Forms.Button()
        Me.BtnDeselectionner = New System.Windows.Forms.Button()
        Me.EnregistrerConfig = New System.Windows.Forms.Button()
        Me.ChargerCouleur = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.col = New System.Windows.Forms.RadioButton()
        Me.Surligne = New System.Windows.Forms.RadioButton()
        Me.souligne = New System.Windows.Forms.CheckBox()
        Me.gras = New System.Windows.Forms.CheckBox()
        Me.GroupBoxSons.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxSons
        '
        Me.GroupBoxSons.Controls.Add(Me.CouleurA)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxA)
        Me.GroupBoxSons.Controls.Add(Me.CouleurAI)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxAi)
        Me.GroupBoxSons.Controls.Add(Me.CouleurAN)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxAn)
        Me.GroupBoxSons.Controls.Add(Me.CouleurB)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxB)
        Me.GroupBoxSons.Controls.Add(Me.CouleurCH)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxCh)
        Me.GroupBoxSons.Controls.Add(Me.CouleurD)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxD)
        Me.GroupBoxSons.Controls.Add(Me.CouleurE)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxEu)
        Me.GroupBoxSons.Controls.Add(Me.CouleurET)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxEz)
        Me.GroupBoxSons.Controls.Add(Me.CouleurF)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxF)
        Me.GroupBoxSons.Controls.Add(Me.CouleurG)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxG)
        Me.GroupBoxSons.Controls.Add(Me.CouleurGN)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxGn)
        Me.GroupBoxSons.Controls.Add(Me.CouleurI)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxI)
        Me.GroupBoxSons.Controls.Add(Me.CouleurIEN)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxIen)
        Me.GroupBoxSons.Controls.Add(Me.CouleurAIL)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxIl)
        Me.GroupBoxSons.Controls.Add(Me.CouleurIN)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxIn)
        Me.GroupBoxSons.Controls.Add(Me.CouleurING)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxIng)
        Me.GroupBoxSons.Controls.Add(Me.CouleurION)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxIon)
        Me.GroupBoxSons.Controls.Add(Me.CouleurJ)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxJ)
        Me.GroupBoxSons.Controls.Add(Me.CouleurK)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxK)
        Me.GroupBoxSons.Controls.Add(Me.CouleurL)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxL)
        Me.GroupBoxSons.Controls.Add(Me.CouleurM)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxM)
        Me.GroupBoxSons.Controls.Add(Me.CouleurN)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxN)
        Me.GroupBoxSons.Controls.Add(Me.CouleurO)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxO)
        Me.GroupBoxSons.Controls.Add(Me.CouleurOI)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxOi)
        Me.GroupBoxSons.Controls.Add(Me.CouleurOIN)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxOin)
        Me.GroupBoxSons.Controls.Add(Me.CouleurON)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxOn)
        Me.GroupBoxSons.Controls.Add(Me.CouleurOU)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxOu)
        Me.GroupBoxSons.Controls.Add(Me.CouleurP)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxP)
        Me.GroupBoxSons.Controls.Add(Me.CouleurR)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxR)
        Me.GroupBoxSons.Controls.Add(Me.CouleurS)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxS)
        Me.GroupBoxSons.Controls.Add(Me.CouleurT)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxT)
        Me.GroupBoxSons.Controls.Add(Me.CouleurU)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxU)
        Me.GroupBoxSons.Controls.Add(Me.CouleurUN)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxUn)
        Me.GroupBoxSons.Controls.Add(Me.CouleurV)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxV)
        Me.GroupBoxSons.Controls.Add(Me.CouleurZ)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxZ)
        Me.GroupBoxSons.Controls.Add(Me.CouleurMuette)
        Me.GroupBoxSons.Controls.Add(Me.CheckBoxMuette)
        Me.GroupBoxSons.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSons.Location = New System.Drawing.Point(7, 6)
        Me.GroupBoxSons.Name = "GroupBoxSons"
        Me.GroupBoxSons.Size = New System.Drawing.Size(966, 292)
        Me.GroupBoxSons.TabIndex = 73
        Me.GroupBoxSons.TabStop = False
        Me.GroupBoxSons.Text = "Sons"
        '
        'CouleurA
        '
        Me.CouleurA.BackColor = System.Drawing.Color.Red
        Me.CouleurA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurA.Location = New System.Drawing.Point(216, 23)
        Me.CouleurA.Name = "CouleurA"
        Me.CouleurA.Size = New System.Drawing.Size(20, 20)
        Me.CouleurA.TabIndex = 1
        Me.CouleurA.UseVisualStyleBackColor = False
        '
        'CheckBoxA
        '
        Me.CheckBoxA.AutoSize = True
        Me.CheckBoxA.Location = New System.Drawing.Point(6, 22)
        Me.CheckBoxA.Name = "CheckBoxA"
        Me.CheckBoxA.Size = New System.Drawing.Size(75, 22)
        Me.CheckBoxA.TabIndex = 2
        Me.CheckBoxA.Text = "[a] a"
        Me.CheckBoxA.UseVisualStyleBackColor = True
        '
        'CouleurAI
        '
        Me.CouleurAI.BackColor = System.Drawing.Color.DarkOrange
        Me.CouleurAI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurAI.Location = New System.Drawing.Point(216, 53)
        Me.CouleurAI.Name = "CouleurAI"
        Me.CouleurAI.Size = New System.Drawing.Size(20, 20)
        Me.CouleurAI.TabIndex = 3
        Me.CouleurAI.UseVisualStyleBackColor = False
        '
        'CheckBoxAi
        '
        Me.CheckBoxAi.AutoSize = True
        Me.CheckBoxAi.Location = New System.Drawing.Point(6, 52)
        Me.CheckBoxAi.Name = "CheckBoxAi"
        Me.CheckBoxAi.Size = New System.Drawing.Size(174, 22)
        Me.CheckBoxAi.TabIndex = 4
        Me.CheckBoxAi.Text = "[ɛ] è, ê, ai, ei"
        Me.CheckBoxAi.UseVisualStyleBackColor = True
        '
        'CouleurAN
        '
        Me.CouleurAN.BackColor = System.Drawing.Color.Magenta
        Me.CouleurAN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurAN.Location = New System.Drawing.Point(216, 83)
        Me.CouleurAN.Name = "CouleurAN"
        Me.CouleurAN.Size = New System.Drawing.Size(20, 20)
        Me.CouleurAN.TabIndex = 5
        Me.CouleurAN.UseVisualStyleBackColor = False
        '
        'CheckBoxAn
        '
        Me.CheckBoxAn.AutoSize = True
        Me.CheckBoxAn.Location = New System.Drawing.Point(6, 82)
        Me.CheckBoxAn.Name = "CheckBoxAn"
        Me.CheckBoxAn.Size = New System.Drawing.Size(156, 22)
        Me.CheckBoxAn.TabIndex = 6
        Me.CheckBoxAn.Text = "[ã] an/m, en/m"
        Me.CheckBoxAn.UseVisualStyleBackColor = True
        '
        'CouleurB
        '
        Me.CouleurB.BackColor = System.Drawing.Color.Blue
        Me.CouleurB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurB.Location = New System.Drawing.Point(216, 113)
        Me.CouleurB.Name = "CouleurB"
        Me.CouleurB.Size = New System.Drawing.Size(20, 20)
        Me.CouleurB.TabIndex = 7
        Me.CouleurB.UseVisualStyleBackColor = False
        '
        'CheckBoxB
        '
        Me.CheckBoxB.AutoSize = True
        Me.CheckBoxB.Location = New System.Drawing.Point(6, 112)
        Me.CheckBoxB.Name = "CheckBoxB"
        Me.CheckBoxB.Size = New System.Drawing.Size(75, 22)
        Me.CheckBoxB.TabIndex = 8
        Me.CheckBoxB.Text = "[b] b"
        Me.CheckBoxB.UseVisualStyleBackColor = True
        '
        'CouleurCH
        '
        Me.CouleurCH.BackColor = System.Drawing.Color.DarkGreen
        Me.CouleurCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurCH.Location = New System.Drawing.Point(216, 143)
        Me.CouleurCH.Name = "CouleurCH"
        Me.CouleurCH.Size = New System.Drawing.Size(20, 20)
        Me.CouleurCH.TabIndex = 9
        Me.CouleurCH.UseVisualStyleBackColor = False
        '
        'CheckBoxCh
        '
        Me.CheckBoxCh.AutoSize = True
        Me.CheckBoxCh.Location = New System.Drawing.Point(6, 142)
        Me.CheckBoxCh.Name = "CheckBoxCh"
        Me.CheckBoxCh.Size = New System.Drawing.Size(120, 22)
        Me.CheckBoxCh.TabIndex = 10
        Me.CheckBoxCh.Text = "[ʃ] ch, sh"
        Me.CheckBoxCh.UseVisualStyleBackColor = True
        '
        'CouleurD
        '
        Me.CouleurD.BackColor = System.Drawing.Color.Brown
        Me.CouleurD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurD.Location = New System.Drawing.Point(216, 173)
        Me.CouleurD.Name = "CouleurD"
        Me.CouleurD.Size = New System.Drawing.Size(20, 20)
        Me.CouleurD.TabIndex = 11
        Me.CouleurD.UseVisualStyleBackColor = False
        '
        'CheckBoxD
        '
        Me.CheckBoxD.AutoSize = True
        Me.CheckBoxD.Location = New System.Drawing.Point(6, 172)
        Me.CheckBoxD.Name = "CheckBoxD"
        Me.CheckBoxD.Size = New System.Drawing.Size(111, 22)
        Me.CheckBoxD.TabIndex = 12
        Me.CheckBoxD.Text = "[d] d, dd"
        Me.CheckBoxD.UseVisualStyleBackColor = True
        '
        'CouleurE
        '
        Me.CouleurE.BackColor = System.Drawing.Color.Purple
        Me.CouleurE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurE.Location = New System.Drawing.Point(216, 203)
        Me.CouleurE.Name = "CouleurE"
        Me.CouleurE.Size = New System.Drawing.Size(20, 20)
        Me.CouleurE.TabIndex = 13
        Me.CouleurE.UseVisualStyleBackColor = False
        '
        'CheckBoxEu
        '
        Me.CheckBoxEu.AutoSize = True
        Me.CheckBoxEu.Location = New System.Drawing.Point(6, 202)
        Me.CheckBoxEu.Name = "CheckBoxEu"
        Me.CheckBoxEu.Size = New System.Drawing.Size(165, 22)
        Me.CheckBoxEu.TabIndex = 14
        Me.CheckBoxEu.Text = "[œ] [ø] eu, oeu"
        Me.CheckBoxEu.UseVisualStyleBackColor = True
        '
        'CouleurET
        '
        Me.CouleurET.BackColor = System.Drawing.Color.Goldenrod
        Me.CouleurET.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurET.Location = New System.Drawing.Point(216, 233)
        Me.CouleurET.Name = "CouleurET"
        Me.CouleurET.Size = New System.Drawing.Size(20, 20)
        Me.CouleurET.TabIndex = 15
        Me.CouleurET.UseVisualStyleBackColor = False
        '
        'CheckBoxEz
        '
        Me.CheckBoxEz.AutoSize = True
        Me.CheckBoxEz.Location = New System.Drawing.Point(6, 232)
        Me.CheckBoxEz.Name = "CheckBoxEz"
        Me.CheckBoxEz.Size = New System.Drawing.Size(204, 22)
        Me.CheckBoxEz.TabIndex = 16
        Me.CheckBoxEz.Text = "[e] é, et, ez ,er, ai"
        Me.CheckBoxEz.UseVisualStyleBackColor = True
        '
        'CouleurF
        '
        Me.CouleurF.BackColor = System.Drawing.Color.Teal
        Me.CouleurF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurF.Location = New System.Drawing.Point(216, 263)
        Me.CouleurF.Name = "CouleurF"
        Me.CouleurF.Size = New System.Drawing.Size(20, 20)
        Me.CouleurF.TabIndex = 17
        Me.CouleurF.UseVisualStyleBackColor = False
        '
        'CheckBoxF
        '
        Me.CheckBoxF.AutoSize = True
        Me.CheckBoxF.Location = New System.Drawing.Point(6, 262)
        Me.CheckBoxF.Name = "CheckBoxF"
        Me.CheckBoxF.Size = New System.Drawing.Size(129, 22)
        Me.CheckBoxF.TabIndex = 18
        Me.CheckBoxF.Text = "[f] f,ff,ph"
        Me.CheckBoxF.UseVisualStyleBackColor = True
        '
        'CouleurG
        '
        Me.CouleurG.BackColor = System.Drawing.Color.OliveDrab
        Me.CouleurG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurG.Location = New System.Drawing.Point(456, 23)
        Me.CouleurG.Name = "CouleurG"
        Me.CouleurG.Size = New System.Drawing.Size(20, 20)
        Me.CouleurG.TabIndex = 19
        Me.CouleurG.UseVisualStyleBackColor = False
        '
        'CheckBoxG
        '
        Me.CheckBoxG.AutoSize = True
        Me.CheckBoxG.Location = New System.Drawing.Point(246, 22)
        Me.CheckBoxG.Name = "CheckBoxG"
        Me.CheckBoxG.Size = New System.Drawing.Size(138, 22)
        Me.CheckBoxG.TabIndex = 20
        Me.CheckBoxG.Text = "[g] c, g, gu"
        Me.CheckBoxG.UseVisualStyleBackColor = True
        '
        'CouleurGN
        '
        Me.CouleurGN.BackColor = System.Drawing.Color.SaddleBrown
        Me.CouleurGN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurGN.Location = New System.Drawing.Point(456, 53)
        Me.CouleurGN.Name = "CouleurGN"
        Me.CouleurGN.Size = New System.Drawing.Size(20, 20)
        Me.CouleurGN.TabIndex = 21
        Me.CouleurGN.UseVisualStyleBackColor = False
        '
        'CheckBoxGn
        '
        Me.CheckBoxGn.AutoSize = True
        Me.CheckBoxGn.Location = New System.Drawing.Point(246, 52)
        Me.CheckBoxGn.Name = "CheckBoxGn"
        Me.CheckBoxGn.Size = New System.Drawing.Size(84, 22)
        Me.CheckBoxGn.TabIndex = 22
        Me.CheckBoxGn.Text = "[ɲ] gn"
        Me.CheckBoxGn.UseVisualStyleBackColor = True
        '
        'CouleurI
        '
        Me.CouleurI.BackColor = System.Drawing.Color.DeepPink
        Me.CouleurI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurI.Location = New System.Drawing.Point(456, 83)
        Me.CouleurI.Name = "CouleurI"
        Me.CouleurI.Size = New System.Drawing.Size(20, 20)
        Me.CouleurI.TabIndex = 23
        Me.CouleurI.UseVisualStyleBackColor = False
        '
        'CheckBoxI
        '
        Me.CheckBoxI.AutoSize = True
        Me.CheckBoxI.Location = New System.Drawing.Point(246, 82)
        Me.CheckBoxI.Name = "CheckBoxI"
        Me.CheckBoxI.Size = New System.Drawing.Size(75, 22)
        Me.CheckBoxI.TabIndex = 24
        Me.CheckBoxI.Text = "[i] i"
        Me.CheckBoxI.UseVisualStyleBackColor = True
        '
        'CouleurIEN
        '
        Me.CouleurIEN.BackColor = System.Drawing.Color.Crimson
        Me.CouleurIEN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurIEN.Location = New System.Drawing.Point(456, 113)
        Me.CouleurIEN.Name = "CouleurIEN"
        Me.CouleurIEN.Size = New System.Drawing.Size(20, 20)
        Me.CouleurIEN.TabIndex = 25
        Me.CouleurIEN.UseVisualStyleBackColor = False
        '
        'CheckBoxIen
        '
        Me.CheckBoxIen.AutoSize = True
        Me.CheckBoxIen.Location = New System.Drawing.Point(246, 112)
        Me.CheckBoxIen.Name = "CheckBoxIen"
        Me.CheckBoxIen.Size = New System.Drawing.Size(57, 22)
        Me.CheckBoxIen.TabIndex = 26
        Me.CheckBoxIen.Text = "ien"
        Me.CheckBoxIen.UseVisualStyleBackColor = True
        '
        'CouleurAIL
        '
        Me.CouleurAIL.BackColor = System.Drawing.Color.DarkCyan
        Me.CouleurAIL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurAIL.Location = New System.Drawing.Point(456, 143)
        Me.CouleurAIL.Name = "CouleurAIL"
        Me.CouleurAIL.Size = New System.Drawing.Size(20, 20)
        Me.CouleurAIL.TabIndex = 27
        Me.CouleurAIL.UseVisualStyleBackColor = False
        '
        'CheckBoxIl
        '
        Me.CheckBoxIl.AutoSize = True
        Me.CheckBoxIl.Location = New System.Drawing.Point(246, 142)
        Me.CheckBoxIl.Name = "CheckBoxIl"
        Me.CheckBoxIl.Size = New System.Drawing.Size(165, 22)
        Me.CheckBoxIl.TabIndex = 28
        Me.CheckBoxIl.Text = "[j] (a/e/eu) il"
        Me.CheckBoxIl.UseVisualStyleBackColor = True
        '
        'CouleurIN
        '
        Me.CouleurIN.BackColor = System.Drawing.Color.MediumVioletRed
        Me.CouleurIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurIN.Location = New System.Drawing.Point(456, 173)
        Me.CouleurIN.Name = "CouleurIN"
        Me.CouleurIN.Size = New System.Drawing.Size(20, 20)
        Me.CouleurIN.TabIndex = 29
        Me.CouleurIN.UseVisualStyleBackColor = False
        '
        'CheckBoxIn
        '
        Me.CheckBoxIn.AutoSize = True
        Me.CheckBoxIn.Location = New System.Drawing.Point(246, 172)
        Me.CheckBoxIn.Name = "CheckBoxIn"
        Me.CheckBoxIn.Size = New System.Drawing.Size(204, 22)
        Me.CheckBoxIn.TabIndex = 30
        Me.CheckBoxIn.Text = "[ɛ̃] in/m, yn/m, ein, ain/m"
        Me.CheckBoxIn.UseVisualStyleBackColor = True
        '
        'CouleurING
        '
        Me.CouleurING.BackColor = System.Drawing.Color.SlateBlue
        Me.CouleurING.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurING.Location = New System.Drawing.Point(456, 203)
        Me.CouleurING.Name = "CouleurING"
        Me.CouleurING.Size = New System.Drawing.Size(20, 20)
        Me.CouleurING.TabIndex = 31
        Me.CouleurING.UseVisualStyleBackColor = False
        '
        'CheckBoxIng
        '
        Me.CheckBoxIng.AutoSize = True
        Me.CheckBoxIng.Location = New System.Drawing.Point(246, 202)
        Me.CheckBoxIng.Name = "CheckBoxIng"
        Me.CheckBoxIng.Size = New System.Drawing.Size(93, 22)
        Me.CheckBoxIng.TabIndex = 32
        Me.CheckBoxIng.Text = "[ŋ] ing"
        Me.CheckBoxIng.UseVisualStyleBackColor = True
        '
        'CouleurION
        '
        Me.CouleurION.BackColor = System.Drawing.Color.Chocolate
        Me.CouleurION.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurION.Location = New System.Drawing.Point(456, 233)
        Me.CouleurION.Name = "CouleurION"
        Me.CouleurION.Size = New System.Drawing.Size(20, 20)
        Me.CouleurION.TabIndex = 33
        Me.CouleurION.UseVisualStyleBackColor = False
        '
        'CheckBoxIon
        '
        Me.CheckBoxIon.AutoSize = True
        Me.CheckBoxIon.Location = New System.Drawing.Point(246, 232)
        Me.CheckBoxIon.Name = "CheckBoxIon"
        Me.CheckBoxIon.Size = New System.Drawing.Size(57, 22)
        Me.CheckBoxIon.TabIndex = 34
        Me.CheckBoxIon.Text = "ion"
        Me.CheckBoxIon.UseVisualStyleBackColor = True
        '
        'CouleurJ
        '
        Me.CouleurJ.BackColor = System.Drawing.Color.DarkViolet
        Me.CouleurJ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurJ.Location = New System.Drawing.Point(456, 263)
        Me.CouleurJ.Name = "CouleurJ"
        Me.CouleurJ.Size = New System.Drawing.Size(20, 20)
        Me.CouleurJ.TabIndex = 35
        Me.CouleurJ.UseVisualStyleBackColor = False
        '
        'CheckBoxJ
        '
        Me.CheckBoxJ.AutoSize = True
        Me.CheckBoxJ.Location = New System.Drawing.Point(246, 262)
        Me.CheckBoxJ.Name = "CheckBoxJ"
        Me.CheckBoxJ.Size = New System.Drawing.Size(138, 22)
        Me.CheckBoxJ.TabIndex = 36
        Me.CheckBoxJ.Text = "[ʒ] j, g, ge"
        Me.CheckBoxJ.UseVisualStyleBackColor = True
        '
        'CouleurK
        '
        Me.CouleurK.BackColor = System.Drawing.Color.Green
        Me.CouleurK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurK.Location = New System.Drawing.Point(696, 23)
        Me.CouleurK.Name = "CouleurK"
        Me.CouleurK.Size = New System.Drawing.Size(20, 20)
        Me.CouleurK.TabIndex = 37
        Me.CouleurK.UseVisualStyleBackColor = False
        '
        'CheckBoxK
        '
        Me.CheckBoxK.AutoSize = True
        Me.CheckBoxK.Location = New System.Drawing.Point(486, 22)
        Me.CheckBoxK.Name = "CheckBoxK"
        Me.CheckBoxK.Size = New System.Drawing.Size(129, 22)
        Me.CheckBoxK.TabIndex = 38
        Me.CheckBoxK.Text = "[k] c, k, q"
        Me.CheckBoxK.UseVisualStyleBackColor = True
        '
        'CouleurL
        '
        Me.CouleurL.BackColor = System.Drawing.Color.RoyalBlue
        Me.CouleurL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurL.Location = New System.Drawing.Point(696, 53)
        Me.CouleurL.Name = "CouleurL"
        Me.CouleurL.Size = New System.Drawing.Size(20, 20)
        Me.CouleurL.TabIndex = 39
        Me.CouleurL.UseVisualStyleBackColor = False
        '
        'CheckBoxL
        '
        Me.CheckBoxL.AutoSize = True
        Me.CheckBoxL.Location = New System.Drawing.Point(486, 52)
        Me.CheckBoxL.Name = "CheckBoxL"
        Me.CheckBoxL.Size = New System.Drawing.Size(111, 22)
        Me.CheckBoxL.TabIndex = 40
        Me.CheckBoxL.Text = "[l] l, ll"
        Me.CheckBoxL.UseVisualStyleBackColor = True
        '
        'CouleurM
        '
        Me.CouleurM.BackColor = System.Drawing.Color.Maroon
        Me.CouleurM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurM.Location = New System.Drawing.Point(696, 83)
        Me.CouleurM.Name = "CouleurM"
        Me.CouleurM.Size = New System.Drawing.Size(20, 20)
        Me.CouleurM.TabIndex = 41
        Me.CouleurM.UseVisualStyleBackColor = False
        '
        'CheckBoxM
        '
        Me.CheckBoxM.AutoSize = True
        Me.CheckBoxM.Location = New System.Drawing.Point(486, 82)
        Me.CheckBoxM.Name = "CheckBoxM"
        Me.CheckBoxM.Size = New System.Drawing.Size(102, 22)
        Me.CheckBoxM.TabIndex = 42
        Me.CheckBoxM.Text = "[m] m,mm"
        Me.CheckBoxM.UseVisualStyleBackColor = True
        '
        'CouleurN
        '
        Me.CouleurN.BackColor = System.Drawing.Color.Navy
        Me.CouleurN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurN.Location = New System.Drawing.Point(696, 113)
        Me.CouleurN.Name = "CouleurN"
        Me.CouleurN.Size = New System.Drawing.Size(20, 20)
        Me.CouleurN.TabIndex = 43
        Me.CouleurN.UseVisualStyleBackColor = False
        '
        'CheckBoxN
        '
        Me.CheckBoxN.AutoSize = True
        Me.CheckBoxN.Location = New System.Drawing.Point(486, 112)
        Me.CheckBoxN.Name = "CheckBoxN"
        Me.CheckBoxN.Size = New System.Drawing.Size(111, 22)
        Me.CheckBoxN.TabIndex = 44
        Me.CheckBoxN.Text = "[n] n, nn"
        Me.CheckBoxN.UseVisualStyleBackColor = True
        '
        'CouleurO
        '
        Me.CouleurO.BackColor = System.Drawing.Color.OrangeRed
        Me.CouleurO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurO.Location = New System.Drawing.Point(696, 143)
        Me.CouleurO.Name = "CouleurO"
        Me.CouleurO.Size = New System.Drawing.Size(20, 20)
        Me.CouleurO.TabIndex = 45
        Me.CouleurO.UseVisualStyleBackColor = False
        '
        'CheckBoxO
        '
        Me.CheckBoxO.AutoSize = True
        Me.CheckBoxO.Location = New System.Drawing.Point(486, 142)
        Me.CheckBoxO.Name = "CheckBoxO"
        Me.CheckBoxO.Size = New System.Drawing.Size(192, 22)
        Me.CheckBoxO.TabIndex = 46
        Me.CheckBoxO.Text = "[o] [ɔ] o, au, eau"
        Me.CheckBoxO.UseVisualStyleBackColor = True
        '
        'CouleurOI
        '
        Me.CouleurOI.BackColor = System.Drawing.Color.DarkMagenta
        Me.CouleurOI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurOI.Location = New System.Drawing.Point(696, 173)
        Me.CouleurOI.Name = "CouleurOI"
        Me.CouleurOI.Size = New System.Drawing.Size(20, 20)
        Me.CouleurOI.TabIndex = 47
        Me.CouleurOI.UseVisualStyleBackColor = False
        '
        'CheckBoxOi
        '
        Me.CheckBoxOi.AutoSize = True
        Me.CheckBoxOi.Location = New System.Drawing.Point(486, 172)
        Me.CheckBoxOi.Name = "CheckBoxOi"
        Me.CheckBoxOi.Size = New System.Drawing.Size(93, 22)
        Me.CheckBoxOi.TabIndex = 48
        Me.CheckBoxOi.Text = "[wa] oi"
        Me.CheckBoxOi.UseVisualStyleBackColor = True
        '
        'CouleurOIN
        '
        Me.CouleurOIN.BackColor = System.Drawing.Color.IndianRed
        Me.CouleurOIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurOIN.Location = New System.Drawing.Point(696, 203)
        Me.CouleurOIN.Name = "CouleurOIN"
        Me.CouleurOIN.Size = New System.Drawing.Size(20, 20)
        Me.CouleurOIN.TabIndex = 49
        Me.CouleurOIN.UseVisualStyleBackColor = False
        '
        'CheckBoxOin
        '
        Me.CheckBoxOin.AutoSize = True
        Me.CheckBoxOin.Location = New System.Drawing.Point(486, 202)
        Me.CheckBoxOin.Name = "CheckBoxOin"
        Me.CheckBoxOin.Size = New System.Drawing.Size(111, 22)
        Me.CheckBoxOin.TabIndex = 50
        Me.CheckBoxOin.Text = "oin, ouin"
        Me.CheckBoxOin.UseVisualStyleBackColor = True
        '
        'CouleurON
        '
        Me.CouleurON.BackColor = System.Drawing.Color.Orange
        Me.CouleurON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurON.Location = New System.Drawing.Point(696, 233)
        Me.CouleurON.Name = "CouleurON"
        Me.CouleurON.Size = New System.Drawing.Size(20, 20)
        Me.CouleurON.TabIndex = 51
        Me.CouleurON.UseVisualStyleBackColor = False
        '
        'CheckBoxOn
        '
        Me.CheckBoxOn.AutoSize = True
        Me.CheckBoxOn.Location = New System.Drawing.Point(486, 232)
        Me.CheckBoxOn.Name = "CheckBoxOn"
        Me.CheckBoxOn.Size = New System.Drawing.Size(111, 22)
        Me.CheckBoxOn.TabIndex = 52
        Me.CheckBoxOn.Text = "[ɔ̃] on/m"
        Me.CheckBoxOn.UseVisualStyleBackColor = True
        '
        'CouleurOU
        '
        Me.CouleurOU.BackColor = System.Drawing.Color.Sienna
        Me.CouleurOU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurOU.Location = New System.Drawing.Point(696, 263)
        Me.CouleurOU.Name = "CouleurOU"
        Me.CouleurOU.Size = New System.Drawing.Size(20, 20)
        Me.CouleurOU.TabIndex = 53
        Me.CouleurOU.UseVisualStyleBackColor = False
        '
        'CheckBoxOu
        '
        Me.CheckBoxOu.AutoSize = True
        Me.CheckBoxOu.Location = New System.Drawing.Point(486, 262)
        Me.CheckBoxOu.Name = "CheckBoxOu"
        Me.CheckBoxOu.Size = New System.Drawing.Size(156, 22)
        Me.CheckBoxOu.TabIndex = 54
        Me.CheckBoxOu.Text = "[u] ou, ow, oo"
        Me.CheckBoxOu.UseVisualStyleBackColor = True
        '
        'CouleurP
        '
        Me.CouleurP.BackColor = System.Drawing.Color.DodgerBlue
        Me.CouleurP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurP.Location = New System.Drawing.Point(936, 23)
        Me.CouleurP.Name = "CouleurP"
        Me.CouleurP.Size = New System.Drawing.Size(20, 20)
        Me.CouleurP.TabIndex = 55
        Me.CouleurP.UseVisualStyleBackColor = False
        '
        'CheckBoxP
        '
        Me.CheckBoxP.AutoSize = True
        Me.CheckBoxP.Location = New System.Drawing.Point(726, 22)
        Me.CheckBoxP.Name = "CheckBoxP"
        Me.CheckBoxP.Size = New System.Drawing.Size(111, 22)
        Me.CheckBoxP.TabIndex = 56
        Me.CheckBoxP.Text = "[p] p, pp"
        Me.CheckBoxP.UseVisualStyleBackColor = True
        '
        'CouleurR
        '
        Me.CouleurR.BackColor = System.Drawing.Color.ForestGreen
        Me.CouleurR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurR.Location = New System.Drawing.Point(936, 53)
        Me.CouleurR.Name = "CouleurR"
        Me.CouleurR.Size = New System.Drawing.Size(20, 20)
        Me.CouleurR.TabIndex = 57
        Me.CouleurR.UseVisualStyleBackColor = False
        '
        'CheckBoxR
        '
        Me.CheckBoxR.AutoSize = True
        Me.CheckBoxR.Location = New System.Drawing.Point(726, 52)
        Me.CheckBoxR.Name = "CheckBoxR"
        Me.CheckBoxR.Size = New System.Drawing.Size(111, 22)
        Me.CheckBoxR.TabIndex = 58
        Me.CheckBoxR.Text = "[r] r, rr"
        Me.CheckBoxR.UseVisualStyleBackColor = True
        '
        'CouleurS
        '
        Me.CouleurS.BackColor = System.Drawing.Color.SteelBlue
        Me.CouleurS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurS.Location = New System.Drawing.Point(936, 83)
        Me.CouleurS.Name = "CouleurS"
        Me.CouleurS.Size = New System.Drawing.Size(20, 20)
        Me.CouleurS.TabIndex = 59
        Me.CouleurS.UseVisualStyleBackColor = False
        '
        'CheckBoxS
        '
        Me.CheckBoxS.AutoSize = True
        Me.CheckBoxS.Location = New System.Drawing.Point(726, 82)
        Me.CheckBoxS.Name = "CheckBoxS"
        Me.CheckBoxS.Size = New System.Drawing.Size(165, 22)
        Me.CheckBoxS.TabIndex = 60
        Me.CheckBoxS.Text = "[s] c, ç, s, ss"
        Me.CheckBoxS.UseVisualStyleBackColor = True
        '
        'CouleurT
        '
        Me.CouleurT.BackColor = System.Drawing.Color.DarkSlateGray
        Me.CouleurT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurT.Location = New System.Drawing.Point(936, 113)
        Me.CouleurT.Name = "CouleurT"
        Me.CouleurT.Size = New System.Drawing.Size(20, 20)
        Me.CouleurT.TabIndex = 61
        Me.CouleurT.UseVisualStyleBackColor = False
        '
        'CheckBoxT
        '
        Me.CheckBoxT.AutoSize = True
        Me.CheckBoxT.Location = New System.Drawing.Point(726, 112)
        Me.CheckBoxT.Name = "CheckBoxT"
        Me.CheckBoxT.Size = New System.Drawing.Size(147, 22)
        Me.CheckBoxT.TabIndex = 62
        Me.CheckBoxT.Text = "[t] t, th, tt"
        Me.CheckBoxT.UseVisualStyleBackColor = True
        '
        'CouleurU
        '
        Me.CouleurU.BackColor = System.Drawing.Color.HotPink
        Me.CouleurU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurU.Location = New System.Drawing.Point(936, 143)
        Me.CouleurU.Name = "CouleurU"
        Me.CouleurU.Size = New System.Drawing.Size(20, 20)
        Me.CouleurU.TabIndex = 63
        Me.CouleurU.UseVisualStyleBackColor = False
        '
        'CheckBoxU
        '
        Me.CheckBoxU.AutoSize = True
        Me.CheckBoxU.Location = New System.Drawing.Point(726, 142)
        Me.CheckBoxU.Name = "CheckBoxU"
        Me.CheckBoxU.Size = New System.Drawing.Size(75, 22)
        Me.CheckBoxU.TabIndex = 64
        Me.CheckBoxU.Text = "[y] u"
        Me.CheckBoxU.UseVisualStyleBackColor = True
        '
        'CouleurUN
        '
        Me.CouleurUN.BackColor = System.Drawing.Color.Tomato
        Me.CouleurUN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurUN.Location = New System.Drawing.Point(936, 173)
        Me.CouleurUN.Name = "CouleurUN"
        Me.CouleurUN.Size = New System.Drawing.Size(20, 20)
        Me.CouleurUN.TabIndex = 65
        Me.CouleurUN.UseVisualStyleBackColor = False
        '
        'CheckBoxUn
        '
        Me.CheckBoxUn.AutoSize = True
        Me.CheckBoxUn.Location = New System.Drawing.Point(726, 172)
        Me.CheckBoxUn.Name = "CheckBoxUn"
        Me.CheckBoxUn.Size = New System.Drawing.Size(129, 22)
        Me.CheckBoxUn.TabIndex = 66
        Me.CheckBoxUn.Text = "[œ̃] un, um"
        Me.CheckBoxUn.UseVisualStyleBackColor = True
        '
        'CouleurV
        '
        Me.CouleurV.BackColor = System.Drawing.Color.MediumBlue
        Me.CouleurV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurV.Location = New System.Drawing.Point(936, 203)
        Me.CouleurV.Name = "CouleurV"
        Me.CouleurV.Size = New System.Drawing.Size(20, 20)
        Me.CouleurV.TabIndex = 67
        Me.CouleurV.UseVisualStyleBackColor = False
        '
        'CheckBoxV
        '
        Me.CheckBoxV.AutoSize = True
        Me.CheckBoxV.Location = New System.Drawing.Point(726, 202)
        Me.CheckBoxV.Name = "CheckBoxV"
        Me.CheckBoxV.Size = New System.Drawing.Size(102, 22)
        Me.CheckBoxV.TabIndex = 68
        Me.CheckBoxV.Text = "[v] v, w"
        Me.CheckBoxV.UseVisualStyleBackColor = True
        '
        'CouleurZ
        '
        Me.CouleurZ.BackColor = System.Drawing.Color.SeaGreen
        Me.CouleurZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurZ.Location = New System.Drawing.Point(936, 233)
        Me.CouleurZ.Name = "CouleurZ"
        Me.CouleurZ.Size = New System.Drawing.Size(20, 20)
        Me.CouleurZ.TabIndex = 69
        Me.CouleurZ.UseVisualStyleBackColor = False
        '
        'CheckBoxZ
        '
        Me.CheckBoxZ.AutoSize = True
        Me.CheckBoxZ.Location = New System.Drawing.Point(726, 232)
        Me.CheckBoxZ.Name = "CheckBoxZ"
        Me.CheckBoxZ.Size = New System.Drawing.Size(102, 22)
        Me.CheckBoxZ.TabIndex = 70
        Me.CheckBoxZ.Text = "[z] s, z"
        Me.CheckBoxZ.UseVisualStyleBackColor = True
        '
        'CouleurMuette
        '
        Me.CouleurMuette.BackColor = System.Drawing.Color.Silver
        Me.CouleurMuette.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurMuette.Location = New System.Drawing.Point(936, 263)
        Me.CouleurMuette.Name = "CouleurMuette"
        Me.CouleurMuette.Size = New System.Drawing.Size(20, 20)
        Me.CouleurMuette.TabIndex = 71
        Me.CouleurMuette.UseVisualStyleBackColor = False
        '
        'CheckBoxMuette
        '
        Me.CheckBoxMuette.AutoSize = True
        Me.CheckBoxMuette.Location = New System.Drawing.Point(726, 262)
        Me.CheckBoxMuette.Name = "CheckBoxMuette"
        Me.CheckBoxMuette.Size = New System.Drawing.Size(165, 22)
        Me.CheckBoxMuette.TabIndex = 72
        Me.CheckBoxMuette.Text = "lettres muettes"
        Me.CheckBoxMuette.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.EnregistrerSelection)
        Me.GroupBox2.Controls.Add(Me.ChargerSelection)
        Me.GroupBox2.Controls.Add(Me.BtnDeselectionner)
        Me.GroupBox2.Controls.Add(Me.EnregistrerConfig)
        Me.GroupBox2.Controls.Add(Me.ChargerCouleur)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 302)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(653, 121)
        Me.GroupBox2.TabIndex = 74
        Me.GroupBox2.TabStop = False
        '
        'EnregistrerSelection
        '
        Me.EnregistrerSelection.Location = New System.Drawing.Point(115, 65)
        Me.EnregistrerSelection.Name = "EnregistrerSelection"
        Me.EnregistrerSelection.Size = New System.Drawing.Size(109, 47)
        Me.EnregistrerSelection.TabIndex = 75
        Me.EnregistrerSelection.Text = "Enregistrer la sélection"
        Me.EnregistrerSelection.UseVisualStyleBackColor = True
        '
        'ChargerSelection
        '
        Me.ChargerSelection.Location = New System.Drawing.Point(115, 12)
        Me.ChargerSelection.Name = "ChargerSelection"
        Me.ChargerSelection.Size = New System.Drawing.Size(109, 47)
        Me.ChargerSelection.TabIndex = 76
        Me.ChargerSelection.Text = "Charger la sélection précédente"
        Me.ChargerSelection.UseVisualStyleBackColor = True
        '
        'BtnDeselectionner
        '
        Me.BtnDeselectionner.Location = New System.Drawing.Point(514, 40)
        Me.BtnDeselectionner.Name = "BtnDeselectionner"
        Me.BtnDeselectionner.Size = New System.Drawing.Size(133, 27)
        Me.BtnDeselectionner.TabIndex = 77
        Me.BtnDeselectionner.Text = "Déselectionner tout"
        Me.BtnDeselectionner.UseVisualStyleBackColor = True
        '
        'EnregistrerConfig
        '
        Me.EnregistrerConfig.Location = New System.Drawing.Point(6, 65)
        Me.EnregistrerConfig.Name = "EnregistrerConfig"
        Me.EnregistrerConfig.Size = New System.Drawing.Size(103, 47)
        Me.EnregistrerConfig.TabIndex = 78
        Me.EnregistrerConfig.Text = "Enregistrer les couleurs"
        Me.EnregistrerConfig.UseVisualStyleBackColor = True
        '
        'ChargerCouleur
        '
        Me.ChargerCouleur.Location = New System.Drawing.Point(6, 12)
        Me.ChargerCouleur.Name = "ChargerCouleur"
        Me.ChargerCouleur.Size = New System.Drawing.Size(103, 47)
        Me.ChargerCouleur.TabIndex = 79
        Me.ChargerCouleur.Text = "Charger les couleurs"
        Me.ChargerCouleur.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.souligne)
        Me.GroupBox1.Controls.Add(Me.gras)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(243, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(227, 100)
        Me.GroupBox1.TabIndex = 80
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Affichage des sons"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.col)
        Me.GroupBox3.Controls.Add(Me.Surligne)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 23)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(195, 39)
        Me.GroupBox3.TabIndex = 81
        Me.GroupBox3.TabStop = False
        '
        'col
        '
        Me.col.AutoSize = True
        Me.col.Checked = True
        Me.col.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.col.Location = New System.Drawing.Point(6, 14)
        Me.col.Name = "col"
        Me.col.Size = New System.Drawing.Size(80, 22)
        Me.col.TabIndex = 3
        Me.col.TabStop = True
        Me.col.Text = "Couleur"
        Me.col.UseVisualStyleBackColor = True
        '
        'Surligne
        '
        Me.Surligne.AutoSize = True
        Me.Surligne.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Surligne.Location = New System.Drawing.Point(106, 13)
        Me.Surligne.Name = "Surligne"
        Me.Surligne.Size = New System.Drawing.Size(83, 22)
        Me.Surligne.TabIndex = 53
        Me.Surligne.Text = "Surligné"
        Me.Surligne.UseVisualStyleBackColor = True
        '
        'souligne
        '
        Me.souligne.AutoSize = True
        Me.souligne.Location = New System.Drawing.Point(114, 72)
        Me.souligne.Name = "souligne"
        Me.souligne.Size = New System.Drawing.Size(88, 22)
        Me.souligne.TabIndex = 2
        Me.souligne.Text = "Souligné"
        Me.souligne.UseVisualStyleBackColor = True
        '
        'gras
        '
        Me.gras.AutoSize = True
        Me.gras.Checked = True
        Me.gras.CheckState = System.Windows.Forms.CheckState.Checked
        Me.gras.Location = New System.Drawing.Point(11, 72)
        Me.gras.Name = "gras"
        Me.gras.Size = New System.Drawing.Size(61, 22)
        Me.gras.TabIndex = 1
        Me.gras.Text = "Gras"
        Me.gras.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(825, 398)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 82
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annuler"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Phoneme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 432)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBoxSons)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Phoneme"
        Me.Text = "Sons"
        Me.GroupBoxSons.ResumeLayout(False)
        Me.GroupBoxSons.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBoxSons As System.Windows.Forms.GroupBox
    Friend WithEvents CouleurA As System.Windows.Forms.Button
    Friend WithEvents CheckBoxA As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurAI As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAi As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurAN As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAn As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurB As System.Windows.Forms.Button
    Friend WithEvents CheckBoxB As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurCH As System.Windows.Forms.Button
    Friend WithEvents CheckBoxCh As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurD As System.Windows.Forms.Button
    Friend WithEvents CheckBoxD As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurE As System.Windows.Forms.Button
    Friend WithEvents CheckBoxEu As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurET As System.Windows.Forms.Button
    Friend WithEvents CheckBoxEz As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurF As System.Windows.Forms.Button
    Friend WithEvents CheckBoxF As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurG As System.Windows.Forms.Button
    Friend WithEvents CheckBoxG As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurGN As System.Windows.Forms.Button
    Friend WithEvents CheckBoxGn As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurI As System.Windows.Forms.Button
    Friend WithEvents CheckBoxI As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurIEN As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIen As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurAIL As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIl As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurIN As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIn As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurING As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIng As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurION As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIon As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurJ As System.Windows.Forms.Button
    Friend WithEvents CheckBoxJ As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurK As System.Windows.Forms.Button
    Friend WithEvents CheckBoxK As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurL As System.Windows.Forms.Button
    Friend WithEvents CheckBoxL As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurM As System.Windows.Forms.Button
    Friend WithEvents CheckBoxM As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurN As System.Windows.Forms.Button
    Friend WithEvents CheckBoxN As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurO As System.Windows.Forms.Button
    Friend WithEvents CheckBoxO As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurOI As System.Windows.Forms.Button
    Friend WithEvents CheckBoxOi As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurOIN As System.Windows.Forms.Button
    Friend WithEvents CheckBoxOin As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurON As System.Windows.Forms.Button
    Friend WithEvents CheckBoxOn As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurOU As System.Windows.Forms.Button
    Friend WithEvents CheckBoxOu As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurP As System.Windows.Forms.Button
    Friend WithEvents CheckBoxP As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurR As System.Windows.Forms.Button
    Friend WithEvents CheckBoxR As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurS As System.Windows.Forms.Button
    Friend WithEvents CheckBoxS As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurT As System.Windows.Forms.Button
    Friend WithEvents CheckBoxT As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurU As System.Windows.Forms.Button
    Friend WithEvents CheckBoxU As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurUN As System.Windows.Forms.Button
    Friend WithEvents CheckBoxUn As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurV As System.Windows.Forms.Button
    Friend WithEvents CheckBoxV As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurZ As System.Windows.Forms.Button
    Friend WithEvents CheckBoxZ As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurMuette As System.Windows.Forms.Button
    Friend WithEvents CheckBoxMuette As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents EnregistrerSelection As System.Windows.Forms.Button
    Friend WithEvents ChargerSelection As System.Windows.Forms.Button
    Friend WithEvents BtnDeselectionner As System.Windows.Forms.Button
    Friend WithEvents EnregistrerConfig As System.Windows.Forms.Button
    Friend WithEvents ChargerCouleur As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents col As System.Windows.Forms.RadioButton
    Friend WithEvents Surligne As System.Windows.Forms.RadioButton
    Friend WithEvents souligne As System.Windows.Forms.CheckBox
    Friend WithEvents gras As System.Windows.Forms.CheckBox
End Class
