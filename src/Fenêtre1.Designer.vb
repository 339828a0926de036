<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fenêtre1
    Inherits System.Windows.Forms.Form

    Public Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Me
        '
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Name = "Fenêtre1"
        Me.Text = "Fenêtre1"
        Me.ResumeLayout(false)
    End Sub

End Class
