' Stand-in for System.DirectoryServices as the WinNT provider serves it on Windows: the entries
' of this computer's local accounts and groups, kept by AccountStore.
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace System.DirectoryServices

    Public Class DirectoryEntry
        Implements IDisposable

        Private ReadOnly _machine As String
        Private ReadOnly _name As String
        Private ReadOnly _schemaClassName As String
        Private _isNew As Boolean
        Private _description As String
        Private _passwordHash As String

        ''' <summary>Binds to a computer, "WinNT://machine,computer".</summary>
        Public Sub New(ByVal path As String)
            Dim m As Match = Regex.Match(path, "^WinNT://([^/,]+),computer$", RegexOptions.IgnoreCase)
            ' A path of any other form throws here in this stub, whereas System.DirectoryServices
            ' accepts any path in the constructor and binds only when the entry is first used.
            If Not m.Success Then Throw New COMException("Unknown directory path: " & path)
            _machine = m.Groups(1).Value
        End Sub

        Friend Sub New(ByVal machine As String, ByVal name As String, ByVal schemaClassName As String, ByVal isNew As Boolean)
            _machine = machine
            _name = name
            _schemaClassName = schemaClassName
            _isNew = isNew
        End Sub

        Public ReadOnly Property Children As DirectoryEntries
            Get
                Return New DirectoryEntries(_machine)
            End Get
        End Property

        Public ReadOnly Property Name As String
            Get
                Return If(_name, _machine)
            End Get
        End Property

        Public ReadOnly Property Path As String
            Get
                Return If(_name Is Nothing, "WinNT://" & _machine & ",computer", "WinNT://" & _machine & "/" & _name)
            End Get
        End Property

        ''' <summary>
        ''' SetPassword and Put("Description") wait for CommitChanges; a group's Add and Remove
        ''' change its members at once.
        ''' </summary>
        Public Function Invoke(ByVal methodName As String, ByVal ParamArray args() As Object) As Object
            ' Failures here throw the COMException itself, whereas the real Invoke wraps a
            ' COMException raised by the native method in a TargetInvocationException.
            Select Case methodName.ToLowerInvariant()
                Case "setpassword"
                    _passwordHash = AccountStore.HashPassword(CStr(args(0)))
                Case "put"
                    If Not String.Equals(CStr(args(0)), "Description", StringComparison.OrdinalIgnoreCase) Then Throw New COMException("Unknown property: " & CStr(args(0)))
                    _description = CStr(args(1))
                Case "add", "remove"
                    Dim accounts = AccountStore.Load()
                    Dim group = AccountStore.Find(accounts, _name)
                    Dim member = AccountStore.Find(accounts, CStr(args(0)).Substring(CStr(args(0)).LastIndexOf("/"c) + 1))
                    If member Is Nothing Then Throw New COMException("The member could not be found.")
                    Dim isMember = group.Members.Contains(member.Name, StringComparer.OrdinalIgnoreCase)
                    If methodName.ToLowerInvariant() = "add" Then
                        If isMember Then Throw New COMException("The specified account name is already a member of the group.")
                        group.Members.Add(member.Name)
                    Else
                        If Not isMember Then Throw New COMException("The specified account name is not a member of the group.")
                        group.Members.RemoveAll(Function(n) String.Equals(n, member.Name, StringComparison.OrdinalIgnoreCase))
                    End If
                    AccountStore.Save(accounts)
                Case Else
                    Throw New COMException("Unknown name: " & methodName)
            End Select
            Return Nothing
        End Function

        ''' <summary>Creates a new account, or stores the changes of an existing one.</summary>
        Public Sub CommitChanges()
            Dim accounts = AccountStore.Load()
            Dim account = AccountStore.Find(accounts, _name)
            If _isNew Then
                If account IsNot Nothing Then Throw New COMException("The account already exists.")
                account = New StoredAccount With {.Name = _name, .SchemaClassName = _schemaClassName}
                accounts.Add(account)
            ElseIf account Is Nothing Then
                Throw New COMException("The user name could not be found.")
            End If
            If _description IsNot Nothing Then account.Description = _description
            If _passwordHash IsNot Nothing Then account.PasswordHash = _passwordHash
            AccountStore.Save(accounts)
            _isNew = False
        End Sub

        ''' <summary>
        ''' Does nothing in this stub, while the real Dispose releases the underlying ADSI object.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class DirectoryEntries

        Private ReadOnly _machine As String

        Friend Sub New(ByVal machine As String)
            _machine = machine
        End Sub

        ''' <summary>A new entry, which exists once its CommitChanges has run.</summary>
        Public Function Add(ByVal name As String, ByVal schemaClassName As String) As DirectoryEntry
            Return New DirectoryEntry(_machine, name, schemaClassName, True)
        End Function

        Public Function Find(ByVal name As String, ByVal schemaClassName As String) As DirectoryEntry
            Dim account = AccountStore.Find(AccountStore.Load(), name)
            If account Is Nothing OrElse Not String.Equals(account.SchemaClassName, schemaClassName, StringComparison.OrdinalIgnoreCase) Then
                Throw New COMException("The " & schemaClassName & " name could not be found: " & name)
            End If
            Return New DirectoryEntry(_machine, account.Name, account.SchemaClassName, False)
        End Function

        ''' <summary>Deletes the account and its group memberships.</summary>
        Public Sub Remove(ByVal entry As DirectoryEntry)
            Dim accounts = AccountStore.Load()
            Dim account = AccountStore.Find(accounts, entry.Name)
            If account Is Nothing Then Throw New COMException("The user name could not be found: " & entry.Name)
            accounts.Remove(account)
            For Each group In accounts
                group.Members.RemoveAll(Function(n) String.Equals(n, account.Name, StringComparison.OrdinalIgnoreCase))
            Next
            AccountStore.Save(accounts)
        End Sub
    End Class
End Namespace
