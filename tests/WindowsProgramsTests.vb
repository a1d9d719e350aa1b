' The jobs that Form1 hands to Windows programs (regedit, Shutdown) and to the Run key, with
' their stand-ins from stubs/.
Public Class WindowsProgramsTests

    ''' <summary>
    ''' The trailing backslash lets a key and value name be appended, as in each entry of
    ''' Restrictions.
    ''' </summary>
    Private Const Policies As String = "HKEY_CURRENT_USER\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\"

    ''' <summary>
    ''' Every value that Button17 sets to 1 and Button16 sets back to 0, including both the System
    ''' and the Systems keys and the single HKLM value.
    ''' </summary>
    Private Shared ReadOnly Restrictions() As String = {
        Policies & "System\DisableLockWorkstation", Policies & "System\DisableChangePassword", Policies & "System\DisableTaskMgr",
        Policies & "Systems\HideFastUserSwitching", Policies & "Systems\DisableChangePassword", Policies & "Systems\shutdownwithoutlogon",
        Policies & "Explorer\NoLogoff", Policies & "Explorer\NoClose",
        "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System\HideFastUserSwitching"}

    Private Shared Function Stored(ByVal name As String) As Object
        ReloadRegistry()
        Return RegistryValue(name)
    End Function

    <Fact>
    Public Sub HideAllThenShowAllImportTheirRegFilesAndFlipEveryPair()
        Dim form = LoggedInForm1()
        For Each state In {1, 0}
            ' Flushing before each click writes out and drops the keys this process has open, so
            ' the .reg import and the later reads do not work from stale copies.
            ReloadRegistry()
            Click(form, If(state = 1, "Button17", "Button16"))
            ' WaitFor polls for up to 20 seconds because the import runs in another process;
            ' state.Equals compares a boxed Integer, so a value that is missing or still old keeps
            ' it False.
            Assert.True(WaitFor(Function() Restrictions.All(Function(name) state.Equals(Stored(name)))))
            ' Pictures 4 to 10 are the hidden markers and 12 to 18 their shown partners; for
            ' example, PictureBox4 pairs with PictureBox12.
            For number = 4 To 10
                Assert.Equal(state = 1, Find(Of PictureBox)(form, "PictureBox" & number).Visible)
                Assert.Equal(state = 0, Find(Of PictureBox)(form, "PictureBox" & (number + 8)).Visible)
            Next
            ' CheckBox11 pairs with CheckBox12, and each other box pairs with its number plus 6;
            ' for example, CheckBox13 pairs with CheckBox19.
            For Each number In {11, 13, 14, 15, 16, 17, 18}
                Assert.Equal(state = 1, Find(Of CheckBox)(form, "CheckBox" & number).Checked)
                Assert.Equal(state = 0, Find(Of CheckBox)(form, "CheckBox" & If(number = 11, 12, number + 6)).Checked)
            Next
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub EachShellModeSetsItsShellAndDisableShellModeRemovesIt()
        Const Shell As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows NT\CurrentVersion\Winlogon\Shell"
        Dim form = LoggedInForm1()
        ReloadRegistry()
        ' Last() skips the confirmation box answered Yes and checks only the closing message.
        Assert.Equal("Windows User Account Shell mode activated.", Click(form, "Button35", DialogResult.Yes).Last())
        Assert.True(WaitFor(Function() "C:\Program Files\ChromeKiosk\ChromeKiosk.exe".Equals(Stored(Shell))))
        Assert.Equal("Windows User Account Shell mode activated.", Click(form, "Button7", DialogResult.Yes).Last())
        Assert.True(WaitFor(Function() "C:\Program Files\Zalsarix Desktop Lock\Zalsarix Desktop Lock.exe".Equals(Stored(Shell))))

        ' Removal asks nothing, so exactly one box is expected.
        Assert.Equal("Windows User Account Shell mode removed.", Click(form, "Button37").Single())
        Assert.True(WaitFor(Function() Stored(Shell) Is Nothing))
        form.Close()
    End Sub

    <Fact>
    Public Sub ShutDownStartsShutdownOnlyWhenAnsweredYes()
        Dim form = LoggedInForm1()
        Dim before As String = ProgramsLog()
        Click(form, "Button32", DialogResult.No)
        ' The one-second wait gives a Shutdown started by mistake time to reach the log before the
        ' log is compared.
        Threading.Thread.Sleep(1000)
        Assert.Equal(before, ProgramsLog())

        Click(form, "Button32", DialogResult.Yes)
        ' The log must grow by exactly one line, "Shutdown /s".
        Assert.True(WaitFor(Function() ProgramsLog() = before & "Shutdown /s" & Environment.NewLine))
        form.Close()
    End Sub

    <Fact>
    Public Sub RestartAsksToRestartAndStartsShutdownWithR()
        Dim form = LoggedInForm1()
        Dim before As String = ProgramsLog()
        Assert.Equal("Do you want to restart the PC?", Click(form, "Button34", DialogResult.Yes).Single())
        Assert.True(WaitFor(Function() ProgramsLog() = before & "Shutdown /r" & Environment.NewLine))
        form.Close()
    End Sub

    <Fact>
    Public Sub StandardAutostartTogglesItsRunValueAndCaption()
        Const Run As String = "HKEY_CURRENT_USER\SOFTWARE\Microsoft\Windows\CurrentVersion\Run\ZalsarixStandard"
        Dim form = LoggedInForm1()
        Dim button = Find(Of Button)(form, "Button6")
        Assert.Equal("Enable Zalsarix Standard Auto Start", button.Text)

        Click(form, "Button6")
        ' The Run value must equal TextBox5's current text, whatever the stored setting holds at
        ' that moment.
        Assert.Equal(Find(Of TextBox)(form, "TextBox5").Text, RegistryValue(Run))
        Assert.Equal("Disable Zalsarix Standard Auto Start", button.Text)

        Click(form, "Button6")
        Assert.Null(RegistryValue(Run))
        Assert.Equal("Enable Zalsarix Standard Auto Start", button.Text)
        form.Close()
    End Sub
End Class
