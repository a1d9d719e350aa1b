' Switches Windows policy restrictions on and off by writing DWORD values under the Policies
' registry keys, then shows the new state through paired indicator controls. Each restricting
' handler writes 1 and its restoring partner writes 0 to the same value names, and each then flips
' one PictureBox pair and one CheckBox pair. These controls are the only state the handlers share,
' so they show what was last clicked in this session rather than what the registry holds. Other
' handlers import .reg files through regedit, some under the credentials typed into TextBox1,
' TextBox2 and TextBox7, and some ask for confirmation before running shutdown with /s, /l or /r.
' Most handlers wrap their work in a Try whose Catch does nothing, so a failure gives no message
' unless the handler catches Win32Exception itself.
Imports System.ComponentModel
Imports System.DirectoryServices.AccountManagement
Imports System.Runtime.InteropServices
Imports System.DirectoryServices
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports System.Security
Imports System.Diagnostics
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox1, TextBox2 and TextBox7 supply the user name, password and domain that Button35 and
    ''' Button7 put on ProcessStartInfo; Main in Module2 also reads TextBox1 and TextBox2 through
    ''' the default Form1 instance.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PictureBox13 to PictureBox18 are shown, one each, by the restoring handlers Button19,
    ''' Button26, Button28, Button29, Button23 and Button30; PictureBox12 is changed only by
    ''' Button16.
    ''' </summary>
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The restricting handlers check CheckBox13 to CheckBox18 and the restoring ones check
    ''' CheckBox19 to CheckBox24, so in a pair such as CheckBox15 and CheckBox21 for logoff, exactly
    ''' one is checked after either button runs; CheckBox11 and CheckBox12 change only in Button16.
    ''' </summary>
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' PictureBox5 to PictureBox10 are shown by the restricting handlers Button25, Button20,
    ''' Button27, Button21, Button22 and Button24, in that order, and hidden again by their
    ''' restoring partners.
    ''' </summary>
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Pairs with Button19. PictureBox5/13 and CheckBox13/19 track the lock state and must be
    ''' flipped together in both handlers.
    ''' Turns locking the workstation off for the current user. The UI lines come after SetValue, so
    ''' if the write throws, the empty Catch skips them and the display keeps its previous state.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Try
            Dim RK As RegistryKey
            ' OpenSubKey with True asks for write access and returns Nothing when the key is
            ' absent; CreateSubKey then makes the key and any missing parents, so SetValue gets a
            ' writable handle unless one of these calls throws.
            RK = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If (RK Is Nothing) Then
                RK = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system",
                                                       RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            ' DWord 1 switches the policy on; Button19 writes 0 to the same value to undo it.
            ' The policy values are DWORDs: 1 blocks the feature and 0 allows it. The matching
            ' enable handler writes 0 rather than deleting the value.
            RK.SetValue("DisableLockWorkstation", 1, RegistryValueKind.DWord)
            ' Indicators are updated only after SetValue succeeds. If it throws, the Catch leaves
            ' the UI as it was.
            ' PictureBox5/PictureBox13 and CheckBox13/CheckBox19 form the pair for this
            ' restriction; Button19 sets them the other way round.
            PictureBox5.Visible = True
            PictureBox13.Visible = False
            CheckBox13.Checked = True
            CheckBox19.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hides fast user switching for the whole machine by writing 1 to HideFastUserSwitching under
    ''' both the "systems" and the "system" policy keys of HKLM; Button26 writes 0 to the same two
    ''' places. HKLM needs administrator rights, so without them the first open or write throws and
    ''' nothing changes.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Try
            Dim RK As RegistryKey
            Dim RK2 As RegistryKey
            RK = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", True)
            If (RK Is Nothing) Then
                RK = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems",
                                                        RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            ' If this write succeeds but the second key cannot be opened or written, this value
            ' stays at 1 while the Catch skips the indicator lines, so the registry and the
            ' display disagree.
            RK.SetValue("HideFastUserSwitching", 1, RegistryValueKind.DWord)

            RK2 = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If (RK2 Is Nothing) Then
                RK2 = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system",
                                                         RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK2.SetValue("HideFastUserSwitching", 1, RegistryValueKind.DWord)
            ' PictureBox6/14 and CheckBox14/20 form the pair for fast user switching.
            PictureBox6.Visible = True
            PictureBox14.Visible = False
            CheckBox14.Checked = True
            CheckBox20.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes logoff for the current user; Button28 writes 0 to undo it.
    ''' NoLogoff lives under the Explorer policies key, not under System.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Try
            Dim RK As RegistryKey
            ' The same Explorer key also receives NoClose from Button24 and Button30.
            RK = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer", True)
            If (RK Is Nothing) Then
                RK = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer",
                                                       RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("NoLogoff", 1, RegistryValueKind.DWord)
            PictureBox7.Visible = True
            PictureBox15.Visible = False
            CheckBox15.Checked = True
            CheckBox21.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the change-password option for the current user by writing 1 to
    ''' DisableChangePassword under HKCU in both the "systems" and the "system" policy keys;
    ''' Button29 writes 0 to both.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Try
            Dim RK As RegistryKey
            Dim RK2 As RegistryKey
            RK = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", True)
            If (RK Is Nothing) Then
                RK = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems",
                                                       RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("DisableChangePassword", 1, RegistryValueKind.DWord)

            RK2 = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If (RK2 Is Nothing) Then
                RK2 = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system",
                                                        RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK2.SetValue("DisableChangePassword", 1, RegistryValueKind.DWord)
            ' PictureBox8/16 and CheckBox16/22 form the pair for password changes.
            PictureBox8.Visible = True
            PictureBox16.Visible = False
            CheckBox16.Checked = True
            CheckBox22.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Registry key names are case-insensitive, so "Policies\System" here and "policies\system"
    ''' elsewhere name the same key.
    ''' Pairs with Button23. PictureBox9/17 and CheckBox17/23 show the Task Manager state.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Try
            Dim RK As RegistryKey
            RK = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
            If (RK Is Nothing) Then
                RK = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System",
                                                       RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("DisableTaskMgr", 1, RegistryValueKind.DWord)
            PictureBox9.Visible = True
            PictureBox17.Visible = False
            CheckBox17.Checked = True
            CheckBox23.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Blocks shutdown by writing two values, shutdownwithoutlogon and NoClose. Button30 writes 0
    ''' to both.
    ''' NoClose removes the shutdown commands from the Start menu.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Try
            Dim RK As RegistryKey
            Dim RK2 As RegistryKey
            ' The open uses "Policies\Systems" and the create uses "policies\Systems"; both name
            ' one key, so the value lands in the same place whichever call supplies the handle.
            RK = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Systems", True)
            If (RK Is Nothing) Then
                RK = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Systems",
                                                       RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("shutdownwithoutlogon", 1, RegistryValueKind.DWord)
            ' The two keys are written one after the other with no rollback: if NoClose fails,
            ' shutdownwithoutlogon is already 1 and the indicators stay as they were.
            RK2 = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
            If (RK2 Is Nothing) Then
                RK2 = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer",
                                                        RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK2.SetValue("NoClose", 1, RegistryValueKind.DWord)
            ' PictureBox10/18 and CheckBox18/24 form the pair for shutdown.
            PictureBox10.Visible = True
            PictureBox18.Visible = False
            CheckBox18.Checked = True
            CheckBox24.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Imports a .reg file that turns the restrictions back on, then marks every pair as enabled.
    ''' Mirror of Button17. It imports the enabling .reg file and flips every indicator pair the
    ''' other way.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Try
            ' ps is attached to proc, and proc.Start launches regedit with those settings.
            Dim proc As New System.Diagnostics.Process
            Dim ps As New ProcessStartInfo()
            ps.FileName = "regedit"

            ' regedit /S imports the file without asking for confirmation; the leading backslash
            ' roots the path at the current drive, so with C: current it reads
            ' C:\Windows\EnableMultiplePCfunctions.reg.
            ps.Arguments = "/S  \Windows\EnableMultiplePCfunctions.reg"
            proc.StartInfo = ps
            ' Start returns as soon as regedit is launched, without waiting for the import, so the
            ' indicators below change even if the import later fails; only a failure to launch
            ' regedit throws and skips them.
            proc.Start()
            ' PictureBox12 to 18 are shown, PictureBox4 to 10 hidden, CheckBox12 and 19 to 24
            ' checked, and CheckBox11 and 13 to 18 cleared; for boxes 13 to 18 and checkboxes 13
            ' to 24 this is the state each restoring handler leaves for its own pair, set all at
            ' once.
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
    ''' Writes 0 to restore locking; this mirrors Button25.
    ''' It must keep the same key path and value name, or lock and unlock will diverge.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Try
            Dim RK As RegistryKey
            RK = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If (RK Is Nothing) Then
                RK = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system",
                                                       RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("DisableLockWorkstation", 0, RegistryValueKind.DWord)
            PictureBox13.Visible = True
            PictureBox5.Visible = False
            CheckBox19.Checked = True
            CheckBox13.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Undoes Button20 by writing 0 to HideFastUserSwitching in the same two HKLM keys and in the
    ''' same order, so it too needs administrator rights; the value is set to 0, not deleted.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Try
            Dim RK As RegistryKey
            Dim RK2 As RegistryKey
            RK = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", True)
            If (RK Is Nothing) Then
                RK = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems",
                                                        RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("HideFastUserSwitching", 0, RegistryValueKind.DWord)

            RK2 = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If (RK2 Is Nothing) Then
                RK2 = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system",
                                                         RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK2.SetValue("HideFastUserSwitching", 0, RegistryValueKind.DWord)
            ' PictureBox14 and CheckBox20 show fast user switching as allowed.
            PictureBox14.Visible = True
            PictureBox6.Visible = False
            CheckBox20.Checked = True
            CheckBox14.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Try
            Dim RK As RegistryKey
            RK = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer", True)
            If (RK Is Nothing) Then
                RK = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer",
                RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("NoLogoff", 0, RegistryValueKind.DWord)
            ' PictureBox15 and CheckBox21 show logoff as allowed.
            PictureBox15.Visible = True
            PictureBox7.Visible = False
            CheckBox21.Checked = True
            CheckBox15.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Undoes Button21 with 0 in both HKCU keys, in the same order; a failure on the "system" key
    ''' leaves the "systems" value already changed and the indicators unchanged.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Try
            Dim RK As RegistryKey
            Dim RK2 As RegistryKey
            RK = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems", True)
            If (RK Is Nothing) Then
                RK = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\systems",
                                                       RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("DisableChangePassword", 0, RegistryValueKind.DWord)

            RK2 = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system", True)
            If (RK2 Is Nothing) Then
                RK2 = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\system",
                                                        RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK2.SetValue("DisableChangePassword", 0, RegistryValueKind.DWord)
            ' PictureBox16 and CheckBox22 show password changes as allowed.
            PictureBox16.Visible = True
            PictureBox8.Visible = False
            CheckBox22.Checked = True
            CheckBox16.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Undoes Button22 by writing 0 to DisableTaskMgr in the same HKCU key.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Try
            Dim RK As RegistryKey
            RK = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
            If (RK Is Nothing) Then
                RK = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System",
                                                       RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("DisableTaskMgr", 0, RegistryValueKind.DWord)
            ' PictureBox17 and CheckBox23 show Task Manager as allowed.
            PictureBox17.Visible = True
            PictureBox9.Visible = False
            CheckBox23.Checked = True
            CheckBox17.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Undoes Button24 in the same order, setting shutdownwithoutlogon in the "Systems" key and
    ''' then NoClose in the Explorer key, each to 0.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Try
            Dim RK As RegistryKey
            Dim RK2 As RegistryKey
            RK = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Systems", True)
            If (RK Is Nothing) Then
                RK = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Systems",
                                                       RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("shutdownwithoutlogon", 0, RegistryValueKind.DWord)
            RK2 = Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer", True)
            If (RK2 Is Nothing) Then
                RK2 = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\policies\Explorer",
                                                        RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK2.SetValue("NoClose", 0, RegistryValueKind.DWord)
            ' PictureBox18 and CheckBox24 show shutdown as allowed.
            PictureBox18.Visible = True
            PictureBox10.Visible = False
            CheckBox24.Checked = True
            CheckBox18.Checked = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Both values live in HKLM, so the writes need administrator rights. Without them the write
    ''' throws, the empty Catch swallows the error, and the user gets no message.
    ''' Windows applies the EnableLUA change only after a restart.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Try
            Dim RK As RegistryKey
            Dim RK2 As RegistryKey
            RK = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
            If (RK Is Nothing) Then
                RK = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System",
                                                        RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("ConsentPromptBehaviorAdmin", 1, RegistryValueKind.DWord)
            ' RK2 opens the same HKLM key as RK a second time, so both values end up side by side
            ' in Policies\System.
            RK2 = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
            If (RK2 Is Nothing) Then
                RK2 = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System",
                                                         RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK2.SetValue("EnableLUA", 1, RegistryValueKind.DWord)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes only ConsentPromptBehaviorAdmin = 0 to the HKLM key where Button14 writes 1;
    ''' EnableLUA is left as it was, and neither handler changes any indicator.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Try
            Dim RK As RegistryKey
            RK = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System", True)
            If (RK Is Nothing) Then
                RK = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\System",
                                                        RegistryKeyPermissionCheck.ReadWriteSubTree)
            End If
            RK.SetValue("ConsentPromptBehaviorAdmin", 0, RegistryValueKind.DWord)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles _
            CheckBox13.CheckedChanged

    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles _
            CheckBox19.CheckedChanged

    End Sub

    ''' <summary>
    ''' MessageBox.Show returns a DialogResult that is stored in an Integer; DialogResult Yes, No
    ''' and Cancel have the same numbers as vbYes (6), vbNo (7) and vbCancel (2). For example,
    ''' clicking Yes gives 6, which matches vbYes and runs shutdown /s.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Try
            Dim MsgBoxVariable As Integer
            MsgBoxVariable = MessageBox.Show("Do you want to turn off the PC?", "Shut down the PC?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            ' Closing a Yes/No/Cancel box with its close button returns Cancel, so that also exits
            ' here.
            If MsgBoxVariable = vbCancel Then
                Exit Sub
            ElseIf MsgBoxVariable = vbNo Then
                Exit Sub
            ElseIf MsgBoxVariable = vbYes Then
                ' Shutdown is found on the search path; /s powers the machine off, and
                ' Process.Start returns without waiting.
                Process.Start("Shutdown", "/s")
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Try
            Dim MsgBoxVariable As Integer
            MsgBoxVariable = MessageBox.Show("Do you want to log off the Kiosk user?", "Log off Kiosk user", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If MsgBoxVariable = vbCancel Then
                Exit Sub
            ElseIf MsgBoxVariable = vbNo Then
                Exit Sub
            ElseIf MsgBoxVariable = vbYes Then
                ' shutdown /l logs off the session in which this program runs; no account name is
                ' passed to it.
                Process.Start("Shutdown", "/l")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        Try
            Dim MsgBoxVariable As Integer
            MsgBoxVariable = MessageBox.Show("Do you want to restart the PC?", "Restart the PC?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If MsgBoxVariable = vbCancel Then
                Exit Sub
            ElseIf MsgBoxVariable = vbNo Then
                Exit Sub
            ElseIf MsgBoxVariable = vbYes Then
                ' /r restarts instead of powering off; otherwise the flow matches Button32.
                Process.Start("Shutdown", "/r")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' After a Yes, imports a .reg file as another account by starting regedit with the user name,
    ''' password and domain from TextBox1, TextBox2 and TextBox7.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        Try
            Dim MsgBoxVariable As Integer
            MsgBoxVariable = MessageBox.Show("Do you want enable Zalsarix imperi Shell Mode", "Zalsarix imperi Shell Mode?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            If MsgBoxVariable = vbCancel Then
                Exit Sub
            ElseIf MsgBoxVariable = vbNo Then
                Exit Sub
            ElseIf MsgBoxVariable = vbYes Then
                Dim proc As New System.Diagnostics.Process
                Dim ps As New ProcessStartInfo()
                ps.FileName = "regedit"
                ps.Arguments = "/S  \Windows\ZalsariximperiShellUSER.reg"
                ' ps is assigned by reference, so the settings made on it below still apply when
                ' Process.Start(ps) reads it.
                proc.StartInfo = ps
                ps.WorkingDirectory = "C:\Program Files\ChromeKiosk"
                ' Starting a process under other credentials requires UseShellExecute = False;
                ' with True, Process.Start rejects a UserName and Password.
                ps.UseShellExecute = False
                Dim strKioskUserPassword As String
                Dim secStrKioskUserPassword As SecureString
                strKioskUserPassword = TextBox2.Text
                secStrKioskUserPassword = New SecureString()
                Dim ix As Integer
                ' Copies the password one character at a time, so "ab" appends 'a' then 'b'; for
                ' an empty TextBox2 the range 0 to -1 is empty and the SecureString stays empty.
                For ix = 0 To strKioskUserPassword.Length - 1
                    secStrKioskUserPassword.AppendChar(strKioskUserPassword(ix))
                Next
                ps.UserName = TextBox1.Text
                ps.Password = secStrKioskUserPassword
                ps.Domain = TextBox7.Text
                Try
                    ' Win32Exception covers failures such as a rejected logon or a missing
                    ' program; each prints its message to the console and shows "Access Denied.",
                    ' while other exceptions reach the outer empty Catch. The success message
                    ' appears once regedit has started, not once the import has finished.
                    System.Diagnostics.Process.Start(ps)
                    MsgBox("Windows User Account Shell mode activated.")
                Catch Err1 As System.ComponentModel.Win32Exception
                    Console.WriteLine(Err1.Message)
                    MsgBox("Access Denied.")
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        Try

            ' Runs regedit under the account this program runs as, without the TextBox credentials
            ' that Button35 uses, and shows its message as soon as regedit starts.
            Dim proc As New System.Diagnostics.Process
            Dim ps As New ProcessStartInfo()
            ps.FileName = "regedit"
            ps.Arguments = "/S  \Windows\ZalsariximperiShellRemoveUSER.reg"
            proc.StartInfo = ps
            proc.Start()
            MsgBox("Windows User Account Shell mode removed.")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' As Button35 does for Zalsarix Standard, imports the Desktop Lock shell .reg file under the
    ''' Kiosk user's account, with the Desktop Lock program's folder (TextBox6) as working folder.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            Dim MsgBoxVariable As Integer
            MsgBoxVariable = MessageBox.Show("Do you want enable Zalsarix Desktop Lock Shell Mode", "Zalsarix Desktop Lock Shell Mode?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            ' Only Yes goes on; No and Cancel skip the block and end the handler.
            If MsgBoxVariable = vbYes Then
                Dim ps As New ProcessStartInfo()
                ps.FileName = "regedit"
                ps.Arguments = "/S  \Windows\ZalsarixDesktopLockShellUSER.reg"
                ' The working folder is the folder part of TextBox6's path, so C:\Lock\lock.exe
                ' gives C:\Lock; if GetDirectoryName throws on a malformed path, the outer Catch
                ' ends the handler without a message.
                ps.WorkingDirectory = IO.Path.GetDirectoryName(TextBox6.Text)
                ps.UseShellExecute = False
                ps.UserName = TextBox1.Text
                ' ConvertToSecureString is declared to return Object, so this assignment relies on
                ' an implicit conversion back to SecureString.
                ps.Password = ConvertToSecureString(TextBox2.Text)
                ps.Domain = TextBox7.Text
                Try
                    System.Diagnostics.Process.Start(ps)
                    MsgBox("Windows User Account Shell mode activated.")
                Catch Err1 As System.ComponentModel.Win32Exception
                    Console.WriteLine(Err1.Message)
                    MsgBox("Access Denied.")
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Flag bits of the Windows account-control value, combined with Or: UF_NORMAL_ACCOUNT Or
    ''' UF_DONT_EXPIRE_PASSWD is &amp;H200 Or &amp;H10000 = &amp;H10200 (66048). UF_LOCKOUT and
    ''' UF_ACCOUNT_LOCKOUT share &amp;H10, so they name the same bit.
    ''' </summary>
    Public Enum ADAccountOptions
        UF_TEMP_DUPLICATE_ACCOUNT = &H100
        UF_NORMAL_ACCOUNT = &H200
        UF_INTERDOMAIN_TRUST_ACCOUNT = &H800
        UF_WORKSTATION_TRUST_ACCOUNT = &H1000
        UF_SERVER_TRUST_ACCOUNT = &H2000
        UF_DONT_EXPIRE_PASSWD = &H10000
        UF_SCRIPT = &H1
        UF_ACCOUNTDISABLE = &H2
        UF_HOMEDIR_REQUIRED = &H8
        UF_LOCKOUT = &H10
        UF_PASSWD_NOTREQD = &H20
        UF_PASSWD_CANT_CHANGE = &H40
        UF_ACCOUNT_LOCKOUT = &H10
        UF_ENCRYPTED_TEXT_PASSWORD_ALLOWED = &H80
    End Enum
End Class
