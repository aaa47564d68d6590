''' <summary>
''' Shows a notification window pinned to the bottom-right of the primary screen. It fades in and
''' out, and on either button it sets Form2's scanner and status labels to an idle state, stops
''' Form2.Time, then closes.
''' </summary>
Public Class Form7


    Private Sub Form7_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Fade_Effect.FadeOut()
    End Sub

    Private Sub Form7_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Me.TopMost = True
        ' Aligns the bottom edge with the working area, e.g. bottom 1040 and height 200 give Top
        ' 840.
        Me.Top = Screen.PrimaryScreen.WorkingArea.Bottom - Me.Height
        Me.Left = Screen.PrimaryScreen.WorkingArea.Right - Me.Width
        Fade_Effect.FadeIn()
    End Sub

    Private Sub Label14_Click(sender As System.Object, e As System.EventArgs) Handles Label14.Click

    End Sub

    Private Sub ViewResultsButton_Click(sender As System.Object, e As System.EventArgs) Handles ViewResultsButton.Click
        Form2.Scanner.Text = "Scanner Idling"
        Form2.Status.Text = "Idle"
        Form2.Status.ForeColor = Color.Red
        Form2.WindowState = FormWindowState.Normal
        ' Tab indexes are zero-based, so this selects Form2's second tab.
        Form2.TabControl1.SelectTab(1)
        Form2.Show()
        Form2.Time.Stop()
        Me.Close()
        Fade_Effect.FadeOut()


    End Sub

    ''' <summary>
    ''' Does the same idle reset as ViewResultsButton but leaves Form2's window state, selected tab
    ''' and visibility unchanged.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As System.EventArgs) Handles Button5.Click
        Form2.Scanner.Text = "Scanner Idling"
        Form2.Status.Text = "Idle"
        Form2.Status.ForeColor = Color.Red
        Form2.Time.Stop()
        Me.Close()
    End Sub
End Class
