' Stand-in for System.DirectoryServices.AccountManagement on the machine context: it finds the
' groups that AccountStore keeps by their SID.
Imports System.Linq

Namespace System.DirectoryServices.AccountManagement

    Public Enum ContextType
        Machine = 0
    End Enum

    Public Enum IdentityType
        Sid = 4
    End Enum

    Public Class PrincipalContext
        Public Sub New(ByVal contextType As ContextType)
        End Sub
    End Class

    Public Class GroupPrincipal

        Private ReadOnly _name As String

        Private Sub New(ByVal name As String)
            _name = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        ''' <summary>The group whose SID is identityValue, or Nothing where there is none.</summary>
        Public Shared Function FindByIdentity(ByVal context As PrincipalContext, ByVal identityType As IdentityType, ByVal identityValue As String) As GroupPrincipal
            Dim group = AccountStore.Load().FirstOrDefault(Function(a) a.SchemaClassName = "Group" AndAlso a.Sid = identityValue)
            Return If(group Is Nothing, Nothing, New GroupPrincipal(group.Name))
        End Function
    End Class
End Namespace
