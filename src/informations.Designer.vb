<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class informations
    Inherits System.Windows.Forms.Form

    Public Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Me
        '
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Name = "informations"
        Me.Text = "informations"
        Me.ResumeLayout(false)
    End Sub

End Class
