''' <summary>
''' The scan, View Results and Ignore jobs, through the program's own default instances.
''' </summary>
Public Class ScanTests

    ''' <summary>
    ''' The program's My.Forms collection; each property returns the default instance, which is the
    ''' same object the program reaches through names such as Form7.
    ''' </summary>
    Private Shared ReadOnly Forms As Global.Symeria.My.MyProject.MyForms = Global.Symeria.My.MyProject.Forms

    ''' <summary>
    ''' Starts on tab 0 so a later switch to the results tab shows up, and the click runs Form2's
    ''' handler, which sets the scanning labels and starts Time.
    ''' </summary>
    Private Shared Function StartScan() As Global.Symeria.Form2
        Dim main = Forms.Form2
        main.Show()
        main.TabControl1.SelectedIndex = 0
        main.Button1.PerformClick()
        Return main
    End Function

    <Fact>
    Public Sub ScanOpensTheNoticeFadedInAtTheLowerRightCorner()
        Dim main = StartScan()
        Assert.Equal("Scanning", main.Scanner.Text)
        Assert.Equal("Scanning", main.Status.Text)
        Assert.Equal(Color.Green, main.Status.ForeColor)
        Assert.True(main.Time.Enabled)

        Dim notice = Forms.Form7
        Dim placed As Point
        ' Captures the location when Load fires, so placement is checked as it was when the notice
        ' opened.
        AddHandler notice.Load, Sub() placed = notice.Location
        ' Time_Tick runs only while messages are processed, so the notice appears during this
        ' pump.
        PumpUntil(Function() notice.Visible)
        Assert.True(notice.Visible)
        Assert.True(notice.TopMost)
        Assert.Equal(1.0, notice.Opacity)
        Dim area = Screen.PrimaryScreen.WorkingArea
        ' For a 1920 by 1040 working area and a 300 by 100 notice, this expects (1620, 940).
        Assert.Equal(New Point(area.Right - notice.Width, area.Bottom - notice.Height), placed)
        ' Stopped first, because each further tick would call Form7.Show again.
        main.Time.Stop()
        notice.Close()
    End Sub

    <Fact>
    Public Sub ViewResultsIdlesTheMainWindowOnItsResultsTab()
        Dim main = StartScan()
        ' Hidden so the Visible check below shows that View Results brought it back.
        main.Hide()
        Dim notice = Forms.Form7
        notice.Show()
        notice.ViewResultsButton.PerformClick()
        Assert.Equal("Scanner Idling", main.Scanner.Text)
        Assert.Equal("Idle", main.Status.Text)
        Assert.Equal(Color.Red, main.Status.ForeColor)
        Assert.Equal(FormWindowState.Normal, main.WindowState)
        Assert.Equal(1, main.TabControl1.SelectedIndex)
        Assert.True(main.Visible)
        Assert.False(main.Time.Enabled)
        Assert.True(notice.IsDisposed)
    End Sub

    <Fact>
    Public Sub IgnoreIdlesTheMainWindowAndKeepsItsTab()
        Dim main = StartScan()
        Dim notice = Forms.Form7
        notice.Show()
        notice.Button5.PerformClick()
        Assert.Equal("Scanner Idling", main.Scanner.Text)
        Assert.Equal("Idle", main.Status.Text)
        Assert.Equal(Color.Red, main.Status.ForeColor)
        Assert.Equal(0, main.TabControl1.SelectedIndex)
        Assert.False(main.Time.Enabled)
        Assert.True(notice.IsDisposed)
    End Sub
End Class
