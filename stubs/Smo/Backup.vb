' Stand-in for SQL Server Management Objects (SMO), backup part: Microsoft.SqlServer.Management.Common.ServerConnection
' and Microsoft.SqlServer.Management.Smo.Server / Backup. The backup is a BACKUP DATABASE statement sent through SqlClient.
Imports System.Data.SqlClient

Namespace Microsoft.SqlServer.Management.Common

    Public Class ServerConnection

        Friend ReadOnly SqlConnectionObject As SqlConnection

        Public Sub New(connectionString As String)
            SqlConnectionObject = New SqlConnection(connectionString)
        End Sub

        Public Sub Connect()
            If SqlConnectionObject.State <> ConnectionState.Open Then SqlConnectionObject.Open()
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return SqlConnectionObject.State = ConnectionState.Open
            End Get
        End Property

        Public Sub Disconnect()
            SqlConnectionObject.Close()
        End Sub

    End Class

End Namespace

Namespace Microsoft.SqlServer.Management.Smo

    Public Class Server

        Friend ReadOnly Connection As Microsoft.SqlServer.Management.Common.ServerConnection

        Public Sub New(serverConnection As Microsoft.SqlServer.Management.Common.ServerConnection)
            Connection = serverConnection
        End Sub

    End Class

    Public Enum BackupActionType
        Database
        Files
        Log
    End Enum

    Public Enum DeviceType
        LogicalDevice
        Tape
        File
        Pipe
        VirtualDevice
        Url
    End Enum

    Public Class BackupDeviceItem
        Public Property Name As String
        Public Property DeviceType As DeviceType
    End Class

    Public Class BackupDeviceList
        Inherits List(Of BackupDeviceItem)

        Public Sub AddDevice(name As String, deviceType As DeviceType)
            Add(New BackupDeviceItem With {.Name = name, .DeviceType = deviceType})
        End Sub
    End Class

    Public Class Backup

        Public Property Database As String
        Public Property Action As BackupActionType
        Public Property BackupSetDescription As String
        Public Property BackupSetName As String
        Public Property Initialize As Boolean
        Public ReadOnly Property Devices As New BackupDeviceList()

        Public Sub SqlBackup(srv As Server)
            srv.Connection.Connect()
            ' Each device becomes DISK = @DeviceN whatever its DeviceType, unlike SMO, which
            ' writes TAPE or URL according to the device type.
            Dim targets = String.Join(", ", Devices.Select(Function(d, i) "DISK = @Device" & i))
            Dim sql = "BACKUP " & If(Action = BackupActionType.Log, "LOG ", "DATABASE ") & "[" & Database.Replace("]", "]]") & "] TO " & targets &
                      " WITH " & If(Initialize, "INIT", "NOINIT") & ", NAME = @Name, DESCRIPTION = @Description"
            Using cmd As New SqlCommand(sql, srv.Connection.SqlConnectionObject)
                For i = 0 To Devices.Count - 1
                    cmd.Parameters.AddWithValue("@Device" & i, Devices(i).Name)
                Next
                cmd.Parameters.AddWithValue("@Name", If(BackupSetName, CObj(DBNull.Value)))
                cmd.Parameters.AddWithValue("@Description", If(BackupSetDescription, CObj(DBNull.Value)))
                cmd.CommandTimeout = 0
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace
