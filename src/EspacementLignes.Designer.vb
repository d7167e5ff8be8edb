<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EspacementLignes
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioSimple = New System.Windows.Forms.RadioButton()
        Me.RadioUnEtDemi = New System.Windows.Forms.RadioButton()
        Me.RadioDouble = New System.Windows.Forms.RadioButton()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioSimple)
        Me.GroupBox1.Controls.Add(Me.RadioUnEtDemi)
        Me.GroupBox1.Controls.Add(Me.RadioDouble)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(250, 110)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Espace entre deux lignes"
        '
        'RadioSimple
        '
        Me.RadioSimple.AutoSize = True
        Me.RadioSimple.Location = New System.Drawing.Point(16, 24)
        Me.RadioSimple.Name = "RadioSimple"
        Me.RadioSimple.Size = New System.Drawing.Size(70, 20)
        Me.RadioSimple.TabIndex = 0
        Me.RadioSimple.Text = "Simple"
        Me.RadioSimple.UseVisualStyleBackColor = True
        '
        'RadioUnEtDemi
        '
        Me.RadioUnEtDemi.AutoSize = True
        Me.RadioUnEtDemi.Location = New System.Drawing.Point(16, 50)
        Me.RadioUnEtDemi.Name = "RadioUnEtDemi"
        Me.RadioUnEtDemi.Size = New System.Drawing.Size(110, 20)
        Me.RadioUnEtDemi.TabIndex = 1
        Me.RadioUnEtDemi.Text = "Une et demie"
        Me.RadioUnEtDemi.UseVisualStyleBackColor = True
        '
        'RadioDouble
        '
        Me.RadioDouble.AutoSize = True
        Me.RadioDouble.Location = New System.Drawing.Point(16, 76)
        Me.RadioDouble.Name = "RadioDouble"
        Me.RadioDouble.Size = New System.Drawing.Size(70, 20)
        Me.RadioDouble.TabIndex = 2
        Me.RadioDouble.Text = "Double"
        Me.RadioDouble.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(54, 132)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(100, 30)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(162, 132)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(100, 30)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "Annuler"
        '
        'EspacementLignes
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(274, 174)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EspacementLignes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Espacement des lignes"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioSimple As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUnEtDemi As System.Windows.Forms.RadioButton
    Friend WithEvents RadioDouble As System.Windows.Forms.RadioButton
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
