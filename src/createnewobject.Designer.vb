<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class createnewobject
    Inherits System.Windows.Forms.Form

    Public Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Me
        '
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Name = "createnewobject"
        Me.Text = "createnewobject"
        Me.ResumeLayout(false)
    End Sub

End Class
