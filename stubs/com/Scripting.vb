' Stand-in for Windows' Scripting.FileSystemObject (COM), which this machine lacks; only the
' members VelveZa calls: GetDrive(...).SerialNumber, taken from this machine's /etc/machine-id.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Scripting

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        ' This machine has one root, so every drive name gives it.
        Public Function GetDrive(ByVal DriveSpec As String) As Drive
            Return New Drive
        End Function
    End Class

    Public Class Drive
        Public ReadOnly Property SerialNumber As Integer
            Get
                Return Convert.ToInt32(File.ReadAllText("/etc/machine-id").Substring(0, 8), 16)
            End Get
        End Property
    End Class
End Namespace
