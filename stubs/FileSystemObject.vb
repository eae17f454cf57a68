' Stand-in for Windows Script Host's Scripting.FileSystemObject (scrrun.dll), which
' Module1.getClientID makes with CreateObject("Scripting.FileSystemObject") to read the serial
' number of the volume of the current directory. There is no COM here: Mono's CreateObject
' makes the class of the program that carries this ProgId.
' Only the members getClientID calls: GetDriveName, GetDrive, and the drive's IsReady and
' SerialNumber. A drive is the mount point that holds the path; its serial number is the low
' 32 bits of the file system ID (statfs f_fsid, which disk file systems derive from their UUID),
' read with coreutils' stat, so it stays the same on every start on the same machine.

<Global.System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    'returns the drive (mount point) that holds path
    Public Function GetDriveName(ByVal path As String) As String
        Return RunStat("-c %m", path)
    End Function

    Public Function GetDrive(ByVal drivespec As String) As Drive
        Return New Drive(drivespec)
    End Function

    Public Class Drive
        Private root As String

        Public Sub New(ByVal drivespec As String)
            root = drivespec
        End Sub

        Public ReadOnly Property IsReady() As Boolean
            Get
                Return System.IO.Directory.Exists(root)
            End Get
        End Property

        Public ReadOnly Property SerialNumber() As Integer
            Get
                Dim fsid As String = RunStat("-f -c %i", root).PadLeft(8, "0"c)
                Return Integer.Parse(fsid.Substring(fsid.Length - 8), Globalization.NumberStyles.HexNumber)
            End Get
        End Property
    End Class

    'runs coreutils' stat on path and returns its output
    Private Shared Function RunStat(ByVal options As String, ByVal path As String) As String
        Dim stat As New Process()
        stat.StartInfo.FileName = "stat"
        stat.StartInfo.Arguments = options & " -- """ & path & """"
        stat.StartInfo.UseShellExecute = False
        stat.StartInfo.RedirectStandardOutput = True
        stat.Start()
        RunStat = stat.StandardOutput.ReadToEnd().Trim()
        stat.WaitForExit()
        If stat.ExitCode <> 0 Then Throw New System.IO.IOException("stat failed for " & path)
    End Function

End Class
