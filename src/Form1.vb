' Administers the kiosk machine from a Windows Forms window. One handler promotes an existing
' local account into the administrators group through the WinNT directory provider. Another clears
' automatic sign-in through a registry helper, and a third silently imports a registry file and
' then updates the on-screen status icons and check boxes. Group names are resolved lazily by
' well-known SID and cached in private fields, so later clicks reuse them. Each handler catches
' its own exceptions and shows them in a message box instead of letting them reach the form.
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

    ''' <summary>
    ''' Cache for the localized group names. Nothing means not yet looked up, so the lookup and any
    ''' fallback warning happen at most once per form instance.
    ''' </summary>
    Private _adminGroupName As String
    Private _userGroupName As String
    Private aErrMsg As String

    Private Declare Function ExitWindowsEx Lib "user32" (ByVal uFlags As Integer, ByVal dwReason As Integer) As Boolean


    Private ReadOnly Property AdminGroupName As String
        Get
            ' Looks up the built-in Administrators group by its well-known SID so that non-English
            ' systems get their localized name. If the lookup throws or returns Nothing, reading
            ' Name throws and the Catch stores the English default, which is then cached.
            If _adminGroupName Is Nothing Then
                Try
                    Dim ctx As PrincipalContext = New PrincipalContext(ContextType.Machine)
                    Dim admins As GroupPrincipal = GroupPrincipal.FindByIdentity(ctx, IdentityType.Sid, "S-1-5-32-544")
                    _adminGroupName = admins.Name
                Catch ex As Exception
                    MsgBox("Failed to get name of the administrators group: using default")
                    _adminGroupName = "Administrators"
                End Try
            End If
            Return _adminGroupName
        End Get
    End Property

    Private ReadOnly Property UserGroupName As String
        Get
            ' Same lazy lookup and fallback as AdminGroupName, using the built-in Users group SID.
            If _userGroupName Is Nothing Then
                Try
                    Dim ctx As PrincipalContext = New PrincipalContext(ContextType.Machine)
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

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Keys.Menu is the Alt key. Marking it handled stops the form's default handling of that
        ' key press.
        If e.KeyCode = Keys.Menu Then
            e.Handled = True
        End If
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Change user to Administrator in Windows
        Dim msgboxresult As Integer = MessageBox.Show("Do you want to change the Kiosk User account to Administrator? -> " & TextBox1.Text, "Changing Kiosk User to Administrator", MessageBoxButtons.YesNo)
        ' MessageBox.Show returns a DialogResult whose Yes and No values equal vbYes and vbNo, so
        ' comparing the Integer conversion against them works.
        If msgboxresult = vbNo Then
            Exit Sub
        ElseIf msgboxresult = vbYes Then
            Dim username As String = Me.TextBox1.Text
            Dim password As String = Me.TextBox2.Text
            Dim group As DirectoryEntry, users As DirectoryEntry, newUser As DirectoryEntry

            Try
                users = New DirectoryEntry("WinNT://" & Environment.MachineName & ",computer")

                ' Find throws if no local account with that name exists, so this only updates an
                ' existing account. The password from TextBox2 is applied as typed, and the
                ' description is overwritten with a fixed text.
                newUser = users.Children.Find(username, "User")
                newUser.Invoke("SetPassword", New Object() {password})
                newUser.Invoke("Put", New Object() {"Description", "Zalsarix Account"})
                newUser.CommitChanges()

                'Add User to Administrators group in Windows
                group = users.Children.Find(AdminGroupName, "group")
                ' Uses the resolved, possibly localized, group name. The user's ADsPath from the
                ' same WinNT binding is what the group's Add call receives.
                If group.Name <> "" Then

                    group.Invoke("Add", New Object() {newUser.Path})

                End If

                ' The success messages run only if every step above completed, because any failure
                ' jumps to the Catch and shows the exception text instead.
                Console.WriteLine("Zalsarix Account " & TextBox1.Text & " Changed to Administrator.")
                MsgBox("Zalsarix Account: " & TextBox1.Text & " - Changed to Administrator.")

            Catch ex As Exception
                Console.WriteLine(ex.Message)

                MsgBox(ex.Message)

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Calls ExitWindowsEx with flags 0, which requests a log off of the current session. The
    ''' return value is True when the request was accepted, not when logoff has finished.
    ''' </summary>
    Public Shared Function WindowsLogOff() As Boolean

        Return ExitWindowsEx(0, 0)
    End Function


    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Try


            ' Any exception from the registry helper, whatever its cause, is reported as missing
            ' administrator rights.
            Dim myregwriter As RegistryWriter = New RegistryWriter()
            myregwriter.RemoveDefaultLogin()
            MessageBox.Show("Automatic login info removed.", "Windows Automatic Login Disabled", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception

            MsgBox("You need to be logged in as Admin to perform this action")

        End Try
    End Sub


    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Try
            Dim proc As New Process
            Dim startInfo As New ProcessStartInfo
            ' regedit with /S imports the file without a confirmation prompt. The path starts with
            ' a backslash, so it resolves against the root of the current drive. Start does not
            ' wait, so the controls below change regardless of whether the import succeeds.
            startInfo.FileName = "regedit"
            startInfo.Arguments = "/S  \Windows\DisableMultiplePCFunctions.reg"
            proc.StartInfo = startInfo
            proc.Start()

            PictureBox4.Visible = True
            PictureBox5.Visible = True
            PictureBox6.Visible = True
            PictureBox7.Visible = True
            PictureBox8.Visible = True
            PictureBox9.Visible = True
            PictureBox10.Visible = True

            ' If starting regedit throws, the empty Catch silently skips these updates and leaves
            ' the previous display state unchanged.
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

        Catch

        End Try
    End Sub

End Class
