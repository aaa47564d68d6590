''' <summary>
''' The Startup Manager's jobs, reached as the program reaches them: Form2, Options, then the
''' Startup Manager's default instance. Each test writes its own uniquely named Run values. Under
''' Mono, closing a key ends the other open handles to it, so the keys are opened again after the
''' manager acts and the expected names are read before it.
''' </summary>
Public Class StartupManagerTests

    Private Const RunPath As String = "Software\Microsoft\Windows\CurrentVersion\Run"
    Private Const WowRunPath As String = "Software\Wow6432Node\Microsoft\Windows\CurrentVersion\Run"
    Private Shared ReadOnly Forms As Global.Symeria.My.MyProject.MyForms = Global.Symeria.My.MyProject.Forms

    ''' <summary>
    ''' Clearing the default instance makes the next access build a new manager. The route then
    ''' follows the program: Form2's Button2 shows Options, and Options' Button1 hides Options and
    ''' shows the manager.
    ''' </summary>
    Private Shared Function OpenManager() As Global.Symeria.StartupManager
        Forms.StartupManager = Nothing
        Dim main = Forms.Form2
        main.Show()
        main.Button2.PerformClick()
        Dim options = Forms.Options
        options.Button1.PerformClick()
        Return Forms.StartupManager
    End Function

    ''' <summary>
    ''' The keys always come in the order current user, machine, then 32-bit machine view;
    ''' CreateSubKey opens each one writable and creates it if it is absent.
    ''' </summary>
    Private Shared Function RunKeys() As RegistryKey()
        Return {Registry.CurrentUser.CreateSubKey(RunPath), Registry.LocalMachine.CreateSubKey(RunPath),
                Registry.LocalMachine.CreateSubKey(WowRunPath)}
    End Function

    ''' <summary>
    ''' Joins the value names key by key in that order, which is the order the listing is expected
    ''' to follow.
    ''' </summary>
    Private Shared Function AllNames(keys As RegistryKey()) As String()
        Return keys.SelectMany(Function(k) k.GetValueNames()).ToArray()
    End Function

    Private Shared Function Listed(manager As Global.Symeria.StartupManager) As String()
        Return manager.ListBox1.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub ListsTheThreeRunKeysInOrder()
        ' The 32 hex digits of the GUID keep these names apart from existing values and from other
        ' runs.
        Dim name = "SymeriaTest" & Guid.NewGuid().ToString("N")
        Dim keys = RunKeys()
        keys(0).SetValue(name & "User", "user.exe")
        keys(1).SetValue(name & "Machine", "machine.exe")
        keys(2).SetValue(name & "Wow", "wow.exe")
        ' Includes any other values already in the three keys, so the whole listing is compared,
        ' not only the new names.
        Dim expected = AllNames(keys)
        Try
            Dim manager = OpenManager()
            Assert.Equal(expected, Listed(manager))
        Finally
            ' Passing False makes DeleteValue ignore a missing value, so cleanup still works when
            ' nothing is left to delete.
            keys = RunKeys()
            keys(0).DeleteValue(name & "User", False)
            keys(1).DeleteValue(name & "Machine", False)
            keys(2).DeleteValue(name & "Wow", False)
        End Try
    End Sub

    <Fact>
    Public Sub RemoveStartupDeletesTheSelectedNameFromEveryKey()
        Dim name = "SymeriaTest" & Guid.NewGuid().ToString("N")
        Dim keys = RunKeys()
        For Each key In keys
            key.SetValue(name, "gone.exe")
        Next
        ' A second name, in the machine key only, which must survive the removal of name.
        keys(1).SetValue(name & "Kept", "kept.exe")
        Try
            Dim manager = OpenManager()
            ' With nothing selected, the first click must leave name in all three keys.
            manager.ListBox1.SelectedIndex = -1
            manager.RemoveStartupButton.PerformClick()
            keys = RunKeys()
            Assert.All(keys, Sub(k) Assert.Contains(name, k.GetValueNames()))
            ' Computed before the real removal: every current name except name, in key order.
            Dim expected = AllNames(keys).Where(Function(n) n <> name).ToArray()

            manager.ListBox1.SelectedItem = name
            manager.RemoveStartupButton.PerformClick()
            keys = RunKeys()
            Assert.All(keys, Sub(k) Assert.DoesNotContain(name, k.GetValueNames()))
            Assert.Contains(name & "Kept", keys(1).GetValueNames())
            Assert.Equal(expected, Listed(manager))
        Finally
            keys = RunKeys()
            For Each key In keys
                key.DeleteValue(name, False)
            Next
            keys(1).DeleteValue(name & "Kept", False)
        End Try
    End Sub

    <Fact>
    Public Sub CloseReturnsToOptions()
        Dim manager = OpenManager()
        Dim options = Forms.Options
        ' Minimized first so the Normal check shows that closing the manager restores Options.
        options.WindowState = FormWindowState.Minimized
        manager.Button10.PerformClick()
        Assert.False(manager.Visible)
        Assert.True(options.Visible)
        Assert.Equal(FormWindowState.Normal, options.WindowState)
    End Sub

    <Fact>
    Public Sub MinimizeMinimizesTheManager()
        Dim manager = OpenManager()
        manager.Button9.PerformClick()
        PumpUntil(Function() manager.WindowState = FormWindowState.Minimized)
        Assert.Equal(FormWindowState.Minimized, manager.WindowState)
    End Sub

    <Fact>
    Public Sub DragMovesTheWindowUntilTheButtonIsReleased()
        Dim manager = OpenManager()
        manager.Location = New Point(300, 200)
        Dim mouse = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
        ' Invokes Control's protected mouse handlers through reflection; the arguments carry
        ' position (0, 0), so any movement has to come from Cursor.Position.
        Dim raise = Sub(handler As String) GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(manager, {mouse})
        Cursor.Position = New Point(500, 300)
        raise("OnMouseDown")
        Cursor.Position = New Point(520, 310)
        raise("OnMouseMove")
        ' The cursor moved by (20, 10), so the window moves from (300, 200) to (320, 210).
        Assert.Equal(New Point(320, 210), manager.Location)
        raise("OnMouseUp")
        ' Once the button is released, further cursor movement must leave the window where it was.
        Cursor.Position = New Point(600, 400)
        raise("OnMouseMove")
        Assert.Equal(New Point(320, 210), manager.Location)
    End Sub
End Class
