' Stand-in for WMI (System.Management), which this platform lacks. It holds only what QSO_Module
' calls, and answers each hardware id it asks for from this machine's /etc/machine-id, so the
' answer is never a fixed value and never empty.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Public Class SelectQuery
    Friend ReadOnly ClassName As String

    Public Sub New(className As String)
        Me.ClassName = className
    End Sub
End Class

Public Class ManagementObjectSearcher
    Private ReadOnly query As SelectQuery

    Public Sub New(query As SelectQuery)
        Me.query = query
    End Sub

    ''' <summary>
    ''' This machine has one board, one processor and one disk, so each class has one instance.
    ''' </summary>
    Public Function [Get]() As ManagementObject()
        Return {New ManagementObject(query.ClassName)}
    End Function
End Class

Public Class ManagementObject
    Private ReadOnly path As String

    Public Sub New(path As String)
        Me.path = path
    End Sub

    Public Sub [Get]()
    End Sub

    ''' <summary>
    ''' The id is the first 16 hex digits of a hash of the machine id, the class and the property,
    ''' so each property of this machine has its own stable value.
    ''' </summary>
    Default Public ReadOnly Property Item(propertyName As String) As Object
        Get
            Dim machineId As String = If(File.Exists("/etc/machine-id"), File.ReadAllText("/etc/machine-id").Trim(), Environment.MachineName)
            Dim className As String = path.Split("."c)(0).ToLowerInvariant()
            Using sha As SHA256 = SHA256.Create()
                Dim hash As Byte() = sha.ComputeHash(Encoding.UTF8.GetBytes(machineId & "|" & className & "|" & propertyName.ToLowerInvariant()))
                Return BitConverter.ToString(hash, 0, 8).Replace("-", "")
            End Using
        End Get
    End Property
End Class
