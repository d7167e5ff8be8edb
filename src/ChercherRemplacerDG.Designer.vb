<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChercherRemplacerDG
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.bttnReplaceAll = New System.Windows.Forms.Button()
        Me.bttnReplace = New System.Windows.Forms.Button()
        Me.bttnFindNext = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSearchWord = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RBBas = New System.Windows.Forms.RadioButton()
        Me.RBHaut = New System.Windows.Forms.RadioButton()
        Me.chkWord = New System.Windows.Forms.CheckBox()
        Me.chkCase = New System.Windows.Forms.CheckBox()
        Me.txtSearchReplace = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.bttnReplaceAll, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.bttnReplace, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.bttnFindNext, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(11, 200)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(414, 36)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Location = New System.Drawing.Point(329, 4)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(73, 28)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Fermer"
        '
        'bttnReplaceAll
        '
        Me.bttnReplaceAll.FlatAppearance.BorderColor = System.Drawing.Color.MediumBlue
        Me.bttnReplaceAll.FlatAppearance.BorderSize = 2
        Me.bttnReplaceAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnReplaceAll.Location = New System.Drawing.Point(193, 3)
        Me.bttnReplaceAll.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.bttnReplaceAll.Name = "bttnReplaceAll"
        Me.bttnReplaceAll.Size = New System.Drawing.Size(121, 28)
        Me.bttnReplaceAll.TabIndex = 3
        Me.bttnReplaceAll.Text = "Remplacer Tout"
        Me.bttnReplaceAll.UseVisualStyleBackColor = True
        '
        'bttnReplace
        '
        Me.bttnReplace.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.bttnReplace.FlatAppearance.BorderSize = 2
        Me.bttnReplace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnReplace.Location = New System.Drawing.Point(90, 3)
        Me.bttnReplace.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.bttnReplace.Name = "bttnReplace"
        Me.bttnReplace.Size = New System.Drawing.Size(89, 28)
        Me.bttnReplace.TabIndex = 2
        Me.bttnReplace.Text = "Remplacer"
        Me.bttnReplace.UseVisualStyleBackColor = True
        '
        'bttnFindNext
        '
        Me.bttnFindNext.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.bttnFindNext.FlatAppearance.BorderSize = 2
        Me.bttnFindNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnFindNext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bttnFindNext.Location = New System.Drawing.Point(2, 3)
        Me.bttnFindNext.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.bttnFindNext.Name = "bttnFindNext"
        Me.bttnFindNext.Size = New System.Drawing.Size(73, 28)
        Me.bttnFindNext.TabIndex = 1
        Me.bttnFindNext.Text = "Suivant"
        Me.bttnFindNext.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Chercher"
        '
        'txtSearchWord
        '
        Me.txtSearchWord.Location = New System.Drawing.Point(96, 18)
        Me.txtSearchWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtSearchWord.Name = "txtSearchWord"
        Me.txtSearchWord.Size = New System.Drawing.Size(330, 22)
        Me.txtSearchWord.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.chkWord)
        Me.GroupBox1.Controls.Add(Me.chkCase)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 96)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(417, 95)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Options de recherche"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RBBas)
        Me.GroupBox2.Controls.Add(Me.RBHaut)
        Me.GroupBox2.Location = New System.Drawing.Point(187, 29)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(219, 57)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Direction"
        '
        'RBBas
        '
        Me.RBBas.AutoSize = True
        Me.RBBas.Checked = True
        Me.RBBas.Location = New System.Drawing.Point(123, 26)
        Me.RBBas.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RBBas.Name = "RBBas"
        Me.RBBas.Size = New System.Drawing.Size(91, 20)
        Me.RBBas.TabIndex = 1
        Me.RBBas.TabStop = True
        Me.RBBas.Text = "Vers le bas"
        Me.RBBas.UseVisualStyleBackColor = True
        '
        'RBHaut
        '
        Me.RBHaut.AutoSize = True
        Me.RBHaut.Location = New System.Drawing.Point(13, 26)
        Me.RBHaut.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RBHaut.Name = "RBHaut"
        Me.RBHaut.Size = New System.Drawing.Size(95, 20)
        Me.RBHaut.TabIndex = 0
        Me.RBHaut.Text = "Vers le haut"
        Me.RBHaut.UseVisualStyleBackColor = True
        '
        'chkWord
        '
        Me.chkWord.AutoSize = True
        Me.chkWord.Location = New System.Drawing.Point(19, 60)
        Me.chkWord.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkWord.Name = "chkWord"
        Me.chkWord.Size = New System.Drawing.Size(85, 20)
        Me.chkWord.TabIndex = 1
        Me.chkWord.Text = "Mot entier"
        Me.chkWord.UseVisualStyleBackColor = True
        '
        'chkCase
        '
        Me.chkCase.AutoSize = True
        Me.chkCase.Location = New System.Drawing.Point(21, 29)
        Me.chkCase.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkCase.Name = "chkCase"
        Me.chkCase.Size = New System.Drawing.Size(139, 20)
        Me.chkCase.TabIndex = 0
        Me.chkCase.Text = "Respecter la casse"
        Me.chkCase.UseVisualStyleBackColor = True
        '
        'txtSearchReplace
        '
        Me.txtSearchReplace.Location = New System.Drawing.Point(96, 59)
        Me.txtSearchReplace.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtSearchReplace.Name = "txtSearchReplace"
        Me.txtSearchReplace.Size = New System.Drawing.Size(330, 22)
        Me.txtSearchReplace.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 59)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Remplacer"
        '
        'ChercherRemplacerDG
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 249)
        Me.Controls.Add(Me.txtSearchReplace)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtSearchWord)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChercherRemplacerDG"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Chercher - Remplacer"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSearchWord As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkWord As System.Windows.Forms.CheckBox
    Friend WithEvents chkCase As System.Windows.Forms.CheckBox
    Friend WithEvents txtSearchReplace As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bttnFindNext As System.Windows.Forms.Button
    Friend WithEvents bttnReplaceAll As System.Windows.Forms.Button
    Friend WithEvents bttnReplace As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RBBas As System.Windows.Forms.RadioButton
    Friend WithEvents RBHaut As System.Windows.Forms.RadioButton

End Class
