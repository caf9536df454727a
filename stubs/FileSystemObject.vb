' Stand-in for the Scripting.FileSystemObject COM object, which this machine lacks. CreateObject
' finds it by its ProgId. Its drives report a serial number read from this machine's
' /etc/machine-id, in place of the volume serial number of a Windows drive.
Imports System.Runtime.InteropServices

Namespace Scripting

    <ProgId("Scripting.FileSystemObject")> _
    Public Class FileSystemObject
        Public Function GetDrive(ByVal strDriveSpec As String) As Drive
            Return New Drive
        End Function
    End Class

    Public Class Drive
        Public ReadOnly Property SerialNumber() As Integer
            Get
                Return Convert.ToInt32(IO.File.ReadAllText("/etc/machine-id").Substring(0, 8), 16)
            End Get
        End Property
    End Class

End Namespace
