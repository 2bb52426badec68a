Imports System.Configuration
Imports System.Net.Sockets
Imports System.Text.RegularExpressions

Namespace Translate
''' <summary>
''' The current time from a time server over the daytime protocol: the server sends one line with
''' the UTC date and time ("yy-mm-dd hh:mm:ss", "yyyy-mm-dd hh:mm:ss" or "yyyy-mm-ddThh:mm:ss") and closes.
''' </summary>
Public Class Daytime
    ''' <summary>host:port of the time server, from the DaytimeServer setting of the program.</summary>
    Public Shared Server As String = If(ConfigurationManager.AppSettings("DaytimeServer"), "time.nist.gov:13")

    Public Shared Function GetTime() As Date
        Dim hostPort = Server.Split(":"c)
        Using client As New TcpClient(hostPort(0), CInt(hostPort(1)))
            client.ReceiveTimeout = 10000
            Using reader As New IO.StreamReader(client.GetStream())
                Dim line = reader.ReadToEnd()
                Dim m = Regex.Match(line, "(\d{2,4})-(\d\d)-(\d\d)[ T](\d\d):(\d\d):(\d\d)")
                If Not m.Success Then Throw New FormatException("No time from the time server: " & line)
                Dim year = CInt(m.Groups(1).Value)
                If year < 100 Then year += 2000
                Return New Date(year, CInt(m.Groups(2).Value), CInt(m.Groups(3).Value), CInt(m.Groups(4).Value), CInt(m.Groups(5).Value), CInt(m.Groups(6).Value))
            End Using
        End Using
    End Function
End Class
End Namespace
