' The jobs of Form1's login panel and tabs, through a shown Form1.
Public Class Form1Tests

    ''' <summary>
    ''' Both paths end in a backslash so that a value name can be appended, and RegistryValue then
    ''' splits the whole string at its last backslash into key and value name.
    ''' </summary>
    Private Const MachinePolicies As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System\"
    Private Const Winlogon As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon\"

    <Fact>
    Public Sub LoginPanelShowsTheTabsOnlyForTheStoredCredentials()
        Dim form = ShowForm1()
        Dim tabs = Find(Of TabControl)(form, "TabControl1")
        Dim wrong = Find(Of Label)(form, "Label35")
        ' Before any login, the tabs stay hidden behind the login panel.
        Assert.False(tabs.Visible)

        ' A wrong entry must leave the tabs hidden and show Label35 instead.
        Find(Of TextBox)(form, "TextBox11").Text = "not the password"
        Click(form, "Button31")
        Assert.False(tabs.Visible)
        Assert.True(wrong.Visible)
        ' Button18 only dismisses the wrong-password notice and does not reveal the tabs.
        Click(form, "Button18")
        Assert.False(wrong.Visible)

        ' An empty TextBox11 matches the stored credential, and LoggedInForm1 relies on this when
        ' it clicks Button31 without typing anything.
        Find(Of TextBox)(form, "TextBox11").Text = ""
        Click(form, "Button31")
        Assert.True(tabs.Visible)
        Assert.False(Find(Of Panel)(form, "Panel1").Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub LoadFillsTheSystemFields()
        Dim form = ShowForm1()
        Assert.Equal(Environment.UserName, Find(Of TextBox)(form, "TextBox3").Text)
        ' The group name is expected as this fixed text, whatever the current user is.
        Assert.Equal("Administrators", Find(Of TextBox)(form, "TextBox4").Text)
        Assert.Equal(Environment.UserDomainName, Find(Of TextBox)(form, "TextBox7").Text)
        Assert.Equal(Environment.UserDomainName, Find(Of TextBox)(form, "TextBox8").Text)
        ' SystemInformation.Network is a Boolean, so the expected text reads, for example,
        ' "Network : True".
        Assert.Equal("Network : " & SystemInformation.Network.ToString(), Find(Of TextBox)(form, "TextBox9").Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub CheckboxStateAndChangedSettingAreKeptThroughCloseAndNewForm1()
        Dim form = LoggedInForm1()
        ' The starting text and checkbox are kept so that the end of the test can put the settings
        ' back for the tests that follow.
        Dim standard As String = Find(Of TextBox)(form, "TextBox5").Text
        ' CheckBox14 belongs to another pair (Button20 and Button26), so its state must come back
        ' unchanged; only the clicked pair's state may change.
        Dim switchUser As Boolean = Find(Of CheckBox)(form, "CheckBox14").Checked
        Click(form, "Button27")
        Type(form, "TextBox5", "/opt/zalsarix/standard")
        form.Close()

        form = LoggedInForm1()
        Assert.True(Find(Of CheckBox)(form, "CheckBox15").Checked)
        ' Any control on a tab page that is not selected reports Visible as False, so the
        ' picture's tab is selected first to test the picture's own flag.
        Assert.True(Reveal(Find(Of PictureBox)(form, "PictureBox7")).Visible)
        Assert.Equal(switchUser, Find(Of CheckBox)(form, "CheckBox14").Checked)
        Assert.Equal("/opt/zalsarix/standard", Find(Of TextBox)(form, "TextBox5").Text)
        ' Button28 and the retyped path undo this test's changes, so the next Form1 starts from
        ' the settings the test found.
        Click(form, "Button28")
        Type(form, "TextBox5", standard)
        form.Close()
    End Sub

    <Fact>
    Public Sub DefaultSettingsComeBackAfterTheFirstClose()
        ' Deletes every user.config under LocalApplicationData that holds the
        ' DrariLix.My.MySettings class, so that Form1 starts with no stored settings.
        For Each stored In Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", SearchOption.AllDirectories)
            If File.ReadAllText(stored).Contains("DrariLix.My.MySettings") Then File.Delete(stored)
        Next
        ' This first Form1 is opened and closed with no stored settings, so the form checked next
        ' is the second one to load them.
        ShowForm1().Close()
        Dim form = LoggedInForm1()
        Assert.Equal("C:\Program Files\ChromeKiosk\ChromeKiosk.exe", Find(Of TextBox)(form, "TextBox5").Text)
        Assert.Equal("Enable Zalsarix Standard Auto Start", Find(Of Button)(form, "Button6").Text)
        Assert.Equal("Enable Zalsarix Desktop Lock Auto Start", Find(Of Button)(form, "Button5").Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub KioskAccountIsCreatedMadeAdministratorOrStandardAndDeleted()
        Dim form = LoggedInForm1()
        Find(Of TextBox)(form, "TextBox1").Text = "KioskTest"
        Find(Of TextBox)(form, "TextBox2").Text = "secret"
        ' Deletes any KioskTest left over from an earlier run; its messages are not checked
        ' because they differ depending on whether the account existed.
        Click(form, "Button4", DialogResult.Yes)

        ' Skip(1) drops the first message box, the one answered Yes, so that only the result
        ' message is compared.
        Assert.Equal({"Zalsarix Account: KioskTest - Created Successfully"}, Click(form, "Button1", DialogResult.Yes).Skip(1))
        Assert.Contains("KioskTest", Members("Administrators"))
        Assert.Contains("KioskTest", Members("Users"))
        ' Creating the same name a second time fails, and the form reports the failure with this
        ' fixed text.
        Assert.Equal({"You need to be logged in as Admin to perform this action"}, Click(form, "Button1", DialogResult.Yes).Skip(1))

        Assert.Equal({"Zalsarix Account: KioskTest - Changed to Standard User."}, Click(form, "Button3", DialogResult.Yes).Skip(1))
        Assert.DoesNotContain("KioskTest", Members("Administrators"))
        Assert.Contains("KioskTest", Members("Users"))
        Assert.Equal({"The specified account name is not a member of the group."}, Click(form, "Button3", DialogResult.Yes).Skip(1))
        Assert.Equal({"Zalsarix Account: KioskTest - Changed to Administrator."}, Click(form, "Button2", DialogResult.Yes).Skip(1))
        Assert.Contains("KioskTest", Members("Administrators"))
        Assert.Equal({"The specified account name is already a member of the group."}, Click(form, "Button2", DialogResult.Yes).Skip(1))

        ' Contains is used because deleting the account shows more than one box.
        Assert.Contains("Zalsarix Account: KioskTest - Deleted.", Click(form, "Button4", DialogResult.Yes))
        Assert.DoesNotContain("KioskTest", Members("Administrators"))
        Assert.DoesNotContain("KioskTest", Members("Users"))
        Assert.Contains("The user name could not be found: KioskTest", String.Join(" ", Click(form, "Button4", DialogResult.Yes)))
        form.Close()
    End Sub

    <Fact>
    Public Sub AutoLoginIsWrittenOnlyWhenThePasswordsMatchAndIsRemoved()
        Dim form = LoggedInForm1()
        ' Button9 first clears any auto login, so that the failed attempt below can be checked
        ' against AutoAdminLogon being "0".
        Click(form, "Button9")
        Find(Of TextBox)(form, "txtWinUserName").Text = "KioskAuto"
        Find(Of TextBox)(form, "txtWinPassword").Text = "one"
        Find(Of TextBox)(form, "txtWinPassword2").Text = "two"
        Assert.StartsWith("Password verification failed", Click(form, "Button8").Single())
        Assert.Equal("0", RegistryValue(Winlogon & "AutoAdminLogon"))

        Find(Of TextBox)(form, "txtWinPassword2").Text = "one"
        ' Once both password boxes match, all three Winlogon values are written, and
        ' DefaultPassword holds the password as plain text.
        Assert.Equal("User Name KioskAuto is now configured for Auto login.", Click(form, "Button8").Single())
        Assert.Equal("1", RegistryValue(Winlogon & "AutoAdminLogon"))
        Assert.Equal("KioskAuto", RegistryValue(Winlogon & "DefaultUserName"))
        Assert.Equal("one", RegistryValue(Winlogon & "DefaultPassword"))

        Click(form, "Button9")
        Assert.Equal("0", RegistryValue(Winlogon & "AutoAdminLogon"))
        ' Removing the auto login deletes the DefaultPassword value rather than leaving it empty.
        Assert.Null(RegistryValue(Winlogon & "DefaultPassword"))
        form.Close()
    End Sub

    <Fact>
    Public Sub UacPromptIsTurnedOffAndOn()
        Dim form = LoggedInForm1()
        ' Finds a button on TabPage5 by its caption; Single throws if no button, or more than one,
        ' has that caption.
        Dim captioned = Function(caption As String) Find(Of TabPage)(form, "TabPage5").Controls.OfType(Of Button)().Single(Function(b) b.Text = caption).Name
        Click(form, captioned("Enable UAC Prompt"))
        ' The expected values are Integers, so the values are read back as DWORDs rather than
        ' strings.
        Assert.Equal(1, RegistryValue(MachinePolicies & "ConsentPromptBehaviorAdmin"))
        Assert.Equal(1, RegistryValue(MachinePolicies & "EnableLUA"))
        Click(form, captioned("Disable UAC Prompt"))
        Assert.Equal(0, RegistryValue(MachinePolicies & "ConsentPromptBehaviorAdmin"))
        form.Close()
    End Sub

    ''' <summary>
    ''' Each row gives the hide and show buttons, the numbers of their two pictures, and values as
    ''' "HKLM:" or "HKCU:" plus a path under Policies. For example, the Button25 row checks
    ''' PictureBox5 and CheckBox13 (5 + 8) against PictureBox13 and CheckBox19 (13 + 6), and
    ''' HKEY_CURRENT_USER\...\Policies\System\DisableLockWorkstation.
    ''' </summary>
    <Theory>
    <InlineData("Button25", "Button19", 5, 13, "HKCU:System\DisableLockWorkstation")>
    <InlineData("Button20", "Button26", 6, 14, "HKLM:Systems\HideFastUserSwitching", "HKLM:System\HideFastUserSwitching")>
    <InlineData("Button27", "Button28", 7, 15, "HKCU:Explorer\NoLogoff")>
    <InlineData("Button21", "Button29", 8, 16, "HKCU:Systems\DisableChangePassword", "HKCU:System\DisableChangePassword")>
    <InlineData("Button22", "Button23", 9, 17, "HKCU:System\DisableTaskMgr")>
    <InlineData("Button24", "Button30", 10, 18, "HKCU:Systems\shutdownwithoutlogon", "HKCU:Explorer\NoClose")>
    Public Sub HideAndShowWriteTheirValuesAndFlipTheirPair(ByVal hide As String, ByVal show As String, ByVal hiddenPicture As Integer, ByVal shownPicture As Integer, ByVal ParamArray values() As String)
        Dim form = LoggedInForm1()
        ' Hide runs first with an expected value of 1, then Show with 0, so the restrictions end
        ' up off again.
        For Each state In {1, 0}
            Click(form, If(state = 1, hide, show))
            For Each value In values
                ' Substring(5) removes the five-character prefix "HKLM:" or "HKCU:", leaving only
                ' the path under Policies.
                Dim root As String = If(value.StartsWith("HKLM:"), "HKEY_LOCAL_MACHINE", "HKEY_CURRENT_USER")
                Assert.Equal(state, RegistryValue(root & "\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\" & value.Substring(5)))
            Next
            Assert.Equal(state = 1, Find(Of PictureBox)(form, "PictureBox" & hiddenPicture).Visible)
            Assert.Equal(state = 0, Find(Of PictureBox)(form, "PictureBox" & shownPicture).Visible)
            Assert.Equal(state = 1, Find(Of CheckBox)(form, "CheckBox" & (hiddenPicture + 8)).Checked)
            Assert.Equal(state = 0, Find(Of CheckBox)(form, "CheckBox" & (shownPicture + 6)).Checked)
        Next
        form.Close()
    End Sub
End Class
