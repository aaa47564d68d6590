' Lists and removes programs that Windows starts at logon by reading the value names of three Run
' registry keys: the current user's, the machine-wide one, and its Wow6432Node counterpart for
' 32-bit programs. The load handler fills ListBox1 from the three keys in that order. The remove
' handler tries to delete the selected name from each key, then rebuilds the list the same way.
' The three mouse handlers share drag, mousex and mousey so the form can be moved by dragging its
' surface.
Imports Microsoft.Win32
Public Class StartupManager

    Private Sub StartupManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim machineKey As RegistryKey
        Dim userKey As Microsoft.Win32.RegistryKey

        userKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        Try
            userKey.GetValueNames()
            ' An empty key gives a UBound of -1, so the loop is skipped. A missing key leaves userKey
            ' as Nothing, and the Try swallows the exception.
            For index As Integer = 0 To UBound(userKey.GetValueNames())

                ' Only value names are listed, not the commands they run. A key with values A and
                ' B gives a UBound of 1, so indexes 0 and 1 add both names. A name present in more
                ' than one key appears once per key.
                Me.ListBox1.Items.Add(userKey.GetValueNames()(index))

            Next
            userKey.Close()
        Catch ex As Exception
        End Try



        ' The machine key is opened read-only, which is enough for listing.
        machineKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        Try
            machineKey.GetValueNames()
            For I As Integer = 0 To UBound(machineKey.GetValueNames())
                ListBox1.Items.Add(machineKey.GetValueNames()(I))
            Next
            machineKey.Close()
        Catch ex As Exception
        End Try

        Dim machine32Key As RegistryKey


        ' On 32-bit Windows this path does not exist, so OpenSubKey returns Nothing and the Try
        ' skips it.
        machine32Key = Registry.LocalMachine.OpenSubKey("Software\Wow6432Node\Microsoft\Windows\CurrentVersion\Run")
        Try
            machine32Key.GetValueNames()
            For I As Integer = 0 To UBound(machine32Key.GetValueNames())
                ListBox1.Items.Add(machine32Key.GetValueNames()(I))
            Next
            machine32Key.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RemoveStartupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveStartupButton.Click
        Dim userKey, machineKey, machine32Key As RegistryKey
        ' With no selection this is Nothing, so each DeleteValue below throws and is caught, and
        ' the list is simply reloaded.
        Dim selectedName As String = ListBox1.SelectedItem
        userKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        ' Without administrator rights the machine keys open only for reading, so their deletes
        ' fail inside their Try blocks while the user's own key is still cleaned and all are listed.
        Try
            ' Asking for write access without rights throws, so the Catch reopens the key
            ' read-only to keep it listable.
            machineKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        Catch ex As Exception
            machineKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        End Try
        Try
            machine32Key = Registry.LocalMachine.OpenSubKey("Software\Wow6432Node\Microsoft\Windows\CurrentVersion\Run", True)
        Catch ex As Exception
            machine32Key = Registry.LocalMachine.OpenSubKey("Software\Wow6432Node\Microsoft\Windows\CurrentVersion\Run")
        End Try


        Try
            ' DeleteValue throws when the name is absent. Its own Try lets each key be attempted
            ' independently.
            userKey.DeleteValue(selectedName)
        Catch ex As Exception

        End Try

        Try
            machineKey.DeleteValue(selectedName)
        Catch ex As Exception

        End Try
        Try
            machine32Key.DeleteValue(selectedName)
        Catch ex As Exception

        End Try
        ' The list is cleared first so the rebuild reflects the registry after the deletes.
        ListBox1.Items.Clear()
        Try
            userKey.GetValueNames()
            For I As Integer = 0 To UBound(userKey.GetValueNames())
                ListBox1.Items.Add(userKey.GetValueNames()(I))
            Next
            userKey.Close()
        Catch ex As Exception
        End Try

        Try
            machineKey.GetValueNames()
            For I As Integer = 0 To UBound(machineKey.GetValueNames())
                ListBox1.Items.Add(machineKey.GetValueNames()(I))
            Next
            machineKey.Close()
        Catch ex As Exception
        End Try

        Try
            machine32Key.GetValueNames()
            For I As Integer = 0 To UBound(machine32Key.GetValueNames())
                ListBox1.Items.Add(machine32Key.GetValueNames()(I))
            Next
            machine32Key.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Hides rather than closes, so this form keeps its state while Options is shown restored.
        Me.Hide()
        Options.WindowState = FormWindowState.Normal
        Options.Show()
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Drag state shared by the three mouse handlers below.
    ''' </summary>
    Dim drag As Boolean = False
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub StartupManager_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        ' This stores the cursor's offset from the form's top-left corner. With the cursor at X
        ' 500 and Left 420, mousex is 80. Moving the cursor to 600 sets Left to 520, keeping the
        ' grip point under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub StartupManager_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
        End If

    End Sub

    Private Sub StartupManager_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Clearing the flag stops later moves from repositioning the form.
        drag = False

    End Sub
End Class
