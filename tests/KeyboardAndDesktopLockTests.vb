' The keyboard buttons, "Use Windows OSK" and the Zalsarix Desktop Lock autostart.
Public Class KeyboardAndDesktopLockTests

    <Fact>
    Public Sub KeyboardButtonStartsOskOrTheProgramInTextBox18()
        Dim form = LoggedInForm1()
        ' The log is captured first, so the assertions test only the lines this test adds.
        Dim before As String = ProgramsLog()
        Reveal(Find(Of CheckBox)(form, "WindowsOSK")).Checked = True
        Click(form, "Button10")
        Assert.True(WaitFor(Function() ProgramsLog() = before & "osk" & Environment.NewLine))

        ' A shell script named TabTip is written to the temp folder and made executable with
        ' chmod; when it runs, it touches the marker file.
        Dim keyboard As String = Path.Combine(Path.GetTempPath(), "TabTip")
        Dim started As String = keyboard & ".started"
        ' A marker left over from an earlier run is removed so that it cannot make the wait
        ' succeed.
        File.Delete(started)
        File.WriteAllText(keyboard, "#!/bin/sh" & vbLf & "touch '" & started & "'" & vbLf)
        Process.Start("chmod", "+x " & keyboard).WaitForExit()
        Reveal(Find(Of CheckBox)(form, "WindowsOSK")).Checked = False
        Type(form, "TextBox18", keyboard)
        Click(form, "Button36")
        Assert.True(WaitFor(Function() File.Exists(started)))
        ' No further osk line means the keyboard came from the program in TextBox18.
        Assert.Equal(before & "osk" & Environment.NewLine, ProgramsLog())
        form.Close()
    End Sub

    <Fact>
    Public Sub KeyboardThatCannotStartIsReported()
        Dim form = LoggedInForm1()
        Reveal(Find(Of CheckBox)(form, "WindowsOSK")).Checked = False
        Type(form, "TextBox18", "/nonexistent/TabTip.exe")
        ' A path that cannot be started must show the error text together with the path.
        Assert.Equal("The on-screen keyboard could not be started: /nonexistent/TabTip.exe", Click(form, "Button12").Single())
        form.Close()
    End Sub

    <Fact>
    Public Sub WindowsOskChoiceIsKept()
        Dim form = LoggedInForm1()
        Reveal(Find(Of CheckBox)(form, "WindowsOSK")).Checked = True
        ' The choice is saved when the form closes and restored by the next form.
        form.Close()
        form = LoggedInForm1()
        Assert.True(Find(Of CheckBox)(form, "WindowsOSK").Checked)
        Reveal(Find(Of CheckBox)(form, "WindowsOSK")).Checked = False
        form.Close()
        form = LoggedInForm1()
        Assert.False(Find(Of CheckBox)(form, "WindowsOSK").Checked)
        form.Close()
    End Sub

    <Fact>
    Public Sub DesktopLockAutostartTogglesItsRunValueAndKeepsItsCaption()
        Const Run As String = "HKEY_CURRENT_USER\SOFTWARE\Microsoft\Windows\CurrentVersion\Run\ZalsarixDesktopLock"
        Dim form = LoggedInForm1()
        ' TextBox6's path is the value that Button5 writes into the Run key.
        Type(form, "TextBox6", "/opt/zalsarix/desktop-lock")
        Assert.Equal("Zalsarix Desktop Lock is now configured for Autostart. (Applies to current Windows user!)", Click(form, "Button5").Single())
        Assert.Equal("/opt/zalsarix/desktop-lock", RegistryValue(Run))
        form.Close()

        form = LoggedInForm1()
        ' The new form reads its caption from the autostart set by the previous form.
        Assert.Equal("Disable Zalsarix Desktop Lock Auto Start", Find(Of Button)(form, "Button5").Text)
        Click(form, "Button5")
        Assert.Null(RegistryValue(Run))
        ' TextBox6 is set back to its default path so that later tests see the default settings.
        Type(form, "TextBox6", "C:\Program Files\Zalsarix Desktop Lock\Zalsarix Desktop Lock.exe")
        form.Close()

        form = LoggedInForm1()
        Assert.Equal("Enable Zalsarix Desktop Lock Auto Start", Find(Of Button)(form, "Button5").Text)
        form.Close()
    End Sub
End Class
