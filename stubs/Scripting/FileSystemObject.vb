' Stand-in for the Windows Script Runtime's Scripting.FileSystemObject (a COM class), which Mono
' cannot create: Mono's CreateObject finds this class of the program by its ProgId. It holds only
' what GetPC_ID calls: GetDriveName, GetDrive, and the drive's IsReady and SerialNumber, the
' latter read from this machine's disk.
Imports System.Runtime.InteropServices

Namespace Scripting

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject

        Public Function GetDriveName(path As String) As String
            Return IO.Path.GetPathRoot(path)
        End Function

        Public Function GetDrive(name As String) As Drive
            Return New Drive(name)
        End Function
    End Class

    Public Class Drive

        <DllImport("libc", SetLastError:=True)>
        Private Shared Function statvfs(path As String, buf As Byte()) As Integer
        End Function

        Public ReadOnly Property IsReady As Boolean
        Public ReadOnly Property SerialNumber As Integer

        Friend Sub New(name As String)
            Dim buf(255) As Byte
            If statvfs(name, buf) = 0 Then
                IsReady = True
                ' f_fsid of struct statvfs (64-bit Linux): the file system id that the kernel takes
                ' from the volume's UUID, as Windows gives the volume serial number.
                SerialNumber = BitConverter.ToInt32(buf, 64)
            End If
        End Sub
    End Class
End Namespace
