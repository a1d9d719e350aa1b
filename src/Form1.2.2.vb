Imports Microsoft.Win32
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.Management
Imports System.Security.Permissions
Imports System.Security.Principal
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim strname As String
        Dim strpasswd As String
        Dim MSG As Integer

        strname = TextBox1.Text
        strpasswd = TextBox2.Text

        MSG = MessageBox.Show("Are you sure you want to delete the Windows Kiosk user account? -> " + TextBox1.Text, "Deleting the Windows Kiosk user account", MessageBoxButtons.YesNo)

        ' 7 and 6 are DialogResult.No and DialogResult.Yes. Declining leaves the account
        ' untouched.
        If MSG = 7 Then

        ElseIf MSG = 6 Then

            Dim isDeleted As Boolean = False
            Try
                ' The WinNT provider binds to the local machine's account database. Removing an
                ' account needs administrator rights, otherwise the Catch shows the error text.
                Using directoryEntry As System.DirectoryServices.DirectoryEntry = New System.DirectoryServices.DirectoryEntry("WinNT://" + System.Environment.MachineName + ",computer")
                    Try
                        ' The account name comes from TextBox1. A name with no matching user is
                        ' reported through the Catch rather than deleting anything.
                        Using childEntry As System.DirectoryServices.DirectoryEntry = directoryEntry.Children.Find(strname, "user")
                            If childEntry IsNot Nothing Then
                                ' Removal takes effect on the directory at once. There is no undo
                                ' step.
                                directoryEntry.Children.Remove(childEntry)
                                isDeleted = True
                                MsgBox("Zalsarix Account: " & TextBox1.Text & " - Deleted.")
                            Else
                                MsgBox("User not found!")
                            End If
                        End Using
                    Catch e1 As Exception
                        MsgBox(e1.Message)
                    End Try
                End Using
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If

    End Sub

Public shared Function WindowsLogOff() As Boolean
		' Flag 0 is EWX_LOGOFF, which ends the current session. The second argument is the
		' shutdown reason code. The Win32 call returns nonzero on success.
		Return ExitWindowsEx(&H0, 0)
	End Function


Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
    Try
        ' The comparison is ordinal and case-sensitive. Nothing is written to the registry unless
        ' both entries match exactly.
        If Not txtWinPassword.Text.Equals(txtWinPassword2.Text) Then
            MessageBox.Show("Password verification failed, Please enter Password/Verify Password", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Resetting DialogResult keeps the form open when it is shown as a dialog.
            DialogResult = System.Windows.Forms.DialogResult.None
            Return
        End If
        Dim regWriter As New WindowsAutoLogin.RegistryWriter
        regWriter.WriteDefaultLogin(txtWinUserName.Text, txtWinPassword.Text)
        MessageBox.Show("User Name " + txtWinUserName.Text + " is now configured for Auto login.", "Windows Automatic Login", MessageBoxButtons.OK, MessageBoxIcon.Information)

    Catch ex As Exception
        ' Any failure from the writer, whatever its cause, is reported as missing admin rights.
        MsgBox("You need to be logged in as Admin to perform this action")
    End Try
End Sub

Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
    Try
        Dim regWriter As New WindowsAutoLogin.RegistryWriter
        regWriter.RemoveDefaultLogin()
        MessageBox.Show("Automatic login info removed.", "Windows Automatic Login Disabled", MessageBoxButtons.OK, MessageBoxIcon.Information)

    Catch ex As Exception
        MsgBox("You need to be logged in as Admin to perform this action")
    End Try
End Sub

Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
    Try
        ' The button caption is the only state for this toggle. A caption that matches neither
        ' string does nothing, so any text change here must be mirrored in the comparisons and
        ' assignments.
        If Button6.Text = "Disable Zalsarix Standard Auto Start" Then
            ' DeleteValue throws if "ZalsarixStandard" is absent, and OpenSubKey returns Nothing
            ' if the Run key is missing. Either way the Catch runs and the caption is not flipped.
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).DeleteValue("ZalsarixStandard")
            Button6.Text = "Enable Zalsarix Standard Auto Start"
            MessageBox.Show("Zalsarix Standard Autostart  disabled. (Applies to current Windows user!)", "Zalsarix Standard Autostart", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf Button6.Text = "Enable Zalsarix Standard Auto Start" Then
            ' The Run value holds TextBox5's text as the command line. It is written under
            ' CurrentUser, so it affects only the account running this tool.
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).SetValue("ZalsarixStandard", TextBox5.Text)
            Button6.Text = "Disable Zalsarix Standard Auto Start"
            MessageBox.Show("Zalsarix Standard is now configured for Autostart. (Applies to current Windows user!)", "Zalsarix Standard Autostart", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    Catch ex As Exception
        ' Every failure, including a missing value, is reported with this one access message.
        MsgBox("Access denied. Please run with Admin rights")

    End Try
End Sub


    ''' <summary>
    ''' Copies the text one character at a time. An empty string gives an empty SecureString, and
    ''' Nothing throws on ToCharArray. The result is typed Object, so callers must cast it. It is
    ''' left writable, and disposing it is the caller's job.
    ''' </summary>
    Function ConvertToSecureString(ByVal str As String) As Object
        Dim ss As New System.Security.SecureString
        For Each c As Char In str.ToCharArray
            ss.AppendChar(c)
        Next
        Return ss
    End Function

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim MSG As Integer
        MSG = MessageBox.Show("This lets you re-start this program with different admin rights. (if UAC Prompt is disabled you might not see the Windows User Account options)" + TextBox1.Text, "Restarting program with Admin right", MessageBoxButtons.YesNo)

        If MSG = 7 Then

        ElseIf MSG = 6 Then
            Dim startInfo As New ProcessStartInfo()
            ' ShellExecute must stay on: the "runas" verb is only honoured through the shell, and
            ' it is what raises the UAC elevation request.
            startInfo.UseShellExecute = True
            ' Keeps the current directory for the new instance, so the relative "\Windows\..."
            ' paths used by the .reg imports resolve against the same drive.
            startInfo.WorkingDirectory = Environment.CurrentDirectory
            startInfo.FileName = Application.ExecutablePath
            startInfo.Verb = "runas"

            Try

                ' If the user cancels the elevation prompt, Process.Start throws and this instance
                ' keeps running.
                Process.Start(startInfo)

            Catch
                Exit Sub
            End Try

            ' Exit only after the elevated copy has started, so the tool is never left with no
            ' running instance.
            Application.Exit()
        End If

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Try
            Dim proc As New Process()
            Dim info As New ProcessStartInfo()
            info.FileName = "regedit"
            ' /S imports the file without any confirmation. The leading backslash roots the path
            ' at the current drive, not at a fixed folder.
            info.Arguments = "/S  \Windows\DisableMultiplePCFunctions.reg"
            proc.StartInfo = info

            ' Start returns as soon as regedit is launched. The import is not waited for, and its
            ' exit code is not read before the indicators below are set.
            proc.Start()


            ' Sets every indicator to the all-locked state: PictureBox4-10 shown, PictureBox12-18
            ' hidden, CheckBox11 and CheckBox13-18 checked, CheckBox12 and CheckBox19-24 cleared.
            ' Button16 sets the exact opposite, so each feature always has exactly one of its pair
            ' shown.
            PictureBox4.Visible = True
            PictureBox5.Visible = True
            PictureBox6.Visible = True
            PictureBox7.Visible = True
            PictureBox8.Visible = True
            PictureBox9.Visible = True
            PictureBox10.Visible = True
            PictureBox12.Visible = False
            PictureBox13.Visible = False
            PictureBox14.Visible = False
            PictureBox15.Visible = False
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = False
            CheckBox11.Checked = True
            CheckBox12.Checked = False
            CheckBox19.Checked = False
            CheckBox20.Checked = False
            CheckBox21.Checked = False
            CheckBox22.Checked = False
            CheckBox23.Checked = False
            CheckBox24.Checked = False
            CheckBox13.Checked = True
            CheckBox14.Checked = True
            CheckBox15.Checked = True
            CheckBox16.Checked = True
            CheckBox17.Checked = True
            CheckBox18.Checked = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pairs with Button19. PictureBox5/13 and CheckBox13/19 track the lock state and must be
    ''' flipped together in both handlers.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            ' The policy values are DWORDs: 1 blocks the feature and 0 allows it. The matching
            ' enable handler writes 0 rather than deleting the value.
            softwareMicrosoft.SetValue("DisableLockWorkstation", 1, RegistryValueKind.DWord)
            ' Indicators are updated only after SetValue succeeds. If it throws, the Catch leaves
            ' the UI as it was.
            PictureBox5.Visible = True
            PictureBox13.Visible = False
            CheckBox13.Checked = True
            CheckBox19.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pairs with Button26, which writes 0 to the same two keys. PictureBox6/14 and CheckBox14/20
    ''' show the result.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            ' Opening HKLM for writing without elevation throws, and the silent Catch then skips
            ' every step below.
            softwareMicrosoft = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft.SetValue("HideFastUserSwitching", 1, RegistryValueKind.DWord)


            Dim softwareMicrosoft2 As Microsoft.Win32.RegistryKey
            softwareMicrosoft2 = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If softwareMicrosoft2 Is Nothing Then
                softwareMicrosoft2 = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft2.SetValue("HideFastUserSwitching", 1, RegistryValueKind.DWord)


            PictureBox6.Visible = True
            PictureBox14.Visible = False
            CheckBox14.Checked = True
            CheckBox20.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pairs with Button28. NoLogoff lives under the Explorer policies key, not under System.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft.SetValue("NoLogoff", 1, RegistryValueKind.DWord)

            PictureBox7.Visible = True
            PictureBox15.Visible = False
            CheckBox15.Checked = True
            CheckBox21.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft.SetValue("DisableChangePassword", 1, RegistryValueKind.DWord)


            Dim softwareMicrosoft2 As Microsoft.Win32.RegistryKey
            softwareMicrosoft2 = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If softwareMicrosoft2 Is Nothing Then
                softwareMicrosoft2 = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft2.SetValue("DisableChangePassword", 1, RegistryValueKind.DWord)

            PictureBox8.Visible = True
            PictureBox16.Visible = False
            CheckBox16.Checked = True
            CheckBox22.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pairs with Button23. PictureBox9/17 and CheckBox17/23 show the Task Manager state.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft.SetValue("DisableTaskMgr", 1, RegistryValueKind.DWord)

            PictureBox9.Visible = True
            PictureBox17.Visible = False
            CheckBox17.Checked = True
            CheckBox23.Checked = False


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pairs with Button30, which writes 0 to both values. NoClose removes the shutdown commands
    ''' from the Start menu.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Systems", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Systems", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft.SetValue("shutdownwithoutlogon", 1, RegistryValueKind.DWord)

            Dim softwareMicrosoft2 As Microsoft.Win32.RegistryKey
            softwareMicrosoft2 = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
            If softwareMicrosoft2 Is Nothing Then
                softwareMicrosoft2 = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft2.SetValue("NoClose", 1, RegistryValueKind.DWord)

            PictureBox10.Visible = True
            PictureBox18.Visible = False

            CheckBox18.Checked = True
            CheckBox24.Checked = False


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of Button17. It imports the enabling .reg file and flips every indicator pair the
    ''' other way.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Try
            Dim proc As New Process()
            Dim info As New ProcessStartInfo()
            info.FileName = "regedit"
            info.Arguments = "/S  \Windows\EnableMultiplePCfunctions.reg"
            proc.StartInfo = info

            proc.Start()


            PictureBox12.Visible = True
            PictureBox13.Visible = True
            PictureBox14.Visible = True
            PictureBox15.Visible = True
            PictureBox16.Visible = True
            PictureBox17.Visible = True
            PictureBox18.Visible = True
            PictureBox4.Visible = False
            PictureBox5.Visible = False
            PictureBox6.Visible = False
            PictureBox7.Visible = False
            PictureBox8.Visible = False
            PictureBox9.Visible = False
            PictureBox10.Visible = False
            CheckBox12.Checked = True
            CheckBox11.Checked = False
            CheckBox19.Checked = True
            CheckBox20.Checked = True
            CheckBox21.Checked = True
            CheckBox22.Checked = True
            CheckBox23.Checked = True
            CheckBox24.Checked = True
            CheckBox13.Checked = False
            CheckBox14.Checked = False
            CheckBox15.Checked = False
            CheckBox16.Checked = False
            CheckBox17.Checked = False
            CheckBox18.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reverses Button25. It must keep the same key path and value name, or lock and unlock will
    ''' diverge.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If


            softwareMicrosoft.SetValue("DisableLockWorkstation", 0, RegistryValueKind.DWord)


            PictureBox13.Visible = True
            PictureBox5.Visible = False
            CheckBox19.Checked = True
            CheckBox13.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft.SetValue("HideFastUserSwitching", 0, RegistryValueKind.DWord)


            Dim softwareMicrosoft2 As Microsoft.Win32.RegistryKey
            softwareMicrosoft2 = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If softwareMicrosoft2 Is Nothing Then
                softwareMicrosoft2 = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft2.SetValue("HideFastUserSwitching", 0, RegistryValueKind.DWord)


            PictureBox14.Visible = True
            PictureBox6.Visible = False
            CheckBox20.Checked = True
            CheckBox14.Checked = False


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft.SetValue("NoLogoff", 0, RegistryValueKind.DWord)

            PictureBox15.Visible = True
            PictureBox7.Visible = False
            CheckBox21.Checked = True
            CheckBox15.Checked = False


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft.SetValue("DisableChangePassword", 0, RegistryValueKind.DWord)


            Dim softwareMicrosoft2 As Microsoft.Win32.RegistryKey
            softwareMicrosoft2 = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If softwareMicrosoft2 Is Nothing Then
                softwareMicrosoft2 = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft2.SetValue("DisableChangePassword", 0, RegistryValueKind.DWord)

            PictureBox16.Visible = True
            PictureBox8.Visible = False
            CheckBox22.Checked = True
            CheckBox16.Checked = False


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft.SetValue("DisableTaskMgr", 0, RegistryValueKind.DWord)

            PictureBox17.Visible = True
            PictureBox9.Visible = False
            CheckBox23.Checked = True
            CheckBox17.Checked = False


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Systems", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Systems", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft.SetValue("shutdownwithoutlogon", 0, RegistryValueKind.DWord)

            Dim softwareMicrosoft2 As Microsoft.Win32.RegistryKey
            softwareMicrosoft2 = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
            If softwareMicrosoft2 Is Nothing Then
                softwareMicrosoft2 = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            softwareMicrosoft2.SetValue("NoClose", 0, RegistryValueKind.DWord)

            PictureBox18.Visible = True
            PictureBox10.Visible = False

            CheckBox24.Checked = True
            CheckBox18.Checked = False


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' HKLM writes need an elevated process. Failures are swallowed, so nothing tells the user the
    ''' setting did not change.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            ' For administrators, ConsentPromptBehaviorAdmin 1 asks for credentials on the secure
            ' desktop.
            softwareMicrosoft.SetValue("ConsentPromptBehaviorAdmin", 1, RegistryValueKind.DWord)

            Dim msICS As Microsoft.Win32.RegistryKey
            msICS = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
            If msICS Is Nothing Then
                msICS = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            ' EnableLUA 1 turns UAC on. Windows applies this change only after a restart.
            msICS.SetValue("EnableLUA", 1, RegistryValueKind.DWord)
        Catch ex As Exception


        End Try

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Try
            Dim softwareMicrosoft As Microsoft.Win32.RegistryKey
            softwareMicrosoft = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
            If softwareMicrosoft Is Nothing Then
                softwareMicrosoft = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If

            ' Value 0 elevates administrators without any prompt. Button13's restart then gives no
            ' chance to pick another account.
            softwareMicrosoft.SetValue("ConsentPromptBehaviorAdmin", 0, RegistryValueKind.DWord)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click

        ' And evaluates both comparisons. The default Option Compare Binary makes them
        ' case-sensitive, and two empty pairs also match.
        If TextBox10.Text = TextBox12.Text And TextBox11.Text = TextBox13.Text Then
            ' Hiding Panel1 reveals the settings. On a mismatch TabControl1 stays hidden and
            ' Label35 shows the error.
            Panel1.Visible = False
            TabControl1.Visible = True
        Else
            Label35.Visible = True
            TabControl1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Only dismisses the error label. The settings stay hidden until Button31 succeeds.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Label35.Visible = False
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged

    End Sub

    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged

    End Sub

End Class
