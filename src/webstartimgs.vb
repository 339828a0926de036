Partial Public Class webstartimgs

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Sub Form_Load(sender As Object, e As EventArgs)
        ' Read on every load, so links.conf edits apply when the window next opens.
        Variables.webstart = Variables._computer.FileSystem.ReadAllText(Application.StartupPath & "\textures\links.conf", System.Text.Encoding.UTF8)
        webBrowser1.Navigate(Variables.webstart)
    End Sub
End Class
