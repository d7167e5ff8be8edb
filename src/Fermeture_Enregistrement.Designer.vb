<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fermeture_Enregistrement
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Oui_Button = New System.Windows.Forms.Button()
        Me.Non_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(336, 40)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Le texte a été modifié. Voulez-vous l'enregistrer avant de quitter ?"
        '
        'Oui_Button
        '
        Me.Oui_Button.Location = New System.Drawing.Point(136, 66)
        Me.Oui_Button.Name = "Oui_Button"
        Me.Oui_Button.Size = New System.Drawing.Size(100, 30)
        Me.Oui_Button.TabIndex = 0
        Me.Oui_Button.Text = "Oui"
        '
        'Non_Button
        '
        Me.Non_Button.Location = New System.Drawing.Point(248, 66)
        Me.Non_Button.Name = "Non_Button"
        Me.Non_Button.Size = New System.Drawing.Size(100, 30)
        Me.Non_Button.TabIndex = 1
        Me.Non_Button.Text = "Non"
        '
        'Fermeture_Enregistrement
        '
        Me.AcceptButton = Me.Oui_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 120)
        Me.ControlBox = False
        Me.Controls.Add(Me.Non_Button)
        Me.Controls.Add(Me.Oui_Button)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Fermeture_Enregistrement"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Enregistrer le texte"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Oui_Button As System.Windows.Forms.Button
    Friend WithEvents Non_Button As System.Windows.Forms.Button

End Class
