<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class Palette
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Palette))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Syllabe1 = New System.Windows.Forms.ToolStripButton()
        Me.Syllabe2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Muette = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Noir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Syllabe1, Me.Syllabe2, Me.ToolStripSeparator1, Me.Muette, Me.ToolStripSeparator2, Me.Noir, Me.ToolStripButton5})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(49, 142)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Syllabe1
        '
        Me.Syllabe1.BackColor = System.Drawing.Color.Blue
        Me.Syllabe1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Syllabe1.Image = CType(resources.GetObject("Syllabe1.Image"), System.Drawing.Image)
        Me.Syllabe1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Syllabe1.Margin = New System.Windows.Forms.Padding(2)
        Me.Syllabe1.Name = "Syllabe1"
        Me.Syllabe1.Size = New System.Drawing.Size(43, 20)
        Me.Syllabe1.Text = "Syllabe1"
        '
        'Syllabe2
        '
        Me.Syllabe2.BackColor = System.Drawing.Color.Red
        Me.Syllabe2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Syllabe2.Image = CType(resources.GetObject("Syllabe2.Image"), System.Drawing.Image)
        Me.Syllabe2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Syllabe2.Margin = New System.Windows.Forms.Padding(2)
        Me.Syllabe2.Name = "Syllabe2"
        Me.Syllabe2.Size = New System.Drawing.Size(43, 20)
        Me.Syllabe2.Text = "Syllabe2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(47, 6)
        '
        'Muette
        '
        Me.Muette.BackColor = System.Drawing.Color.Silver
        Me.Muette.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Muette.Image = CType(resources.GetObject("Muette.Image"), System.Drawing.Image)
        Me.Muette.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Muette.Margin = New System.Windows.Forms.Padding(2, 1, 2, 2)
        Me.Muette.Name = "Muette"
        Me.Muette.Size = New System.Drawing.Size(43, 20)
        Me.Muette.Text = "Lettres muettes"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(47, 6)
        '
        'Noir
        '
        Me.Noir.BackColor = System.Drawing.Color.Black
        Me.Noir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Noir.Image = CType(resources.GetObject("Noir.Image"), System.Drawing.Image)
        Me.Noir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Noir.Margin = New System.Windows.Forms.Padding(2)
        Me.Noir.Name = "Noir"
        Me.Noir.Size = New System.Drawing.Size(43, 20)
        Me.Noir.Text = "Noir"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Margin = New System.Windows.Forms.Padding(2)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(43, 20)
        Me.ToolStripButton5.Text = "Basculer"
        '
        'Palette
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(49, 166)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Palette"
        Me.TopMost = True
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Syllabe1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Syllabe2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Muette As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents Noir As ToolStripButton
End Class
