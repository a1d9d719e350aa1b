Imports Microsoft.Win32

Namespace WindowsAutoLogin

    ''' <summary>
    ''' Writes the Winlogon values that make Windows log a user on automatically when the PC
    ''' starts. They live under HKEY_LOCAL_MACHINE, so both members need administrator rights.
    ''' </summary>
    Public Class RegistryWriter

        Private Const WinlogonKey As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon"

        Public Sub WriteDefaultLogin(ByVal userName As String, ByVal password As String)
            Using winlogon As RegistryKey = Registry.LocalMachine.CreateSubKey(WinlogonKey)
                winlogon.SetValue("AutoAdminLogon", "1")
                winlogon.SetValue("DefaultUserName", userName)
                winlogon.SetValue("DefaultPassword", password)
            End Using
        End Sub

        Public Sub RemoveDefaultLogin()
            Using winlogon As RegistryKey = Registry.LocalMachine.CreateSubKey(WinlogonKey)
                winlogon.SetValue("AutoAdminLogon", "0")
                winlogon.DeleteValue("DefaultPassword", False)
            End Using
        End Sub
    End Class
End Namespace
