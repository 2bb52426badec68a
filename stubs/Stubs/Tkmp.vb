' Stand-in for the TKMP mail library (not served): the called members only, handing on to the
' served packages MailKit (POP3) and MimeKit (parsing).
Imports System.IO
Imports System.Net
Imports MailKit.Net.Pop3
Imports MailKit.Security
Imports MimeKit

Namespace TKMP.Net
    Public Enum AuthenticationProtocols
        None
        Ssl
    End Enum

    Public Class CertificateValidationArgs
        Inherits EventArgs
        Public Property Cancel As Boolean
    End Class

    Public Class BasicPopLogon
        Public ReadOnly User As String
        Public ReadOnly Password As String

        Public Sub New(ByVal user As String, ByVal password As String)
            Me.User = user
            Me.Password = password
        End Sub
    End Class

    Public Class PopClient
        Private ReadOnly logon As BasicPopLogon
        Private ReadOnly address As IPAddress
        Private ReadOnly port As Integer
        Private client As Pop3Client

        Public Property AuthenticationProtocol As AuthenticationProtocols = AuthenticationProtocols.None
        Public Event CertificateValidation(ByVal sender As Object, ByVal e As CertificateValidationArgs)
        Public Property MailDatas As MailData()

        Public Sub New(ByVal logon As BasicPopLogon, ByVal address As IPAddress, ByVal port As Integer)
            Me.logon = logon
            Me.address = address
            Me.port = port
        End Sub

        ''' <summary>Connects and logs on; False when the server or the logon fails.</summary>
        Public Function Connect() As Boolean
            Try
                client = New Pop3Client()
                Dim options = SecureSocketOptions.None
                If AuthenticationProtocol = AuthenticationProtocols.Ssl Then
                    options = SecureSocketOptions.SslOnConnect
                    client.ServerCertificateValidationCallback =
                        Function(s, cert, chain, errors)
                            If errors = Security.SslPolicyErrors.None Then Return True
                            Dim args As New CertificateValidationArgs()
                            RaiseEvent CertificateValidation(Me, args)
                            Return Not args.Cancel
                        End Function
                End If
                client.Connect(address.ToString(), port, options)
                client.Authenticate(logon.User, logon.Password)
                Dim datas(client.Count - 1) As MailData
                For i As Integer = 0 To datas.Length - 1
                    datas(i) = New MailData(client, i)
                Next
                MailDatas = datas
                Return True
            Catch ex As Exception
                Close()
                Return False
            End Try
        End Function

        Public Sub Close()
            If client Is Nothing Then Return
            Try
                If client.IsConnected Then client.Disconnect(True)
            Catch ex As Exception
            End Try
            client.Dispose()
            client = Nothing
        End Sub
    End Class

    Public Class MailData
        Private ReadOnly client As Pop3Client
        Private ReadOnly index As Integer
        Public Property HeaderStream As Stream
        Public Property DataStream As Stream

        Friend Sub New(ByVal client As Pop3Client, ByVal index As Integer)
            Me.client = client
            Me.index = index
        End Sub

        Public Function ReadHeader() As Boolean
            Try
                Dim ms As New MemoryStream()
                client.GetMessageHeaders(index).WriteTo(ms)
                ms.Position = 0
                HeaderStream = ms
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ReadBody() As Boolean
            Try
                Dim ms As New MemoryStream()
                client.GetStream(index).CopyTo(ms)
                ms.Position = 0
                DataStream = ms
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Sub Delete()
            client.DeleteMessage(index)
        End Sub
    End Class
End Namespace

Namespace TKMP.Reader
    Public Class MailReader
        Public ReadOnly Property HeaderCollection As HeaderCollection
        Private ReadOnly message As MimeMessage

        Public Sub New(ByVal stream As Stream, Optional ByVal headerOnly As Boolean = False)
            If headerOnly Then
                HeaderCollection = New HeaderCollection(HeaderList.Load(stream))
            Else
                message = MimeMessage.Load(stream)
                HeaderCollection = New HeaderCollection(message.Headers)
            End If
        End Sub

        Public ReadOnly Property MainText As String
            Get
                Return If(message.TextBody, "")
            End Get
        End Property

        Public ReadOnly Property FileCollection As List(Of File)
            Get
                Dim files As New List(Of File)
                For Each part As MimePart In message.Attachments.OfType(Of MimePart)()
                    files.Add(New File(part))
                Next
                Return files
            End Get
        End Property

        Public Function FileCount() As Integer
            Return FileCollection.Count
        End Function
    End Class

    Public Class HeaderCollection
        Private ReadOnly headers As HeaderList

        Friend Sub New(ByVal headers As HeaderList)
            Me.headers = headers
        End Sub

        ''' <summary>The decoded value of the header, "" when the mail has none.</summary>
        Default Public ReadOnly Property Item(ByVal name As String) As String
            Get
                Return If(headers(name), "")
            End Get
        End Property
    End Class

    Public Class File
        Private ReadOnly part As MimePart

        Friend Sub New(ByVal part As MimePart)
            Me.part = part
        End Sub

        Public ReadOnly Property FileName As String
            Get
                Return part.FileName
            End Get
        End Property

        ''' <summary>
        ''' Saves the file as folder &amp; FileName, the path its caller lists; a Windows folder such
        ''' as C:\temp\ becomes the folders C:/temp under the current one.
        ''' </summary>
        Public Sub FileSave(ByVal folder As String)
            Dim target = (folder & FileName).Replace("\"c, Path.DirectorySeparatorChar)
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            Using fs = System.IO.File.Create(target)
                part.Content.DecodeTo(fs)
            End Using
        End Sub
    End Class
End Namespace
