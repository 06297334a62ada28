' Stand-in for System.Management (WMI), which Mono does not implement (it throws
' NotImplementedException). Only the members the licence check calls: a query is answered by
' one object, this machine, whose properties read as its stable identifier (/etc/machine-id,
' else the D-Bus machine id, else the host name).
Imports System.IO

Namespace System.Management

    Public Class SelectQuery
        Public Sub New(ByVal queryString As String)
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Public Sub New(ByVal query As SelectQuery)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection(New ManagementObject())
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly items As ManagementObject()

        Friend Sub New(ParamArray items As ManagementObject())
            Me.items = items
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                For Each f In {"/etc/machine-id", "/var/lib/dbus/machine-id"}
                    If File.Exists(f) Then
                        Dim id = File.ReadAllText(f).Trim()
                        If id <> "" Then Return id
                    End If
                Next
                Return Environment.MachineName
            End Get
        End Property
    End Class

End Namespace
