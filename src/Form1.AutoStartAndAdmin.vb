' Handles form buttons that administer a Windows kiosk setup: deleting a local account by name,
' writing auto-login credentials, toggling current-user Run registry entries for two programs,
' relaunching the tool elevated, and revealing the tab view after a credential match. Each handler
' reads its inputs directly from text boxes on the form and does not depend on the others. The
' autostart toggles keep their state only in the button caption. That caption decides whether a
' Run value is deleted or written. Errors are reported in message boxes and are not rethrown.
Imports Microsoft.Win32
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.Management
Imports System.Security.Permissions
Imports System.Security.Principal
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Asks for confirmation, then looks up the name in TextBox1 among the machine's local user
    ''' objects and removes that account.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Delete the Kiosk user account

        Dim strname As String
        Dim MSG As Integer

        strname = TextBox1.Text

        MSG = MessageBox.Show("Are you sure you want to delete the Windows Kiosk user account? -> " + TextBox1.Text, "Deleting the Windows Kiosk user account", MessageBoxButtons.YesNo)

        ' Declining leaves the account untouched.
        If MSG = DialogResult.No Then

        ElseIf MSG = DialogResult.Yes Then

            Try
                Using directoryEntry As System.DirectoryServices.DirectoryEntry = New System.DirectoryServices.DirectoryEntry("WinNT://" + System.Environment.MachineName + ",computer")
                    ' The inner Catch reports errors from Find or Remove. The outer Catch covers
                    ' failures in binding to the machine itself.
                    Try
                        Using childEntry As System.DirectoryServices.DirectoryEntry = directoryEntry.Children.Find(strname, "user")
                            If childEntry IsNot Nothing Then
                                ' Remove deletes the account right away. No CommitChanges is
                                ' needed.
                                ' Removal takes effect on the directory at once. There is no undo
                                ' step.
                                directoryEntry.Children.Remove(childEntry)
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


Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
    Try
        ' Equals is an exact, case-sensitive comparison, so the two password boxes must match
        ' character for character before anything is written.
        If Not txtWinPassword.Text.Equals(txtWinPassword2.Text) Then
            MessageBox.Show("Password verification failed, Please enter Password/Verify Password", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Resetting the form's DialogResult to None stops a modal showing of this form from
            ' closing on this click.
            DialogResult = System.Windows.Forms.DialogResult.None
            Return
        End If
        ' RegistryWriter receives the user name and password exactly as typed. Any exception from
        ' it is reported with the admin-rights message below, whatever its cause.
        Dim regWriter As New WindowsAutoLogin.RegistryWriter
        regWriter.WriteDefaultLogin(txtWinUserName.Text, txtWinPassword.Text)
        MessageBox.Show("User Name " + txtWinUserName.Text + " is now configured for Auto login.", "Windows Automatic Login", MessageBoxButtons.OK, MessageBoxIcon.Information)

    Catch ex As Exception
        MsgBox("You need to be logged in as Admin to perform this action")
    End Try
End Sub

Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
    Try
        ' The caption must equal one of these two strings exactly. Any other caption makes the
        ' click do nothing. For example, with the Enable caption, the value is written and the
        ' caption switches to the Disable text, so the next click deletes the value.
        If Button6.Text = "Disable Zalsarix Standard Auto Start" Then
            ' DeleteValue throws if "ZalsarixStandard" is absent, and OpenSubKey returns Nothing
            ' if the Run key is missing. Either way the Catch runs and the caption is not flipped.
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).DeleteValue("ZalsarixStandard")
            Button6.Text = "Enable Zalsarix Standard Auto Start"
            MessageBox.Show("Zalsarix Standard Autostart  disabled. (Applies to current Windows user!)", "Zalsarix Standard Autostart", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf Button6.Text = "Enable Zalsarix Standard Auto Start" Then
            ' The Run value is the command line taken from TextBox5 unchanged, so it needs its
            ' own quoting if the path contains spaces.
            ' The Run value holds TextBox5's text as the command line. It is written under
            ' CurrentUser, so it affects only the account running this tool.
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).SetValue("ZalsarixStandard", TextBox5.Text)
            Button6.Text = "Disable Zalsarix Standard Auto Start"
            MessageBox.Show("Zalsarix Standard is now configured for Autostart. (Applies to current Windows user!)", "Zalsarix Standard Autostart", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    Catch ex As Exception
        MsgBox("Access denied. Please run with Admin rights")

    End Try
End Sub

Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
    Try
        ' The same caption toggle as Button6, for the Zalsarix Desktop Lock program in TextBox6.
        If Button5.Text = "Disable Zalsarix Desktop Lock Auto Start" Then
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).DeleteValue("ZalsarixDesktopLock")
            Button5.Text = "Enable Zalsarix Desktop Lock Auto Start"
            MessageBox.Show("Zalsarix Desktop Lock Autostart  disabled. (Applies to current Windows user!)", "Zalsarix Desktop Lock Autostart", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf Button5.Text = "Enable Zalsarix Desktop Lock Auto Start" Then
            ' This uses a different value name from Button6, so each program's Run entry can be
            ' set or removed without affecting the other.
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).SetValue("ZalsarixDesktopLock", TextBox6.Text)
            Button5.Text = "Disable Zalsarix Desktop Lock Auto Start"
            MessageBox.Show("Zalsarix Desktop Lock is now configured for Autostart. (Applies to current Windows user!)", "Zalsarix Desktop Lock Autostart", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    Catch ex As Exception
        MsgBox("Access denied. Please run with Admin rights")

    End Try
End Sub


    ''' <summary>
    ''' Copies the string one character at a time into a new SecureString and returns it typed as
    ''' Object, so a caller must cast the result to use SecureString members. An empty string gives
    ''' an empty SecureString. A Nothing argument throws at ToCharArray.
    ''' </summary>
    Function ConvertToSecureString(ByVal str As String) As Object
        Dim ss As New System.Security.SecureString
        For Each c As Char In str.ToCharArray
            ss.AppendChar(c)
        Next
        Return ss
    End Function

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        'Restart this program with admin rights
        Dim MSG As Integer
        MSG = MessageBox.Show("This lets you re-start this program with different admin rights. (if UAC Prompt is disabled you might not see the Windows User Account options)" + TextBox1.Text, "Restarting program with Admin right", MessageBoxButtons.YesNo)

        If MSG = DialogResult.No Then

        ElseIf MSG = DialogResult.Yes Then
            Dim startInfo As New ProcessStartInfo()
            ' The runas verb only works through the shell, so UseShellExecute must be True for
            ' Windows to show the elevation or account prompt.
            startInfo.UseShellExecute = True
            startInfo.WorkingDirectory = Environment.CurrentDirectory
            startInfo.FileName = Application.ExecutablePath
            startInfo.Verb = "runas"

            Try

                ' If the launch fails or the user cancels the prompt, Process.Start throws, and
                ' the handler exits with this instance still running.
                Process.Start(startInfo)

            Catch
                Exit Sub
            End Try

            ' Reached only after a successful start, so this instance closes only once its
            ' replacement has been launched.
            Application.Exit()
        End If

    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click

        ' And does not short-circuit, so both pairs are compared. A match hides Panel1 and shows
        ' the tabs. A mismatch shows Label35 and keeps the tabs hidden.
        If TextBox10.Text = TextBox12.Text And TextBox11.Text = TextBox13.Text Then
            Panel1.Visible = False
            TabControl1.Visible = True
        Else
            Label35.Visible = True
            TabControl1.Visible = False
        End If

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Hides the error label shown by a failed Button31 check, so the user can try again.
        Label35.Visible = False
    End Sub

End Class
