Imports Microsoft.Win32
''' <summary>
''' Lists value names from three Run keys (current user, machine, 32-bit machine) and removes a
''' selected name from all of them.
''' </summary>
Public Class StartupManager

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim key As RegistryKey
        Dim oReg As Microsoft.Win32.RegistryKey

        oReg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        Try
            oReg.GetValueNames()
            ' An empty key gives a UBound of -1, so the loop is skipped. A missing key leaves oReg
            ' as Nothing, and the Try swallows the exception.
            For index As Integer = 0 To UBound(oReg.GetValueNames())

                Me.ListBox1.Items.Add(oReg.GetValueNames()(index))

            Next
            oReg.Close()
        Catch ex As Exception
        End Try



        key = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        Try
            key.GetValueNames()
            For I As Integer = 0 To UBound(key.GetValueNames())
                ListBox1.Items.Add(key.GetValueNames()(I))
            Next
            key.Close()
        Catch ex As Exception
        End Try

        Dim key2 As RegistryKey


        ' On 64-bit Windows this key holds the 32-bit entries. Where it is absent, the list is
        ' left unchanged.
        key2 = Registry.LocalMachine.OpenSubKey("Software\Wow6432Node\Microsoft\Windows\CurrentVersion\Run")
        Try
            key2.GetValueNames()
            For I As Integer = 0 To UBound(key2.GetValueNames())
                ListBox1.Items.Add(key2.GetValueNames()(I))
            Next
            key2.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Dim key, key2, key86 As RegistryKey
        ' Only names are listed, so a name found in several keys is deleted from each. With no
        ' selection, every DeleteValue fails inside its Try.
        Dim stuff As String = ListBox1.SelectedItem
        key = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        ' Without administrator rights the machine keys open only for reading, so their deletes
        ' fail inside their Try blocks while the user's own key is still cleaned and all are listed.
        Try
            key2 = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        Catch ex As Exception
            key2 = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        End Try
        Try
            key86 = Registry.LocalMachine.OpenSubKey("Software\Wow6432Node\Microsoft\Windows\CurrentVersion\Run", True)
        Catch ex As Exception
            key86 = Registry.LocalMachine.OpenSubKey("Software\Wow6432Node\Microsoft\Windows\CurrentVersion\Run")
        End Try


        ' Each delete has its own Try so that a key without the value does not stop the others.
        Try
            key.DeleteValue(stuff)
        Catch ex As Exception

        End Try

        Try
            key2.DeleteValue(stuff)
        Catch ex As Exception

        End Try
        Try
            key86.DeleteValue(stuff)
        Catch ex As Exception

        End Try
        ' Rebuilt in the same key order as on load.
        ListBox1.Items.Clear()
        Try
            key.GetValueNames()
            For I As Integer = 0 To UBound(key.GetValueNames())
                ListBox1.Items.Add(key.GetValueNames()(I))
            Next
            key.Close()
        Catch ex As Exception
        End Try

        Try
            key2.GetValueNames()
            For I As Integer = 0 To UBound(key2.GetValueNames())
                ListBox1.Items.Add(key2.GetValueNames()(I))
            Next
            key2.Close()
        Catch ex As Exception
        End Try

        Try
            key86.GetValueNames()
            For I As Integer = 0 To UBound(key86.GetValueNames())
                ListBox1.Items.Add(key86.GetValueNames()(I))
            Next
            key86.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Hide()
        ' Restored before Show so a minimized Options form reappears.
        Options.WindowState = FormWindowState.Normal
        Options.Show()
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Dim drag As Boolean = False
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' The form is borderless, so dragging is handled here. Clicks on child controls do not reach
    ''' these handlers.
    ''' </summary>
    Private Sub Startupmananger_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        ' Cursor offset from the form's corner. For example, cursor X 500 with Left 300 gives 200,
        ' and moving the cursor to 520 sets Left to 320.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub Startupmananger_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
        End If

    End Sub

    Private Sub Startupmananger_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False

    End Sub
End Class
