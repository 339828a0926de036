Partial Public Class Fenêtre_MDI1

    ''' <summary>
    ''' Shows the shared web resources window held in Variables.
    ''' </summary>
    Sub RessourcesWebDDSToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Variables.webstartimgs.Show()
    End Sub
End Class
