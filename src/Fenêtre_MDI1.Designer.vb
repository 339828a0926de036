<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fenêtre_MDI1
    Inherits System.Windows.Forms.Form

    Public MenuStrip1 As System.Windows.Forms.MenuStrip
    Public RessourcesWebDDSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Public Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.RessourcesWebDDSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RessourcesWebDDSToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'RessourcesWebDDSToolStripMenuItem
        '
        Me.RessourcesWebDDSToolStripMenuItem.Name = "RessourcesWebDDSToolStripMenuItem"
        Me.RessourcesWebDDSToolStripMenuItem.Text = "Ressources Web (DDS)"
        '
        'Me
        '
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = true
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Fenêtre_MDI1"
        Me.Text = "CrebatPro"
        Me.MenuStrip1.ResumeLayout(false)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(false)
        Me.PerformLayout()

        AddHandler RessourcesWebDDSToolStripMenuItem.Click, AddressOf Me.RessourcesWebDDSToolStripMenuItem_Click
    End Sub

End Class
