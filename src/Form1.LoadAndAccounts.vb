' Sets up and tears down the kiosk configuration form and runs its Windows account actions. On
' load it reads the current user, admin group name, domain, network state and workgroup into text
' boxes, then restores the paired checkbox settings and their indicator pictures from My.Settings.
' On close it copies the checkbox states back and saves them. Button1 creates a local account with
' the WinNT directory provider and adds it to the admin and users groups; Button3 finds that same
' name, resets its password and drops it from the admin group, so it needs an account that already
' exists.
Imports System.IO
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports System.Security.Principal
Imports System.DirectoryServices.AccountManagement

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Private WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Private WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its state picks the program that Button10_Click starts, and WindowsOSK_CheckedChanged
    ''' mirrors that state into the OSKYES setting, which Form1_Load reads back on the next run.
    ''' </summary>
    Friend WithEvents WindowsOSK As System.Windows.Forms.CheckBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' The form is hidden and the tabs removed before the settings are written, so nothing on
        ' screen changes during the save.
        Label35.Visible = False

        Panel1.BringToFront()
        TabControl1.Visible = False

        ' The checkboxes are hidden, so their bindings never reach the settings: copy them here.
        For Each box As CheckBox In {CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16, CheckBox17, CheckBox18, CheckBox19, CheckBox20, CheckBox21, CheckBox22, CheckBox23, CheckBox24}
            ' Substring(8) drops the eight letters of "CheckBox", so CheckBox17 is stored under
            ' the setting "checkbox17"; each box name must match an existing setting of that form.
            My.Settings("checkbox" & box.Name.Substring(8)) = box.Checked
        Next
        ' Save writes every setting, including OSKYES set by WindowsOSK_CheckedChanged, so changes
        ' made during the session are kept only when the form closes this way.
        My.Settings.Save()

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Check current Windows user
        ' This must run before anything reads Thread.CurrentPrincipal, so that it is a
        ' WindowsPrincipal rather than an unauthenticated generic one.
        AppDomain.CurrentDomain.SetPrincipalPolicy(PrincipalPolicy.WindowsPrincipal)

        TextBox3.Text = Environment.UserName

        TextBox4.Text = AdminGroupName

        TextBox7.Text = UserDomainName
        ' SystemInformation.Network is a Boolean, so the box shows "Network : True" or "Network :
        ' False".
        TextBox9.Text = "Network : " & SystemInformation.Network.ToString


        ' WMI returns the local computer's system object, read only for its Workgroup property.
        Dim query As New Management.ManagementObjectSearcher( _
        "SELECT * FROM Win32_ComputerSystem")

        For Each mo As Management.ManagementObject In query.Get()

            ' If several objects are returned, the last non-null value wins.
            ' Win32_ComputerSystem reports Workgroup only when the machine is not in a domain.
            ' When it is Nothing, TextBox8 keeps its previous text.
            If Not (mo("Workgroup") Is Nothing) Then
                TextBox8.Text = mo("Workgroup").ToString()
            End If
        Next

        ' Setting Checked raises WindowsOSK_CheckedChanged only when the value changes, and that
        ' handler writes back the value just read, so the setting is unchanged.
        If My.Settings.OSKYES Then
            WindowsOSK.Checked = True
        Else
            WindowsOSK.Checked = False

        End If

        ' Reload rereads the stored values and drops any unsaved in-memory change, so the blocks
        ' below use what was last saved by FormClosed.
        My.Settings.Reload()

        ' Settings come in pairs (11 with 12, 13 with 19, 14 with 20, up to 18 with 24); a true
        ' setting shows its own picture and a false one shows its partner's. Pictures are only
        ' ever shown here, never hidden, and when both settings of a pair are true the later block
        ' wins for the boxes: with 13 and 19 true, CheckBox13 ends unchecked, CheckBox19 checked,
        ' and both PictureBox5 and PictureBox13 visible.
        If My.Settings.checkbox11 = True Then
            CheckBox11.Checked = True
            PictureBox4.Visible = True
        Else
            PictureBox12.Visible = True

        End If
        If My.Settings.checkbox12 = True Then
            CheckBox12.Checked = True
            PictureBox12.Visible = True
        Else

            PictureBox4.Visible = True
        End If
        If My.Settings.checkbox13 = True Then
            CheckBox19.Checked = False
            CheckBox13.Checked = True
            PictureBox5.Visible = True
        Else
            PictureBox13.Visible = True

        End If
        If My.Settings.checkbox14 = True Then
            CheckBox14.Checked = True
            CheckBox20.Checked = False
            PictureBox6.Visible = True
        Else
            PictureBox14.Visible = True

        End If
        If My.Settings.checkbox15 = True Then
            CheckBox15.Checked = True
            CheckBox21.Checked = False
            PictureBox7.Visible = True
        Else
            PictureBox15.Visible = True

        End If
        If My.Settings.checkbox16 = True Then
            CheckBox16.Checked = True
            CheckBox22.Checked = False
            PictureBox8.Visible = True
        Else
            PictureBox16.Visible = True

        End If
        If My.Settings.checkbox17 = True Then
            CheckBox17.Checked = True
            CheckBox23.Checked = False
            PictureBox9.Visible = True
        Else
            PictureBox17.Visible = True

        End If
        If My.Settings.checkbox18 = True Then
            CheckBox18.Checked = True
            CheckBox24.Checked = False
            PictureBox10.Visible = True
        Else
            PictureBox18.Visible = True

        End If
        If My.Settings.checkbox19 = True Then
            CheckBox19.Checked = True
            CheckBox13.Checked = False
            PictureBox13.Visible = True
        Else
            PictureBox5.Visible = True

        End If
        If My.Settings.checkbox20 = True Then
            CheckBox20.Checked = True
            CheckBox14.Checked = False
            PictureBox14.Visible = True
        Else
            PictureBox6.Visible = True

        End If
        If My.Settings.checkbox21 = True Then
            CheckBox21.Checked = True
            CheckBox15.Checked = False
            PictureBox15.Visible = True
        Else
            PictureBox7.Visible = True

        End If
        If My.Settings.checkbox22 = True Then
            CheckBox22.Checked = True
            CheckBox16.Checked = False
            PictureBox16.Visible = True
        Else
            PictureBox8.Visible = True

        End If
        If My.Settings.checkbox23 = True Then
            CheckBox23.Checked = True
            CheckBox17.Checked = False
            PictureBox17.Visible = True
        Else
            PictureBox9.Visible = True

        End If
        If My.Settings.checkbox24 = True Then
            CheckBox24.Checked = True
            CheckBox18.Checked = False
            PictureBox18.Visible = True
        Else
            PictureBox10.Visible = True

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Create new Kiosk User account in Windows
        Dim result As Integer = MessageBox.Show("Click Yes to create your new Windows user account -> " & TextBox1.Text, "Creating a new Zalsarix Windows Kiosk user", MessageBoxButtons.YesNo)
        If result = DialogResult.No Then
            MessageBox.Show("Zalsarix Kiosk user account not created")
        ElseIf result = DialogResult.Yes Then
            Dim strTXT As String
            Dim Pass As String
            strTXT = TextBox1.Text
            Pass = TextBox2.Text

            Try

                ' The WinNT path binds to the local machine's account store, so the account is
                ' created locally rather than in a domain.
                Dim machine As New DirectoryServices.DirectoryEntry("WinNT://" & Environment.MachineName & ",computer")
                Dim User As DirectoryServices.DirectoryEntry = machine.Children.Add(strTXT, "User")
                User.Invoke("SetPassword", Pass)
                User.Invoke("Put", "Description", "Zalsarix Account")
                ' The account must be committed before a group can add it by its path; if a group
                ' step fails after this line, the account already exists and stays in place.
                User.CommitChanges()
                ' AdminGroupName is looked up rather than hard-coded, so the group is found by
                ' whatever name that property gives.
                Dim Group As DirectoryServices.DirectoryEntry = machine.Children.Find(AdminGroupName, "group")
                If Group.Name <> "" Then
                    Group.Invoke("Add", User.Path)
                End If
                Console.WriteLine("Zalsarix Account " & TextBox1.Text + " Created Successfully")
                ' The new account is put in both the administrators group and the users group.
                ' Button3 later removes only the administrators membership, so the account remains
                ' a standard user.
                'Add User to Users group in Windows
                Group = machine.Children.Find(UserGroupName, "group")
                If Group.Name <> "" Then
                    Group.Invoke("Add", User.Path)
                End If
                MsgBox("Zalsarix Account: " & TextBox1.Text & " - Created Successfully")

            Catch Ex As Exception
                Console.WriteLine(Ex.Message)
                ' Any exception, whatever its cause, shows this same message; the real text
                ' reaches only the console.
                MsgBox("You need to be logged in as Admin to perform this action")

            End Try


        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Change user to Standard in Windows

        Dim result As Integer = MessageBox.Show("Do you want to change the Kiosk User account to Standard User? -> " & TextBox1.Text, "Changing Kiosk User to Standard User Account", MessageBoxButtons.YesNo)
        ' Choosing No does nothing here, with no message, unlike Button1.
        If result = DialogResult.No Then
        ElseIf result = DialogResult.Yes Then


            Dim strTXT As String
            Dim passwd As String

            strTXT = TextBox1.Text
            passwd = TextBox2.Text
            Try

                Dim machine As New DirectoryServices.DirectoryEntry("WinNT://" & Environment.MachineName & ",computer")

                ' The account is looked up by the name in TextBox1, so it must already exist; a
                ' failed lookup ends in the catch, which shows the exception text.
                Dim User As DirectoryServices.DirectoryEntry = machine.Children.Find(strTXT, "User")

                ' The password and description are rewritten as well, so TextBox2 must hold the
                ' password the account should keep.
                User.Invoke("SetPassword", passwd)

                User.Invoke("Put", "Description", "Zalsarix Account")

                User.CommitChanges()

                Dim Group As DirectoryServices.DirectoryEntry = Nothing
                'Remove from Administrators group
                Group = machine.Children.Find(AdminGroupName, "group")

                If Group.Name IsNot Nothing Then
                    Group.Invoke("Remove", User.Path)

                End If

                Console.WriteLine("Zalsarix Account " & TextBox1.Text + " Changed to Standard User")
                MsgBox("Zalsarix Account: " & TextBox1.Text & " - Changed to Standard User.")

            Catch Ex As Exception
                Console.WriteLine(Ex.Message)
                ' Unlike Button1, the exception's own message is shown to the user as well as
                ' written to the console.
                MsgBox(Ex.Message)
            End Try


        End If
    End Sub

    ''' <summary>
    ''' The keyboard button of every tab opens Windows' on-screen keyboard (osk) when "Use Windows
    ''' OSK" is ticked, else the keyboard program whose path is in TextBox18.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click, Button11.Click, Button12.Click, Button36.Click, Button38.Click
        ' "osk" is a bare program name resolved by Process.Start, while TextBox18 must hold a path
        ' or name it can start.
        Dim keyboard As String = If(WindowsOSK.Checked, "osk", TextBox18.Text)
        Try
            ' An empty or unstartable TextBox18 value throws here and lands in the catch, so a bad
            ' path never stops the form.
            Process.Start(keyboard)
        Catch ex As Exception
            MsgBox("The on-screen keyboard could not be started: " & keyboard)
        End Try
    End Sub

    Private Sub WindowsOSK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsOSK.CheckedChanged
        ' The change lives only in memory until FormClosed calls My.Settings.Save.
        My.Settings.OSKYES = WindowsOSK.Checked
    End Sub


End Class
