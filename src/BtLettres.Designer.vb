<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BtLettres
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
        Me.GroupBoxLettres = New System.Windows.Forms.GroupBox()
        Me.CouleurA = New System.Windows.Forms.Button()
        Me.CheckBoxA = New System.Windows.Forms.CheckBox()
        Me.CouleurB = New System.Windows.Forms.Button()
        Me.CheckBoxB = New System.Windows.Forms.CheckBox()
        Me.CouleurC = New System.Windows.Forms.Button()
        Me.CheckBoxC = New System.Windows.Forms.CheckBox()
        Me.CouleurD = New System.Windows.Forms.Button()
        Me.CheckBoxD = New System.Windows.Forms.CheckBox()
        Me.CouleurE = New System.Windows.Forms.Button()
        Me.CheckBoxE = New System.Windows.Forms.CheckBox()
        Me.CouleurF = New System.Windows.Forms.Button()
        Me.CheckBoxF = New System.Windows.Forms.CheckBox()
        Me.CouleurG = New System.Windows.Forms.Button()
        Me.CheckBoxG = New System.Windows.Forms.CheckBox()
        Me.CouleurH = New System.Windows.Forms.Button()
        Me.CheckBoxH = New System.Windows.Forms.CheckBox()
        Me.CouleurI = New System.Windows.Forms.Button()
        Me.CheckBoxI = New System.Windows.Forms.CheckBox()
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
        Me.CouleurP = New System.Windows.Forms.Button()
        Me.CheckBoxP = New System.Windows.Forms.CheckBox()
        Me.CouleurQ = New System.Windows.Forms.Button()
        Me.CheckBoxQ = New System.Windows.Forms.CheckBox()
        Me.CouleurR = New System.Windows.Forms.Button()
        Me.CheckBoxR = New System.Windows.Forms.CheckBox()
        Me.CouleurS = New System.Windows.Forms.Button()
        Me.CheckBoxS = New System.Windows.Forms.CheckBox()
        Me.CouleurT = New System.Windows.Forms.Button()
        Me.CheckBoxT = New System.Windows.Forms.CheckBox()
        Me.CouleurU = New System.Windows.Forms.Button()
        Me.CheckBoxU = New System.Windows.Forms.CheckBox()
        Me.CouleurV = New System.Windows.Forms.Button()
        Me.CheckBoxV = New System.Windows.Forms.CheckBox()
        Me.CouleurW = New System.Windows.Forms.Button()
        Me.CheckBoxW = New System.Windows.Forms.CheckBox()
        Me.CouleurX = New System.Windows.Forms.Button()
        Me.CheckBoxX = New System.Windows.Forms.CheckBox()
        Me.CouleurY = New System.Windows.Forms.Button()
        Me.CheckBoxY = New System.Windows.Forms.CheckBox()
        Me.CouleurZ = New System.Windows.Forms.Button()
        Me.CheckBoxZ = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.GroupBoxLettres.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxLettres
        '
        Me.GroupBoxLettres.Controls.Add(Me.CouleurA)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxA)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurB)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxB)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurC)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxC)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurD)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxD)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurE)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxE)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurF)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxF)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurG)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxG)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurH)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxH)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurI)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxI)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurJ)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxJ)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurK)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxK)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurL)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxL)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurM)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxM)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurN)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxN)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurO)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxO)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurP)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxP)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurQ)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxQ)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurR)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxR)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurS)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxS)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurT)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxT)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurU)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxU)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurV)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxV)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurW)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxW)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurX)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxX)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurY)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxY)
        Me.GroupBoxLettres.Controls.Add(Me.CouleurZ)
        Me.GroupBoxLettres.Controls.Add(Me.CheckBoxZ)
        Me.GroupBoxLettres.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLettres.Location = New System.Drawing.Point(7, 6)
        Me.GroupBoxLettres.Name = "GroupBoxLettres"
        Me.GroupBoxLettres.Size = New System.Drawing.Size(366, 232)
        Me.GroupBoxLettres.TabIndex = 53
        Me.GroupBoxLettres.TabStop = False
        Me.GroupBoxLettres.Text = "Lettres"
        '
        'CouleurA
        '
        Me.CouleurA.BackColor = System.Drawing.Color.Red
        Me.CouleurA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurA.Location = New System.Drawing.Point(66, 23)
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
        Me.CheckBoxA.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxA.TabIndex = 2
        Me.CheckBoxA.Text = "a"
        Me.CheckBoxA.UseVisualStyleBackColor = True
        '
        'CouleurB
        '
        Me.CouleurB.BackColor = System.Drawing.Color.DarkOrange
        Me.CouleurB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurB.Location = New System.Drawing.Point(66, 53)
        Me.CouleurB.Name = "CouleurB"
        Me.CouleurB.Size = New System.Drawing.Size(20, 20)
        Me.CouleurB.TabIndex = 3
        Me.CouleurB.UseVisualStyleBackColor = False
        '
        'CheckBoxB
        '
        Me.CheckBoxB.AutoSize = True
        Me.CheckBoxB.Location = New System.Drawing.Point(6, 52)
        Me.CheckBoxB.Name = "CheckBoxB"
        Me.CheckBoxB.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxB.TabIndex = 4
        Me.CheckBoxB.Text = "b"
        Me.CheckBoxB.UseVisualStyleBackColor = True
        '
        'CouleurC
        '
        Me.CouleurC.BackColor = System.Drawing.Color.Magenta
        Me.CouleurC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurC.Location = New System.Drawing.Point(66, 83)
        Me.CouleurC.Name = "CouleurC"
        Me.CouleurC.Size = New System.Drawing.Size(20, 20)
        Me.CouleurC.TabIndex = 5
        Me.CouleurC.UseVisualStyleBackColor = False
        '
        'CheckBoxC
        '
        Me.CheckBoxC.AutoSize = True
        Me.CheckBoxC.Location = New System.Drawing.Point(6, 82)
        Me.CheckBoxC.Name = "CheckBoxC"
        Me.CheckBoxC.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxC.TabIndex = 6
        Me.CheckBoxC.Text = "c"
        Me.CheckBoxC.UseVisualStyleBackColor = True
        '
        'CouleurD
        '
        Me.CouleurD.BackColor = System.Drawing.Color.Blue
        Me.CouleurD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurD.Location = New System.Drawing.Point(66, 113)
        Me.CouleurD.Name = "CouleurD"
        Me.CouleurD.Size = New System.Drawing.Size(20, 20)
        Me.CouleurD.TabIndex = 7
        Me.CouleurD.UseVisualStyleBackColor = False
        '
        'CheckBoxD
        '
        Me.CheckBoxD.AutoSize = True
        Me.CheckBoxD.Location = New System.Drawing.Point(6, 112)
        Me.CheckBoxD.Name = "CheckBoxD"
        Me.CheckBoxD.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxD.TabIndex = 8
        Me.CheckBoxD.Text = "d"
        Me.CheckBoxD.UseVisualStyleBackColor = True
        '
        'CouleurE
        '
        Me.CouleurE.BackColor = System.Drawing.Color.DarkGreen
        Me.CouleurE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurE.Location = New System.Drawing.Point(66, 143)
        Me.CouleurE.Name = "CouleurE"
        Me.CouleurE.Size = New System.Drawing.Size(20, 20)
        Me.CouleurE.TabIndex = 9
        Me.CouleurE.UseVisualStyleBackColor = False
        '
        'CheckBoxE
        '
        Me.CheckBoxE.AutoSize = True
        Me.CheckBoxE.Location = New System.Drawing.Point(6, 142)
        Me.CheckBoxE.Name = "CheckBoxE"
        Me.CheckBoxE.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxE.TabIndex = 10
        Me.CheckBoxE.Text = "e"
        Me.CheckBoxE.UseVisualStyleBackColor = True
        '
        'CouleurF
        '
        Me.CouleurF.BackColor = System.Drawing.Color.Brown
        Me.CouleurF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurF.Location = New System.Drawing.Point(66, 173)
        Me.CouleurF.Name = "CouleurF"
        Me.CouleurF.Size = New System.Drawing.Size(20, 20)
        Me.CouleurF.TabIndex = 11
        Me.CouleurF.UseVisualStyleBackColor = False
        '
        'CheckBoxF
        '
        Me.CheckBoxF.AutoSize = True
        Me.CheckBoxF.Location = New System.Drawing.Point(6, 172)
        Me.CheckBoxF.Name = "CheckBoxF"
        Me.CheckBoxF.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxF.TabIndex = 12
        Me.CheckBoxF.Text = "f"
        Me.CheckBoxF.UseVisualStyleBackColor = True
        '
        'CouleurG
        '
        Me.CouleurG.BackColor = System.Drawing.Color.Purple
        Me.CouleurG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurG.Location = New System.Drawing.Point(66, 203)
        Me.CouleurG.Name = "CouleurG"
        Me.CouleurG.Size = New System.Drawing.Size(20, 20)
        Me.CouleurG.TabIndex = 13
        Me.CouleurG.UseVisualStyleBackColor = False
        '
        'CheckBoxG
        '
        Me.CheckBoxG.AutoSize = True
        Me.CheckBoxG.Location = New System.Drawing.Point(6, 202)
        Me.CheckBoxG.Name = "CheckBoxG"
        Me.CheckBoxG.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxG.TabIndex = 14
        Me.CheckBoxG.Text = "g"
        Me.CheckBoxG.UseVisualStyleBackColor = True
        '
        'CouleurH
        '
        Me.CouleurH.BackColor = System.Drawing.Color.Goldenrod
        Me.CouleurH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurH.Location = New System.Drawing.Point(156, 23)
        Me.CouleurH.Name = "CouleurH"
        Me.CouleurH.Size = New System.Drawing.Size(20, 20)
        Me.CouleurH.TabIndex = 15
        Me.CouleurH.UseVisualStyleBackColor = False
        '
        'CheckBoxH
        '
        Me.CheckBoxH.AutoSize = True
        Me.CheckBoxH.Location = New System.Drawing.Point(96, 22)
        Me.CheckBoxH.Name = "CheckBoxH"
        Me.CheckBoxH.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxH.TabIndex = 16
        Me.CheckBoxH.Text = "h"
        Me.CheckBoxH.UseVisualStyleBackColor = True
        '
        'CouleurI
        '
        Me.CouleurI.BackColor = System.Drawing.Color.Teal
        Me.CouleurI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurI.Location = New System.Drawing.Point(156, 53)
        Me.CouleurI.Name = "CouleurI"
        Me.CouleurI.Size = New System.Drawing.Size(20, 20)
        Me.CouleurI.TabIndex = 17
        Me.CouleurI.UseVisualStyleBackColor = False
        '
        'CheckBoxI
        '
        Me.CheckBoxI.AutoSize = True
        Me.CheckBoxI.Location = New System.Drawing.Point(96, 52)
        Me.CheckBoxI.Name = "CheckBoxI"
        Me.CheckBoxI.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxI.TabIndex = 18
        Me.CheckBoxI.Text = "i"
        Me.CheckBoxI.UseVisualStyleBackColor = True
        '
        'CouleurJ
        '
        Me.CouleurJ.BackColor = System.Drawing.Color.OliveDrab
        Me.CouleurJ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurJ.Location = New System.Drawing.Point(156, 83)
        Me.CouleurJ.Name = "CouleurJ"
        Me.CouleurJ.Size = New System.Drawing.Size(20, 20)
        Me.CouleurJ.TabIndex = 19
        Me.CouleurJ.UseVisualStyleBackColor = False
        '
        'CheckBoxJ
        '
        Me.CheckBoxJ.AutoSize = True
        Me.CheckBoxJ.Location = New System.Drawing.Point(96, 82)
        Me.CheckBoxJ.Name = "CheckBoxJ"
        Me.CheckBoxJ.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxJ.TabIndex = 20
        Me.CheckBoxJ.Text = "j"
        Me.CheckBoxJ.UseVisualStyleBackColor = True
        '
        'CouleurK
        '
        Me.CouleurK.BackColor = System.Drawing.Color.SaddleBrown
        Me.CouleurK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurK.Location = New System.Drawing.Point(156, 113)
        Me.CouleurK.Name = "CouleurK"
        Me.CouleurK.Size = New System.Drawing.Size(20, 20)
        Me.CouleurK.TabIndex = 21
        Me.CouleurK.UseVisualStyleBackColor = False
        '
        'CheckBoxK
        '
        Me.CheckBoxK.AutoSize = True
        Me.CheckBoxK.Location = New System.Drawing.Point(96, 112)
        Me.CheckBoxK.Name = "CheckBoxK"
        Me.CheckBoxK.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxK.TabIndex = 22
        Me.CheckBoxK.Text = "k"
        Me.CheckBoxK.UseVisualStyleBackColor = True
        '
        'CouleurL
        '
        Me.CouleurL.BackColor = System.Drawing.Color.DeepPink
        Me.CouleurL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurL.Location = New System.Drawing.Point(156, 143)
        Me.CouleurL.Name = "CouleurL"
        Me.CouleurL.Size = New System.Drawing.Size(20, 20)
        Me.CouleurL.TabIndex = 23
        Me.CouleurL.UseVisualStyleBackColor = False
        '
        'CheckBoxL
        '
        Me.CheckBoxL.AutoSize = True
        Me.CheckBoxL.Location = New System.Drawing.Point(96, 142)
        Me.CheckBoxL.Name = "CheckBoxL"
        Me.CheckBoxL.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxL.TabIndex = 24
        Me.CheckBoxL.Text = "l"
        Me.CheckBoxL.UseVisualStyleBackColor = True
        '
        'CouleurM
        '
        Me.CouleurM.BackColor = System.Drawing.Color.Crimson
        Me.CouleurM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurM.Location = New System.Drawing.Point(156, 173)
        Me.CouleurM.Name = "CouleurM"
        Me.CouleurM.Size = New System.Drawing.Size(20, 20)
        Me.CouleurM.TabIndex = 25
        Me.CouleurM.UseVisualStyleBackColor = False
        '
        'CheckBoxM
        '
        Me.CheckBoxM.AutoSize = True
        Me.CheckBoxM.Location = New System.Drawing.Point(96, 172)
        Me.CheckBoxM.Name = "CheckBoxM"
        Me.CheckBoxM.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxM.TabIndex = 26
        Me.CheckBoxM.Text = "m"
        Me.CheckBoxM.UseVisualStyleBackColor = True
        '
        'CouleurN
        '
        Me.CouleurN.BackColor = System.Drawing.Color.DarkCyan
        Me.CouleurN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurN.Location = New System.Drawing.Point(156, 203)
        Me.CouleurN.Name = "CouleurN"
        Me.CouleurN.Size = New System.Drawing.Size(20, 20)
        Me.CouleurN.TabIndex = 27
        Me.CouleurN.UseVisualStyleBackColor = False
        '
        'CheckBoxN
        '
        Me.CheckBoxN.AutoSize = True
        Me.CheckBoxN.Location = New System.Drawing.Point(96, 202)
        Me.CheckBoxN.Name = "CheckBoxN"
        Me.CheckBoxN.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxN.TabIndex = 28
        Me.CheckBoxN.Text = "n"
        Me.CheckBoxN.UseVisualStyleBackColor = True
        '
        'CouleurO
        '
        Me.CouleurO.BackColor = System.Drawing.Color.MediumVioletRed
        Me.CouleurO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurO.Location = New System.Drawing.Point(246, 23)
        Me.CouleurO.Name = "CouleurO"
        Me.CouleurO.Size = New System.Drawing.Size(20, 20)
        Me.CouleurO.TabIndex = 29
        Me.CouleurO.UseVisualStyleBackColor = False
        '
        'CheckBoxO
        '
        Me.CheckBoxO.AutoSize = True
        Me.CheckBoxO.Location = New System.Drawing.Point(186, 22)
        Me.CheckBoxO.Name = "CheckBoxO"
        Me.CheckBoxO.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxO.TabIndex = 30
        Me.CheckBoxO.Text = "o"
        Me.CheckBoxO.UseVisualStyleBackColor = True
        '
        'CouleurP
        '
        Me.CouleurP.BackColor = System.Drawing.Color.SlateBlue
        Me.CouleurP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurP.Location = New System.Drawing.Point(246, 53)
        Me.CouleurP.Name = "CouleurP"
        Me.CouleurP.Size = New System.Drawing.Size(20, 20)
        Me.CouleurP.TabIndex = 31
        Me.CouleurP.UseVisualStyleBackColor = False
        '
        'CheckBoxP
        '
        Me.CheckBoxP.AutoSize = True
        Me.CheckBoxP.Location = New System.Drawing.Point(186, 52)
        Me.CheckBoxP.Name = "CheckBoxP"
        Me.CheckBoxP.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxP.TabIndex = 32
        Me.CheckBoxP.Text = "p"
        Me.CheckBoxP.UseVisualStyleBackColor = True
        '
        'CouleurQ
        '
        Me.CouleurQ.BackColor = System.Drawing.Color.Chocolate
        Me.CouleurQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurQ.Location = New System.Drawing.Point(246, 83)
        Me.CouleurQ.Name = "CouleurQ"
        Me.CouleurQ.Size = New System.Drawing.Size(20, 20)
        Me.CouleurQ.TabIndex = 33
        Me.CouleurQ.UseVisualStyleBackColor = False
        '
        'CheckBoxQ
        '
        Me.CheckBoxQ.AutoSize = True
        Me.CheckBoxQ.Location = New System.Drawing.Point(186, 82)
        Me.CheckBoxQ.Name = "CheckBoxQ"
        Me.CheckBoxQ.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxQ.TabIndex = 34
        Me.CheckBoxQ.Text = "q"
        Me.CheckBoxQ.UseVisualStyleBackColor = True
        '
        'CouleurR
        '
        Me.CouleurR.BackColor = System.Drawing.Color.DarkViolet
        Me.CouleurR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurR.Location = New System.Drawing.Point(246, 113)
        Me.CouleurR.Name = "CouleurR"
        Me.CouleurR.Size = New System.Drawing.Size(20, 20)
        Me.CouleurR.TabIndex = 35
        Me.CouleurR.UseVisualStyleBackColor = False
        '
        'CheckBoxR
        '
        Me.CheckBoxR.AutoSize = True
        Me.CheckBoxR.Location = New System.Drawing.Point(186, 112)
        Me.CheckBoxR.Name = "CheckBoxR"
        Me.CheckBoxR.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxR.TabIndex = 36
        Me.CheckBoxR.Text = "r"
        Me.CheckBoxR.UseVisualStyleBackColor = True
        '
        'CouleurS
        '
        Me.CouleurS.BackColor = System.Drawing.Color.Green
        Me.CouleurS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurS.Location = New System.Drawing.Point(246, 143)
        Me.CouleurS.Name = "CouleurS"
        Me.CouleurS.Size = New System.Drawing.Size(20, 20)
        Me.CouleurS.TabIndex = 37
        Me.CouleurS.UseVisualStyleBackColor = False
        '
        'CheckBoxS
        '
        Me.CheckBoxS.AutoSize = True
        Me.CheckBoxS.Location = New System.Drawing.Point(186, 142)
        Me.CheckBoxS.Name = "CheckBoxS"
        Me.CheckBoxS.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxS.TabIndex = 38
        Me.CheckBoxS.Text = "s"
        Me.CheckBoxS.UseVisualStyleBackColor = True
        '
        'CouleurT
        '
        Me.CouleurT.BackColor = System.Drawing.Color.RoyalBlue
        Me.CouleurT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurT.Location = New System.Drawing.Point(246, 173)
        Me.CouleurT.Name = "CouleurT"
        Me.CouleurT.Size = New System.Drawing.Size(20, 20)
        Me.CouleurT.TabIndex = 39
        Me.CouleurT.UseVisualStyleBackColor = False
        '
        'CheckBoxT
        '
        Me.CheckBoxT.AutoSize = True
        Me.CheckBoxT.Location = New System.Drawing.Point(186, 172)
        Me.CheckBoxT.Name = "CheckBoxT"
        Me.CheckBoxT.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxT.TabIndex = 40
        Me.CheckBoxT.Text = "t"
        Me.CheckBoxT.UseVisualStyleBackColor = True
        '
        'CouleurU
        '
        Me.CouleurU.BackColor = System.Drawing.Color.Maroon
        Me.CouleurU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurU.Location = New System.Drawing.Point(246, 203)
        Me.CouleurU.Name = "CouleurU"
        Me.CouleurU.Size = New System.Drawing.Size(20, 20)
        Me.CouleurU.TabIndex = 41
        Me.CouleurU.UseVisualStyleBackColor = False
        '
        'CheckBoxU
        '
        Me.CheckBoxU.AutoSize = True
        Me.CheckBoxU.Location = New System.Drawing.Point(186, 202)
        Me.CheckBoxU.Name = "CheckBoxU"
        Me.CheckBoxU.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxU.TabIndex = 42
        Me.CheckBoxU.Text = "u"
        Me.CheckBoxU.UseVisualStyleBackColor = True
        '
        'CouleurV
        '
        Me.CouleurV.BackColor = System.Drawing.Color.Navy
        Me.CouleurV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurV.Location = New System.Drawing.Point(336, 23)
        Me.CouleurV.Name = "CouleurV"
        Me.CouleurV.Size = New System.Drawing.Size(20, 20)
        Me.CouleurV.TabIndex = 43
        Me.CouleurV.UseVisualStyleBackColor = False
        '
        'CheckBoxV
        '
        Me.CheckBoxV.AutoSize = True
        Me.CheckBoxV.Location = New System.Drawing.Point(276, 22)
        Me.CheckBoxV.Name = "CheckBoxV"
        Me.CheckBoxV.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxV.TabIndex = 44
        Me.CheckBoxV.Text = "v"
        Me.CheckBoxV.UseVisualStyleBackColor = True
        '
        'CouleurW
        '
        Me.CouleurW.BackColor = System.Drawing.Color.OrangeRed
        Me.CouleurW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurW.Location = New System.Drawing.Point(336, 53)
        Me.CouleurW.Name = "CouleurW"
        Me.CouleurW.Size = New System.Drawing.Size(20, 20)
        Me.CouleurW.TabIndex = 45
        Me.CouleurW.UseVisualStyleBackColor = False
        '
        'CheckBoxW
        '
        Me.CheckBoxW.AutoSize = True
        Me.CheckBoxW.Location = New System.Drawing.Point(276, 52)
        Me.CheckBoxW.Name = "CheckBoxW"
        Me.CheckBoxW.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxW.TabIndex = 46
        Me.CheckBoxW.Text = "w"
        Me.CheckBoxW.UseVisualStyleBackColor = True
        '
        'CouleurX
        '
        Me.CouleurX.BackColor = System.Drawing.Color.DarkMagenta
        Me.CouleurX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurX.Location = New System.Drawing.Point(336, 83)
        Me.CouleurX.Name = "CouleurX"
        Me.CouleurX.Size = New System.Drawing.Size(20, 20)
        Me.CouleurX.TabIndex = 47
        Me.CouleurX.UseVisualStyleBackColor = False
        '
        'CheckBoxX
        '
        Me.CheckBoxX.AutoSize = True
        Me.CheckBoxX.Location = New System.Drawing.Point(276, 82)
        Me.CheckBoxX.Name = "CheckBoxX"
        Me.CheckBoxX.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxX.TabIndex = 48
        Me.CheckBoxX.Text = "x"
        Me.CheckBoxX.UseVisualStyleBackColor = True
        '
        'CouleurY
        '
        Me.CouleurY.BackColor = System.Drawing.Color.SeaGreen
        Me.CouleurY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurY.Location = New System.Drawing.Point(336, 113)
        Me.CouleurY.Name = "CouleurY"
        Me.CouleurY.Size = New System.Drawing.Size(20, 20)
        Me.CouleurY.TabIndex = 49
        Me.CouleurY.UseVisualStyleBackColor = False
        '
        'CheckBoxY
        '
        Me.CheckBoxY.AutoSize = True
        Me.CheckBoxY.Location = New System.Drawing.Point(276, 112)
        Me.CheckBoxY.Name = "CheckBoxY"
        Me.CheckBoxY.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxY.TabIndex = 50
        Me.CheckBoxY.Text = "y"
        Me.CheckBoxY.UseVisualStyleBackColor = True
        '
        'CouleurZ
        '
        Me.CouleurZ.BackColor = System.Drawing.Color.SteelBlue
        Me.CouleurZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurZ.Location = New System.Drawing.Point(336, 143)
        Me.CouleurZ.Name = "CouleurZ"
        Me.CouleurZ.Size = New System.Drawing.Size(20, 20)
        Me.CouleurZ.TabIndex = 51
        Me.CouleurZ.UseVisualStyleBackColor = False
        '
        'CheckBoxZ
        '
        Me.CheckBoxZ.AutoSize = True
        Me.CheckBoxZ.Location = New System.Drawing.Point(276, 142)
        Me.CheckBoxZ.Name = "CheckBoxZ"
        Me.CheckBoxZ.Size = New System.Drawing.Size(39, 22)
        Me.CheckBoxZ.TabIndex = 52
        Me.CheckBoxZ.Text = "z"
        Me.CheckBoxZ.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(225, 242)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 54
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
        'BtLettres
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 278)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBoxLettres)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BtLettres"
        Me.Text = "Lettres"
        Me.GroupBoxLettres.ResumeLayout(False)
        Me.GroupBoxLettres.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBoxLettres As System.Windows.Forms.GroupBox
    Friend WithEvents CouleurA As System.Windows.Forms.Button
    Friend WithEvents CheckBoxA As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurB As System.Windows.Forms.Button
    Friend WithEvents CheckBoxB As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurC As System.Windows.Forms.Button
    Friend WithEvents CheckBoxC As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurD As System.Windows.Forms.Button
    Friend WithEvents CheckBoxD As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurE As System.Windows.Forms.Button
    Friend WithEvents CheckBoxE As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurF As System.Windows.Forms.Button
    Friend WithEvents CheckBoxF As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurG As System.Windows.Forms.Button
    Friend WithEvents CheckBoxG As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurH As System.Windows.Forms.Button
    Friend WithEvents CheckBoxH As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurI As System.Windows.Forms.Button
    Friend WithEvents CheckBoxI As System.Windows.Forms.CheckBox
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
    Friend WithEvents CouleurP As System.Windows.Forms.Button
    Friend WithEvents CheckBoxP As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurQ As System.Windows.Forms.Button
    Friend WithEvents CheckBoxQ As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurR As System.Windows.Forms.Button
    Friend WithEvents CheckBoxR As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurS As System.Windows.Forms.Button
    Friend WithEvents CheckBoxS As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurT As System.Windows.Forms.Button
    Friend WithEvents CheckBoxT As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurU As System.Windows.Forms.Button
    Friend WithEvents CheckBoxU As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurV As System.Windows.Forms.Button
    Friend WithEvents CheckBoxV As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurW As System.Windows.Forms.Button
    Friend WithEvents CheckBoxW As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurX As System.Windows.Forms.Button
    Friend WithEvents CheckBoxX As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurY As System.Windows.Forms.Button
    Friend WithEvents CheckBoxY As System.Windows.Forms.CheckBox
    Friend WithEvents CouleurZ As System.Windows.Forms.Button
    Friend WithEvents CheckBoxZ As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class
