''' <summary>
''' Tests that startup hands the shared MDI window to the application and that the web resources
''' menu item shows its window. StartProbe subclasses the application class to reach the protected
''' main-form creation step. The second test copies the shipped links.conf into the startup folder's
''' textures subfolder and clicks the item twice, then restores the file.
''' </summary>
Public Class CrebatProTests

    Private Class StartProbe
        Inherits Global.CrebatPro.My.MyApplication

        ''' <summary>
        ''' Runs the protected main-form step without starting the application, so the test can read
        ''' which form it would open.
        ''' </summary>
        Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub Start_hands_the_shared_MDI_window_to_the_application()
        Dim mainWindow = New StartProbe().CreatedMainForm()
        Assert.Same(CrebatPro.Variables.Fenêtre_MDI1, mainWindow)
        Assert.True(mainWindow.IsMdiContainer)
    End Sub

    <Fact>
    Sub Menu_opens_web_resources_and_rereads_links_conf_on_each_opening()
        Dim shipped = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "textures", "links.conf"))
        ' Under Mono, Application.StartupPath is the test host's folder: links.conf is laid there for the test.
        Dim folder = Path.Combine(Application.StartupPath, "textures")
        Dim conf = Path.Combine(folder, "links.conf")
        ' Remember whether the folder existed, so cleanup deletes only a folder the test made.
        Dim created = Not Directory.Exists(folder)
        Directory.CreateDirectory(folder)
        File.WriteAllText(conf, shipped)
        Dim menu = CrebatPro.Variables.Fenêtre_MDI1.RessourcesWebDDSToolStripMenuItem
        Try
            menu.PerformClick()
            Dim first = CrebatPro.Variables.webstartimgs
            Assert.True(first.Visible)
            Assert.Equal(shipped, CrebatPro.Variables.webstart)
            first.Close()
            ' The first window is closed before the file is edited, so the second click must show
            ' a new window that reads the edited link.
            File.WriteAllText(conf, "about:blank#edited")
            menu.PerformClick()
            Assert.NotSame(first, CrebatPro.Variables.webstartimgs)
            Assert.True(CrebatPro.Variables.webstartimgs.Visible)
            Assert.Equal("about:blank#edited", CrebatPro.Variables.webstart)
        Finally
            ' Runs even when an assertion fails, so later runs read the shipped links again.
            CrebatPro.Variables.webstartimgs.Close()
            File.WriteAllText(conf, shipped)
            If created Then Directory.Delete(folder, True)
        End Try
    End Sub
End Class
