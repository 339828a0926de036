<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fenêtre_MDI1
    Inherits System.Windows.Forms.Form

    Public Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Me
        '
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.IsMdiContainer = true
        Me.Name = "Fenêtre_MDI1"
        Me.Text = "CrebatPro"
        Me.ResumeLayout(false)
    End Sub

End Class
