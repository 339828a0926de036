<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class webstartimgs
    Inherits System.Windows.Forms.Form

    Public webBrowser1 As System.Windows.Forms.WebBrowser

    Public Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(webstartimgs))
        Me.webBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'webBrowser1
        '
        Me.webBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.webBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webBrowser1.Name = "webBrowser1"
        Me.webBrowser1.Size = New System.Drawing.Size(284, 262)
        Me.webBrowser1.TabIndex = 0
        '
        'Me
        '
        Me.AutoSize = true
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.webBrowser1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "webstartimgs"
        Me.ShowIcon = false
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ressources Web (DDS)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(false)
        
        AddHandler Load, AddressOf Me.Form_Load
    End Sub
    
End Class
