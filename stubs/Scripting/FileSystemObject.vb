' Stand-in for scrrun's FileSystemObject: GetDrive(...).SerialNumber, taken on Linux from the
' file system id (statvfs f_fsid) of the file system that holds the given path.
Imports System.IO
Imports System.Runtime.InteropServices

Public Class FileSystemObject
    ''' <summary>
    ''' A drive spec such as "C:" or the start of a path; the nearest existing folder above it
    ''' decides the file system.
    ''' </summary>
    Public Function GetDrive(ByVal DriveSpec As String) As Drive
        Dim p As String = Path.GetFullPath(DriveSpec)
        Do Until Directory.Exists(p)
            p = Path.GetDirectoryName(p)
        Loop
        Return New Drive(p)
    End Function
End Class

Public Class Drive
    Private pPath As String

    <DllImport("libc", SetLastError:=True)> Private Shared Function statvfs(ByVal path As String, ByVal buf As IntPtr) As Integer
    End Function

    Friend Sub New(ByVal p As String)
        pPath = p
    End Sub

    Public ReadOnly Property SerialNumber() As Integer
        Get
            ' struct statvfs starts with eight unsigned longs (or 32-bit counts on 32-bit
            ' systems), then f_fsid; its two 32-bit halves are folded into one number.
            Dim buf As IntPtr = Marshal.AllocHGlobal(256)
            Try
                If statvfs(pPath, buf) <> 0 Then Throw New IOException("statvfs failed for " & pPath)
                Dim off As Integer = 8 * IntPtr.Size
                Return Marshal.ReadInt32(buf, off) Xor Marshal.ReadInt32(buf, off + 4)
            Finally
                Marshal.FreeHGlobal(buf)
            End Try
        End Get
    End Property
End Class
