Imports System.DirectoryServices
Imports Microsoft.Win32
Imports System.IO
Imports System.ComponentModel
Imports System.Environment
Imports System.Security
Imports System.Security.Permissions
Imports System.DirectoryServices.AccountManagement


Imports DrariLix.WindowsAutoLogin


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Button34 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label30 As Label
    WithEvents Button35 As Button
    WithEvents Button37 As Button
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label13 As Label
    WithEvents Label18 As Label
    WithEvents Label40 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label29 As Label


    Private ReadOnly Property AdminGroupName As String
        Get
            If _adminGroupName Is Nothing Then
                Try
                    Dim ctx As PrincipalContext = New PrincipalContext(ContextType.Machine)
                    ' The lookup uses the well-known SID of the built-in Administrators group
                    ' because the group's display name is localized. The name is cached after the
                    ' first call, so the lookup and any failure message happen at most once.
                    Dim admins As GroupPrincipal = GroupPrincipal.FindByIdentity(ctx, IdentityType.Sid, "S-1-5-32-544")
                    _adminGroupName = admins.Name
                Catch ex As Exception
                    ' If the lookup throws, the English name is used, which only matches on
                    ' systems where the group really has that name.
                    MsgBox("Failed to get name of the administrators group: using default")
                    _adminGroupName = "Administrators"
                End Try
            End If
            Return _adminGroupName
        End Get
    End Property

    Private ReadOnly Property UserGroupName As String
        Get
            If _userGroupName Is Nothing Then
                Try
                    Dim ctx As PrincipalContext = New PrincipalContext(ContextType.Machine)
                    ' This is the well-known SID of the built-in Users group, resolved and cached
                    ' the same way as the Administrators group.
                    Dim users As GroupPrincipal = GroupPrincipal.FindByIdentity(ctx, IdentityType.Sid, "S-1-5-32-545")
                    _userGroupName = users.Name
                Catch ex As Exception
                    MsgBox("Failed to get name of the users group: using default")
                    _userGroupName = "Users"
                End Try
            End If
            Return _userGroupName
        End Get
    End Property

    Public ReadOnly Property ErrorMessage() As String
        Get
            Return aErrMsg
        End Get
    End Property

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.TabControl1.Visible = False
        ' This persists My.Settings so that the Reload in Form1_Load sees the same values on the
        ' next start.
        My.Settings.Save()
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Alt Then
            e.Handled = True
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Check current Windows user
        System.AppDomain.CurrentDomain.SetPrincipalPolicy(System.Security.Principal.PrincipalPolicy.WindowsPrincipal)
        Dim myWindowsID As System.Security.Principal.WindowsIdentity = System.Security.Principal.WindowsIdentity.GetCurrent
        Me.TextBox3.Text = System.Environment.UserName
        Dim identity As System.Security.Principal.WindowsIdentity = System.Security.Principal.WindowsIdentity.GetCurrent()
        Dim principal As New System.Security.Principal.WindowsPrincipal(identity)
        Dim isAdmin As Boolean = principal.IsInRole(System.Security.Principal.WindowsBuiltInRole.Administrator)

        Me.TextBox4.Text = AdminGroupName
        Me.TextBox7.Text = UserDomainName
        Me.TextBox9.Text = "Network : " + SystemInformation.Network.ToString
        Dim searcher As New Management.ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        For Each queryObj As Management.ManagementObject In searcher.Get()
            ' Workgroup can be null, for example on a domain member, so it is checked before
            ' ToString. If several objects are returned, the last non-null value wins.
            If queryObj("Workgroup") IsNot Nothing Then Me.TextBox8.Text = queryObj("Workgroup").ToString
        Next
        ' Reload discards any unsaved in-memory settings so the checkboxes reflect what is stored
        ' on disk.
        My.Settings.Reload()
        If My.Settings.checkbox11 = True Then CheckBox11.Checked = True : PictureBox4.Visible = True Else PictureBox12.Visible = True
        ' The setting pairs 13/19, 14/20, 15/21, 16/22, 17/23 and 18/24 are exclusive: checking
        ' one side unchecks its partner. The 19 to 24 blocks run later, so when both settings of a
        ' pair are true, the 19 to 24 side ends up checked.
        If My.Settings.checkbox12 = True Then CheckBox12.Checked = True : PictureBox12.Visible = True Else PictureBox4.Visible = True
        If My.Settings.checkbox13 = True Then
            Me.CheckBox19.Checked = False
            Me.CheckBox13.Checked = True
            PictureBox5.Visible = True
        Else
            PictureBox13.Visible = True
        End If
        If My.Settings.checkbox14 = True Then
            Me.CheckBox14.Checked = True
            Me.CheckBox20.Checked = False
            PictureBox6.Visible = True
        Else
            PictureBox14.Visible = True
        End If
        If My.Settings.checkbox15 = True Then
            Me.CheckBox15.Checked = True
            Me.CheckBox21.Checked = False
            PictureBox7.Visible = True
        Else
            PictureBox15.Visible = True
        End If
        If My.Settings.checkbox16 = True Then
            Me.CheckBox16.Checked = True
            Me.CheckBox22.Checked = False

            PictureBox8.Visible = True
        Else
            PictureBox16.Visible = True
        End If
        If My.Settings.checkbox17 = True Then
            Me.CheckBox17.Checked = True
            Me.CheckBox23.Checked = False
            PictureBox9.Visible = True
        Else
            PictureBox17.Visible = True
        End If
        If My.Settings.checkbox18 = True Then
            Me.CheckBox18.Checked = True
            Me.CheckBox24.Checked = False
            PictureBox10.Visible = True
        Else
            PictureBox18.Visible = True
        End If
        If My.Settings.checkbox19 = True Then
            Me.CheckBox19.Checked = True
            Me.CheckBox13.Checked = False
            PictureBox13.Visible = True
        Else
            PictureBox5.Visible = True
        End If
        If My.Settings.checkbox20 = True Then
            Me.CheckBox20.Checked = True
            Me.CheckBox14.Checked = False
            PictureBox14.Visible = True
        Else
            PictureBox6.Visible = True
        End If
        If My.Settings.checkbox21 = True Then
            Me.CheckBox21.Checked = True
            Me.CheckBox15.Checked = False
            PictureBox15.Visible = True
        Else
            PictureBox7.Visible = True
        End If
        If My.Settings.checkbox22 = True Then
            Me.CheckBox22.Checked = True
            Me.CheckBox16.Checked = False
            PictureBox16.Visible = True
        Else
            PictureBox8.Visible = True
        End If
        If My.Settings.checkbox23 = True Then
            Me.CheckBox23.Checked = True
            Me.CheckBox17.Checked = False
            PictureBox17.Visible = True
        Else
            PictureBox9.Visible = True
        End If
        If My.Settings.checkbox24 = True Then
            Me.CheckBox24.Checked = True
            Me.CheckBox18.Checked = False
            PictureBox18.Visible = True
        Else
            PictureBox10.Visible = True
        End If

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Create new Kiosk User account in Windows

        Dim msgboxresult As Integer = MessageBox.Show("Click Yes to create your new Windows user account -> " & TextBox1.Text, "Creating a new Zalsarix Windows Kiosk user", MessageBoxButtons.YesNo)
        If msgboxresult = vbNo Then

            MessageBox.Show("Zalsarix Kiosk user account not created")
        ElseIf msgboxresult = vbYes Then
            Dim username As String = Me.TextBox1.Text
            Dim password As String = Me.TextBox2.Text
            Dim group As DirectoryEntry, users As DirectoryEntry, newUser As DirectoryEntry
            Try

                ' The WinNT provider addresses the local machine's account database, so this only
                ' manages local accounts.
                users = New DirectoryEntry("WinNT://" & Environment.MachineName & ",computer")
                ' The password is set before CommitChanges, so the account is created with its
                ' password in one commit.
                newUser = users.Children.Add(username, "User")
                newUser.Invoke("SetPassword", New Object() {password})
                newUser.Invoke("Put", New Object() {"Description", "Zalsarix Account"})
                newUser.CommitChanges()

                'Add User to Administrators group in Windows
                group = users.Children.Find(AdminGroupName, "group")
                If group.Name <> "" Then

                    group.Invoke("Add", New Object() {newUser.Path.ToString})

                End If

                Console.WriteLine("Zalsarix Account " & TextBox1.Text & " Created Successfully")

                'Add User to Users group in Windows
                group = users.Children.Find(UserGroupName, "group")
                If group.Name <> "" Then

                    group.Invoke("Add", New Object() {newUser.Path.ToString})

                End If

            Catch ex As Exception
                Console.WriteLine(ex.Message)

                MsgBox("Zalsarix Account: " & TextBox1.Text & " - Created Successfully")
                MsgBox("You need to be logged in as Admin to perform this action")

            End Try

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Change user to Administrator in Windows
        Dim msgboxresult As Integer = MessageBox.Show("Do you want to change the Kiosk User account to Administrator? -> " & TextBox1.Text, "Changing Kiosk User to Administrator", MessageBoxButtons.YesNo)
        If msgboxresult = vbNo Then
            Exit Sub
        ElseIf msgboxresult = vbYes Then
            Dim username As String = Me.TextBox1.Text
            Dim password As String = Me.TextBox2.Text
            Dim group As DirectoryEntry, users As DirectoryEntry, newUser As DirectoryEntry

            Try
                users = New DirectoryEntry("WinNT://" & Environment.MachineName & ",computer")

                ' Find throws when the account does not exist, so a missing user ends in the Catch
                ' block and no group change is made.
                newUser = users.Children.Find(username, "User")
                ' Promotion also resets the password to whatever is currently in TextBox2.
                newUser.Invoke("SetPassword", New Object() {password})
                newUser.Invoke("Put", New Object() {"Description", "Zalsarix Account"})
                newUser.CommitChanges()

                'Add User to Administrators group in Windows
                group = users.Children.Find(AdminGroupName, "group")
                If group.Name <> "" Then

                    group.Invoke("Add", New Object() {newUser.Path.ToString})

                End If

                Console.WriteLine("Zalsarix Account " & TextBox1.Text & " Changed to Administrator.")

            Catch ex As Exception
                Console.WriteLine(ex.Message)

                MsgBox("Zalsarix Account: " & TextBox1.Text & " - Changed to Administrator.")

            End Try

        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'Change user to Standard in Windows
        Dim msgboxresult As Integer = MessageBox.Show("Do you want to change the Kiosk User account to Standard User? -> " & TextBox1.Text, "Changing Kiosk User to Standard User Account", MessageBoxButtons.YesNo)
        If msgboxresult = vbNo Then
            Exit Sub
        ElseIf msgboxresult = vbYes Then
            Dim username As String = Me.TextBox1.Text
            Dim password As String = Me.TextBox2.Text
            Dim admGroupName As String = Me.TextBox4.Text
            ' The lookup below uses the AdminGroupName property and not TextBox4.
            Dim group As DirectoryEntry, users As DirectoryEntry, activeUser As DirectoryEntry
            Dim removed As Boolean = False
            Try
                users = New DirectoryEntry("WinNT://" & Environment.MachineName & ",computer")
                activeUser = users.Children.Find(username, "User")

                activeUser.Invoke("SetPassword", New Object() {password})
                activeUser.Invoke("Put", New Object() {"Description", "Zalsarix Account"})
                activeUser.CommitChanges()


                group = Nothing
                'Remove from Administrators group
                group = users.Children.Find(AdminGroupName, "group")
                If group.Name IsNot Nothing Then
                    group.Invoke("Remove", New Object() {activeUser.Path.ToString})
                    removed = True
                End If

                Console.WriteLine("Zalsarix Account " & TextBox1.Text & " Changed to Standard User")
            Catch ex As Exception
                Console.WriteLine(ex.Message)

                MsgBox("Zalsarix Account: " & TextBox1.Text & " - Changed to Standard User.")

            End Try
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'Delete the Kiosk user account
        Dim username As String = Me.TextBox1.Text
        Dim password As String = Me.TextBox2.Text
        Dim msgboxresult As Integer = MessageBox.Show("Are you sure you want to delete the Windows Kiosk user account? -> " & TextBox1.Text, "Deleting the Windows Kiosk user account", MessageBoxButtons.YesNo)
        If msgboxresult = vbNo Then

            Exit Sub
        ElseIf msgboxresult = vbYes Then

            Dim deletedAccount As Boolean = False
            Try
                ' The Using blocks dispose both entries even when Exit Sub leaves from inside
                ' them.
                Using huey As DirectoryEntry = New DirectoryEntry("WinNT://" & Environment.MachineName & ",computer")

                    Try

                        Using dewey As DirectoryEntry = huey.Children.Find(username, "user")
                            If Not dewey Is Nothing Then
                                ' Remove deletes the account right away. No CommitChanges is
                                ' needed.
                                huey.Children.Remove(dewey)
                                deletedAccount = True

                                MsgBox("Zalsarix Account: " & TextBox1.Text & " - Deleted.")

                                Exit Sub
                            Else

                                MsgBox("User not found!")
                                Exit Sub
                            End If

                        End Using

                    Catch ex As Exception

                        MsgBox(ex.Message)
                        Exit Sub
                    End Try
                End Using

            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If
    End Sub

    Public Shared Function WindowsLogOff() As Boolean

        ' A flags value of 0 requests a plain log off of the interactive session. A zero return
        ' means the call failed.
        Return ExitWindowsEx(0, 0)
    End Function


    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Try

            ' Equals is an ordinal, case-sensitive comparison, so the two password fields must
            ' match exactly.
            If txtWinPassword.Text.Equals(txtWinPassword2.Text) = False Then
                MessageBox.Show("Password verification failed, Please enter Password/Verify Password", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.DialogResult = Windows.Forms.DialogResult.None
                Exit Sub
            End If

            Dim myregwriter As RegistryWriter = New RegistryWriter()
            myregwriter.WriteDefaultLogin(txtWinUserName.Text, txtWinPassword.Text)
            MessageBox.Show("User Name " & txtWinUserName.Text & " is now configured for Auto login.", "Windows Automatic Login", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception

            ' Any exception here, not only access denied, produces this message.
            MsgBox("You need to be logged in as Admin to perform this action")

        End Try
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Try


            Dim myregwriter As RegistryWriter = New RegistryWriter()
            myregwriter.RemoveDefaultLogin()
            MessageBox.Show("Automatic login info removed.", "Windows Automatic Login Disabled", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception

            MsgBox("You need to be logged in as Admin to perform this action")

        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Try

            ' The button caption is the toggle state, so these strings must match the captions set
            ' on the button exactly, or neither branch runs.
            If Button6.Text = "Disable Zalsarix imperi Autostart" Then

                ' This is the per-user Run key, so the change only affects the account running
                ' this program. DeleteValue throws when the value is missing, and OpenSubKey
                ' returns Nothing when the key is missing. Both cases end in the Catch block.
                My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).DeleteValue("ChromeKiosk")
                Button6.Text = "Enable Zalsarix imperi Autostart"
                MessageBox.Show("Zalsarix imperi Autostart  disabled. (Applies to current Windows user!)", "Zalsarix imperi Autostart", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub

            End If



            If Button6.Text = "Enable Zalsarix Standard Autostart" Then
                ' The Run value is the command line taken from TextBox5 unchanged, so it needs its
                ' own quoting if the path contains spaces.
                My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).SetValue("ChromeKiosk", TextBox5.Text)

                Button6.Text = "Disable Zalsarix Standard Autostart"

                MessageBox.Show("Zalsarix imperi is now configured for Autostart. (Applies to current Windows user!)", "Zalsarix imperi Autostart", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

        Catch ex As Exception

            MsgBox("Access denied. Please run with Admin rights")

        End Try
    End Sub

    Function ConvertToSecureString(ByVal str As String) As Object
        ' An empty string yields an empty SecureString. A null argument throws on ToCharArray.
        Dim secureStr As New SecureString
        Dim c As Char
        Dim chrs() As Char = str.ToCharArray
        For Each c In chrs
            secureStr.AppendChar(c)
        Next


        Return secureStr

    End Function


    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        'Restart this program with admin rights
        Dim msgboxresult As Integer = MessageBox.Show("This lets you re-start this program with different admin rights. (if UAC Prompt is disabled you might not see the Windows User Account options)" & TextBox1.Text, "Restarting program with Admin right", MessageBoxButtons.YesNo)
        If msgboxresult = vbNo Then

        ElseIf msgboxresult = vbYes Then

            Dim startInfo As New ProcessStartInfo()
            ' The runas verb only triggers elevation through ShellExecute, so UseShellExecute must
            ' be True.
            startInfo.UseShellExecute = True
            startInfo.WorkingDirectory = Environment.CurrentDirectory
            startInfo.FileName = Application.ExecutablePath
            startInfo.Verb = "runas"
            Try
                ' Declining the UAC prompt makes Start throw. Returning here keeps the current
                ' instance running, and Exit is reached only after the new process started.
                Process.Start(startInfo)
            Catch
                Return
            End Try
            Application.Exit()

        End If
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Try
            Dim prww2 As New Process
            Dim startInfo12 As New ProcessStartInfo
            startInfo12.FileName = "regedit"
            ' The /S switch imports the .reg file silently. The path starts with a backslash, so
            ' it is resolved against the root of the current drive.
            startInfo12.Arguments = "/S  \Windows\DisableMultiplePCFunctions.reg"
            prww2.StartInfo = startInfo12
            ' Start does not wait for regedit to finish, and any failure is swallowed. The
            ' indicators below change even if the import did not apply.
            prww2.Start()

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
            ' This leaves the checkboxes in the same exclusive-pair state that Form1_Load
            ' restores: 11 and 13 to 18 checked, 12 and 19 to 24 unchecked.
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

        Catch

        End Try
    End Sub

End Class
