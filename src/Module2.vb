' Converts text to a SecureString and, in Main, starts the program named in Form1's TextBox5 under
' the user name and password from TextBox1 and TextBox2, read from the default Form1 instance.
Imports System.Security
Imports System.ComponentModel
Module Module2
    Public Function ConvertToSecureString(ByVal str As String) As Object
        Dim ssTemp As New SecureString()
        Dim c As Char
        For Each c In str.ToCharArray()
            ssTemp.AppendChar(c)
        Next
        Return ssTemp
    End Function

    Public Sub Main()
        Dim strUserName As String = Form1.TextBox1.Text
        Dim ssPassword As SecureString = ConvertToSecureString(Form1.TextBox2.Text)
        Dim strDomain As String = Nothing
        Dim strProgram As String = Form1.TextBox5.Text
        Try
            ' Only Win32Exception is caught here; any other failure propagates out of Main.
            Process.Start(strProgram, strUserName, ssPassword, strDomain)
        Catch Err As Win32Exception
            MessageBox.Show("Wrong username or password.", "Error logging in as Kiosk User", MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End Try
    End Sub
End Module
