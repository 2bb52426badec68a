' Stand-in for the Windows scripting runtime's Scripting.FileSystemObject (COM, not to be had):
' the members GetDriveSerialNumber calls. CreateObject("Scripting.FileSystemObject") finds it by
' its full name. The serial number is computed from this machine's id (/etc/machine-id).
Namespace Scripting
    Public Class FileSystemObject
        Public Function GetDriveName(ByVal path As String) As String
            Return If(path.Length >= 2 AndAlso path(1) = ":"c, path.Substring(0, 2), "")
        End Function

        Public Function GetDrive(ByVal name As String) As Drive
            Return New Drive()
        End Function
    End Class

    Public Class Drive
        Public ReadOnly Property IsReady As Boolean = True

        ''' <summary>A 32-bit number from the machine id, the same on every call.</summary>
        Public ReadOnly Property SerialNumber As Integer
            Get
                Dim id = If(IO.File.Exists("/etc/machine-id"), IO.File.ReadAllText("/etc/machine-id").Trim(), Environment.MachineName)
                Dim hash As Long = 17
                For Each c In id
                    hash = (hash * 31 + AscW(c)) Mod Integer.MaxValue
                Next
                Return CInt(hash)
            End Get
        End Property
    End Class
End Namespace
