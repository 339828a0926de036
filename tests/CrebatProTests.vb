Public Class CrebatProTests

    Private Class StartProbe
        Inherits Global.CrebatPro.My.MyApplication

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
End Class
