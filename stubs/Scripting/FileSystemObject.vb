' Stand-in for the Windows Script Runtime's FileSystemObject (ProgId "Scripting.FileSystemObject"):
' the members src/GetSystemInfo.vb calls late bound. A "drive" here is the mount point that holds a
' path (from /proc/self/mounts); its serial number is the filesystem id Linux reports (statvfs
' f_fsid), cut to 32 bits as a volume serial number is. Mono's CreateObject finds the class by its
' ProgId attribute in the assemblies of the program's folder.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace ScriptingStandIn

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        ''' <summary>The mount point that holds path (as "C:" for "C:\dir" on Windows).</summary>
        Public Function GetDriveName(Path As String) As String
            Dim full = IO.Path.GetFullPath(Path).TrimEnd("/"c) & "/"
            Return MountPoints().Where(Function(m) full.StartsWith(m.TrimEnd("/"c) & "/")).OrderByDescending(Function(m) m.Length).FirstOrDefault()
        End Function

        Public Function GetDrive(DriveSpec As String) As Drive
            ' CTL_E_DEVICEUNAVAILABLE, as the Script Runtime raises for a drive that does not exist.
            If Not MountPoints().Contains(DriveSpec) Then Throw New COMException("Device unavailable", &H800A0044)
            Return New Drive(DriveSpec)
        End Function

        Private Shared Function MountPoints() As String()
            Return File.ReadAllLines("/proc/self/mounts").Select(Function(l) l.Split(" "c)(1).Replace("\040", " ")).ToArray()
        End Function
    End Class

    Public Class Drive
        Private ReadOnly root As String
        Friend Sub New(root As String)
            Me.root = root
        End Sub

        Public ReadOnly Property Path As String
            Get
                Return root
            End Get
        End Property

        Public ReadOnly Property IsReady As Boolean
            Get
                Return statvfs(root, New ULong(31) {}) = 0
            End Get
        End Property

        ''' <summary>The low 32 bits of statvfs f_fsid (the 9th field of struct statvfs on 64-bit Linux).</summary>
        Public ReadOnly Property SerialNumber As Integer
            Get
                Dim buf(31) As ULong
                If statvfs(root, buf) <> 0 Then Throw New COMException("Device unavailable", &H800A0044)
                Return BitConverter.ToInt32(BitConverter.GetBytes(buf(8)), 0)
            End Get
        End Property

        <DllImport("libc", SetLastError:=True)>
        Private Shared Function statvfs(path As String, buf As ULong()) As Integer
        End Function
    End Class
End Namespace
