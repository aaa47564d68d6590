''' <summary>
''' The main window. The detection engine is not part of this source: a scan runs until Time
''' ticks, then the scan-completed notice opens.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Scanner.Text = "Scanning"
        Status.Text = "Scanning"
        Status.ForeColor = Color.Green
        Time.Start()
    End Sub

    Private Sub Time_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Time.Tick
        Form7.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Options.Show()
    End Sub
End Class
