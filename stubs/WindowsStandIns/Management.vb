' Stand-in for System.Management (WMI) queries: it answers SELECT * FROM Win32_ComputerSystem
' with this computer; any other class gives no objects.
Imports System.Collections.Generic
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementObjectSearcher

        Private ReadOnly _queryString As String

        Public Sub New(ByVal queryString As String)
            _queryString = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim objects As New List(Of ManagementObject)
            Dim m As Match = Regex.Match(_queryString, "^\s*SELECT\s+\*\s+FROM\s+(\w+)\s*$", RegexOptions.IgnoreCase)
            If m.Success AndAlso String.Equals(m.Groups(1).Value, "Win32_ComputerSystem", StringComparison.OrdinalIgnoreCase) Then
                Dim computer As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                computer("Name") = Environment.MachineName
                computer("Workgroup") = Environment.UserDomainName
                objects.Add(New ManagementObject(computer))
            End If
            Return New ManagementObjectCollection(objects)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits ObjectModel.ReadOnlyCollection(Of ManagementObject)

        Friend Sub New(ByVal objects As IList(Of ManagementObject))
            MyBase.New(objects)
        End Sub
    End Class

    Public Class ManagementObject

        Private ReadOnly _properties As Dictionary(Of String, Object)

        Friend Sub New(ByVal properties As Dictionary(Of String, Object))
            _properties = properties
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                ' A property name that is not in the dictionary throws KeyNotFoundException in
                ' this stub, whereas System.Management throws a ManagementException for an unknown
                ' property.
                Return _properties(propertyName)
            End Get
        End Property
    End Class
End Namespace
