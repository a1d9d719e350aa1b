' Stand-in for the local account database of Windows (the SAM) that the WinNT provider and
' the machine principal context read and change. It keeps the accounts and groups of this
' computer in one plain file in the user's application data folder.
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Security.Cryptography
Imports System.Text

Friend Class StoredAccount
    Public Name As String
    Public SchemaClassName As String
    Public Sid As String = ""
    Public Description As String = ""
    Public PasswordHash As String = ""
    Public Members As New List(Of String)
End Class

Friend Module AccountStore

    Friend ReadOnly Property StorePath As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "WindowsStandIns", "accounts.txt")
        End Get
    End Property

    ' One line an account: name, class, SID, description, password hash and members, tab-separated.
    Friend Function Load() As List(Of StoredAccount)
        Dim accounts As New List(Of StoredAccount)
        If Not File.Exists(StorePath) Then
            accounts.Add(New StoredAccount With {.Name = "Administrators", .SchemaClassName = "Group", .Sid = "S-1-5-32-544"})
            accounts.Add(New StoredAccount With {.Name = "Users", .SchemaClassName = "Group", .Sid = "S-1-5-32-545"})
            Return accounts
        End If
        For Each line As String In File.ReadAllLines(StorePath)
            Dim f() As String = line.Split(ControlChars.Tab)
            Dim account As New StoredAccount With {.Name = f(0), .SchemaClassName = f(1), .Sid = f(2), .Description = f(3), .PasswordHash = f(4)}
            account.Members.AddRange(f(5).Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries))
            accounts.Add(account)
        Next
        Return accounts
    End Function

    Friend Sub Save(ByVal accounts As List(Of StoredAccount))
        Directory.CreateDirectory(Path.GetDirectoryName(StorePath))
        File.WriteAllLines(StorePath, accounts.Select(Function(a) String.Join(ControlChars.Tab, a.Name, a.SchemaClassName, a.Sid, a.Description, a.PasswordHash, String.Join(",", a.Members))))
    End Sub

    Friend Function Find(ByVal accounts As List(Of StoredAccount), ByVal name As String) As StoredAccount
        Return accounts.FirstOrDefault(Function(a) String.Equals(a.Name, name, StringComparison.OrdinalIgnoreCase))
    End Function

    Friend Function HashPassword(ByVal password As String) As String
        Using sha As SHA256 = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(password)))
        End Using
    End Function
End Module
