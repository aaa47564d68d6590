''' <summary>
''' Hides the options window and opens the Startup Manager.
''' </summary>
Public Class Options

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        StartupManager.Show()
    End Sub
End Class
