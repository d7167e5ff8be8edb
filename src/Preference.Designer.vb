<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Preference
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
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.BtnPolice = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelPolice = New System.Windows.Forms.Label()
        Me.LabelTaille = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CouleurSyllabe1 = New System.Windows.Forms.Button()
        Me.CouleurSyllabe2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CouleurMuettes = New System.Windows.Forms.Button()
        Me.CouleurLigne3 = New System.Windows.Forms.Button()
        Me.CouleurLigne2 = New System.Windows.Forms.Button()
        Me.CouleurLigne1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ParametreDefaut = New System.Windows.Forms.Button()
        Me.colorierSyl = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SyllabeEnGrasO = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SyllabeEnGrasN = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(318, 474)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(219, 40)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(4, 4)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(100, 32)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(114, 4)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(100, 32)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annuler"
        '
        'BtnPolice
        '
        Me.BtnPolice.Location = New System.Drawing.Point(51, 52)
        Me.BtnPolice.Name = "BtnPolice"
        Me.BtnPolice.Size = New System.Drawing.Size(136, 42)
        Me.BtnPolice.TabIndex = 1
        Me.BtnPolice.Text = "Police"
        Me.BtnPolice.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Choisir la police par défaut"
        '
        'LabelPolice
        '
        Me.LabelPolice.BackColor = System.Drawing.Color.White
        Me.LabelPolice.Location = New System.Drawing.Point(219, 52)
        Me.LabelPolice.Name = "LabelPolice"
        Me.LabelPolice.Size = New System.Drawing.Size(185, 41)
        Me.LabelPolice.TabIndex = 3
        Me.LabelPolice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTaille
        '
        Me.LabelTaille.BackColor = System.Drawing.Color.White
        Me.LabelTaille.Location = New System.Drawing.Point(417, 52)
        Me.LabelTaille.Name = "LabelTaille"
        Me.LabelTaille.Size = New System.Drawing.Size(90, 41)
        Me.LabelTaille.TabIndex = 4
        Me.LabelTaille.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(275, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 18)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Nom"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(441, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 18)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Taille"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 207)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(234, 18)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Choisir les couleurs des syllabes"
        '
        'CouleurSyllabe1
        '
        Me.CouleurSyllabe1.BackColor = System.Drawing.Color.Blue
        Me.CouleurSyllabe1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurSyllabe1.Location = New System.Drawing.Point(68, 252)
        Me.CouleurSyllabe1.Name = "CouleurSyllabe1"
        Me.CouleurSyllabe1.Size = New System.Drawing.Size(37, 33)
        Me.CouleurSyllabe1.TabIndex = 13
        Me.CouleurSyllabe1.UseVisualStyleBackColor = False
        '
        'CouleurSyllabe2
        '
        Me.CouleurSyllabe2.BackColor = System.Drawing.Color.Red
        Me.CouleurSyllabe2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurSyllabe2.Location = New System.Drawing.Point(143, 252)
        Me.CouleurSyllabe2.Name = "CouleurSyllabe2"
        Me.CouleurSyllabe2.Size = New System.Drawing.Size(37, 33)
        Me.CouleurSyllabe2.TabIndex = 14
        Me.CouleurSyllabe2.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(279, 207)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(263, 18)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Choisir la couleur des lettres muettes"
        '
        'CouleurMuettes
        '
        Me.CouleurMuettes.BackColor = System.Drawing.Color.LightGray
        Me.CouleurMuettes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurMuettes.Location = New System.Drawing.Point(398, 252)
        Me.CouleurMuettes.Name = "CouleurMuettes"
        Me.CouleurMuettes.Size = New System.Drawing.Size(37, 33)
        Me.CouleurMuettes.TabIndex = 16
        Me.CouleurMuettes.UseVisualStyleBackColor = False
        '
        'CouleurLigne3
        '
        Me.CouleurLigne3.BackColor = System.Drawing.Color.LimeGreen
        Me.CouleurLigne3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurLigne3.Location = New System.Drawing.Point(204, 362)
        Me.CouleurLigne3.Name = "CouleurLigne3"
        Me.CouleurLigne3.Size = New System.Drawing.Size(37, 33)
        Me.CouleurLigne3.TabIndex = 21
        Me.CouleurLigne3.UseVisualStyleBackColor = False
        '
        'CouleurLigne2
        '
        Me.CouleurLigne2.BackColor = System.Drawing.Color.Red
        Me.CouleurLigne2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurLigne2.Location = New System.Drawing.Point(139, 362)
        Me.CouleurLigne2.Name = "CouleurLigne2"
        Me.CouleurLigne2.Size = New System.Drawing.Size(37, 33)
        Me.CouleurLigne2.TabIndex = 19
        Me.CouleurLigne2.UseVisualStyleBackColor = False
        '
        'CouleurLigne1
        '
        Me.CouleurLigne1.BackColor = System.Drawing.Color.Blue
        Me.CouleurLigne1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CouleurLigne1.Location = New System.Drawing.Point(72, 362)
        Me.CouleurLigne1.Name = "CouleurLigne1"
        Me.CouleurLigne1.Size = New System.Drawing.Size(37, 33)
        Me.CouleurLigne1.TabIndex = 18
        Me.CouleurLigne1.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 317)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(384, 18)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Choisir les couleurs des lignes coloriées en alternance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ParametreDefaut
        '
        Me.ParametreDefaut.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParametreDefaut.Location = New System.Drawing.Point(420, 417)
        Me.ParametreDefaut.Name = "ParametreDefaut"
        Me.ParametreDefaut.Size = New System.Drawing.Size(109, 40)
        Me.ParametreDefaut.TabIndex = 22
        Me.ParametreDefaut.Text = "Paramètres par défaut"
        Me.ParametreDefaut.UseVisualStyleBackColor = True
        '
        'colorierSyl
        '
        Me.colorierSyl.AutoSize = True
        Me.colorierSyl.Location = New System.Drawing.Point(18, 426)
        Me.colorierSyl.Name = "colorierSyl"
        Me.colorierSyl.Size = New System.Drawing.Size(301, 22)
        Me.colorierSyl.TabIndex = 24
        Me.colorierSyl.Text = "Colorier les syllabes en cours de frappe"
        Me.colorierSyl.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(441, 18)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Mettre les syllabes en évidence avec Gras+Souligné / non gras"
        '
        'SyllabeEnGrasO
        '
        Me.SyllabeEnGrasO.AutoSize = True
        Me.SyllabeEnGrasO.Location = New System.Drawing.Point(18, 12)
        Me.SyllabeEnGrasO.Name = "SyllabeEnGrasO"
        Me.SyllabeEnGrasO.Size = New System.Drawing.Size(50, 22)
        Me.SyllabeEnGrasO.TabIndex = 26
        Me.SyllabeEnGrasO.Text = "Oui" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SyllabeEnGrasO.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SyllabeEnGrasN)
        Me.Panel1.Controls.Add(Me.SyllabeEnGrasO)
        Me.Panel1.Location = New System.Drawing.Point(125, 157)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(238, 47)
        Me.Panel1.TabIndex = 27
        '
        'SyllabeEnGrasN
        '
        Me.SyllabeEnGrasN.AutoSize = True
        Me.SyllabeEnGrasN.Location = New System.Drawing.Point(141, 12)
        Me.SyllabeEnGrasN.Name = "SyllabeEnGrasN"
        Me.SyllabeEnGrasN.Size = New System.Drawing.Size(54, 22)
        Me.SyllabeEnGrasN.TabIndex = 27
        Me.SyllabeEnGrasN.Text = "Non" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SyllabeEnGrasN.UseVisualStyleBackColor = True
        '
        'Preference
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(554, 531)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.colorierSyl)
        Me.Controls.Add(Me.ParametreDefaut)
        Me.Controls.Add(Me.CouleurLigne3)
        Me.Controls.Add(Me.CouleurLigne2)
        Me.Controls.Add(Me.CouleurLigne1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CouleurMuettes)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CouleurSyllabe2)
        Me.Controls.Add(Me.CouleurSyllabe1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelTaille)
        Me.Controls.Add(Me.LabelPolice)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnPolice)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Preference"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Préférences"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents BtnPolice As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelPolice As System.Windows.Forms.Label
    Friend WithEvents LabelTaille As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CouleurSyllabe1 As System.Windows.Forms.Button
    Friend WithEvents CouleurSyllabe2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CouleurMuettes As System.Windows.Forms.Button
    Friend WithEvents CouleurLigne3 As System.Windows.Forms.Button
    Friend WithEvents CouleurLigne2 As System.Windows.Forms.Button
    Friend WithEvents CouleurLigne1 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ParametreDefaut As System.Windows.Forms.Button
    Friend WithEvents colorierSyl As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SyllabeEnGrasO As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SyllabeEnGrasN As System.Windows.Forms.RadioButton

End Class
