' Holds the add-in's settings in one shared Settings object and stores it as an XML file in the
' user's roaming application-data folder. Callers read and change values through Instance, call
' LoadFromXmlFile to replace Instance with the file's contents, and call SaveToXmlFile to write
' Instance back. LoadFromXmlFile first writes a default file when none exists, so a first run
' loads a fresh object of defaults. The public read/write properties are what XmlSerializer
' writes. Their private backing fields start as empty strings, "0", False or Nothing, and any
' element missing from the file keeps that starting value.
Option Compare Text
Imports System.Xml.Serialization
Imports System.IO
Imports System.Text
Imports System.Collections.Specialized

Imports System.Windows.Forms

Namespace LittleTranslate
<Serializable> 'バイナリーシリアル化するならシリアライズ可能にする。（atributes!!）
Public Class Settings
    ''' <summary>
    ''' 翻訳サービスの情報
    ''' </summary>
    ''' <remarks></remarks>
    Private _td As String = ""
    ''' <summary>
    ''' Each simple property only reads or writes its backing field and does no checking, so any
    ''' string, including Nothing, is stored as given.
    ''' </summary>
    Public Property td() As String
        Get
            Return _td
        End Get
        Set(ByVal value As String)
            _td = value
        End Set
    End Property

    Private _ver As String = ""
    ''' <summary>
    ''' Ver存在しない場合、登録が行われていないと判定
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ver() As String
        Get
            Return _ver
        End Get
        Set(ByVal value As String)
            _ver = value
        End Set
    End Property

    Private _lic As String = ""
    Public Property lic() As String
        Get
            Return _lic
        End Get
        Set(ByVal value As String)
            _lic = value
        End Set
    End Property

    Private _versionUp As String = ""
    Public Property VersionUp() As String
        Get
            Return _versionUp
        End Get
        Set(ByVal value As String)
            _versionUp = value
        End Set
    End Property

    ''' <summary>
    ''' The unsuffixed send/receive properties form one account's server set, and the properties
    ''' ending in 1 and 2 mirror them for two more accounts. The same values are kept separately for
    ''' each set.
    ''' </summary>
    Private _sendHost As String = ""
    Public Property SendHost() As String
        Get
            Return _sendHost
        End Get
        Set(ByVal value As String)
            _sendHost = value
        End Set
    End Property


    Private _sendPort As String = ""
    Public Property SendPort() As String
        Get
            Return _sendPort
        End Get
        Set(ByVal value As String)
            _sendPort = value
        End Set
    End Property

    Private _sendSrvCredAccount As String = ""
    Public Property SendSrvCredAccount() As String
        Get
            Return _sendSrvCredAccount
        End Get
        Set(ByVal value As String)
            _sendSrvCredAccount = value
        End Set
    End Property


    Private _sendSrvCredPassword As String = ""
    Public Property SendSrvCredPassword() As String
        Get
            Return _sendSrvCredPassword
        End Get
        Set(ByVal value As String)
            _sendSrvCredPassword = value
        End Set
    End Property

    Private _sendedMails As StringCollection = Nothing
    ''' <summary>
    ''' The getter creates an empty collection on first read, so it never returns Nothing and
    ''' callers can Add to it at once. Assigning Nothing through the setter gives a new empty
    ''' collection on the next read, and any items added before that are dropped.
    ''' </summary>
    Public Property SendedMails() As StringCollection
        Get
            If _sendedMails Is Nothing Then
                _sendedMails = New StringCollection
            End If
            Return _sendedMails
        End Get
        Set(ByVal value As StringCollection)
            _sendedMails = value
        End Set
    End Property

    Private _sendedMails1 As StringCollection = Nothing
    Public Property SendedMails1() As StringCollection
        Get
            If _sendedMails1 Is Nothing Then
                _sendedMails1 = New StringCollection
            End If
            Return _sendedMails1
        End Get
        Set(ByVal value As StringCollection)
            _sendedMails1 = value
        End Set
    End Property


    Private _sendedMails2 As StringCollection = Nothing
    Public Property SendedMails2() As StringCollection
        Get
            If _sendedMails2 Is Nothing Then
                _sendedMails2 = New StringCollection
            End If
            Return _sendedMails2
        End Get
        Set(ByVal value As StringCollection)
            _sendedMails2 = value
        End Set
    End Property

    Private _receiveHost As String = ""
    Public Property ReceiveHost() As String
        Get
            Return _receiveHost
        End Get
        Set(ByVal value As String)
            _receiveHost = value
        End Set
    End Property



    Private _receivePort As String = ""
    Public Property ReceivePort() As String
        Get
            Return _receivePort
        End Get
        Set(ByVal value As String)
            _receivePort = value
        End Set
    End Property

    Private _receivedMails As StringCollection = Nothing
    Public Property ReceivedMails() As StringCollection
        Get
            If _receivedMails Is Nothing Then
                _receivedMails = New StringCollection
            End If
            Return _receivedMails
        End Get
        Set(ByVal value As StringCollection)
            _receivedMails = value
        End Set
    End Property


    Private _receivedMails1 As StringCollection = Nothing
    Public Property ReceivedMails1() As StringCollection
        Get
            If _receivedMails1 Is Nothing Then
                _receivedMails1 = New StringCollection
            End If
            Return _receivedMails1
        End Get
        Set(ByVal value As StringCollection)
            _receivedMails1 = value
        End Set
    End Property


    Private _receivedMails2 As StringCollection = Nothing
    Public Property ReceivedMails2() As StringCollection
        Get
            If _receivedMails2 Is Nothing Then
                _receivedMails2 = New StringCollection
            End If
            Return _receivedMails2
        End Get
        Set(ByVal value As StringCollection)
            _receivedMails2 = value
        End Set
    End Property

    ''' <summary>
    ''' Stores a free string. Nothing in this class ties it to the account name properties or to the
    ''' 1 and 2 property sets.
    ''' </summary>
    Private _currentAcount As String = ""
    Public Property CurrentAcount() As String
        Get
            Return _currentAcount
        End Get
        Set(ByVal value As String)
            _currentAcount = value
        End Set
    End Property

    ''' <summary>
    ''' The backing fields for account sets 1 and 2 are grouped here, and their properties follow
    ''' below.
    ''' </summary>
    Private _sendHost1 As String = ""
    Private _sendPort1 As String = ""
    Private _receiveHost1 As String = ""
    Private _receivePort1 As String = ""

    Private _sendHost2 As String = ""
    Private _sendPort2 As String = ""
    Private _receiveHost2 As String = ""
    Private _receivePort2 As String = ""

    Public Property SendHost1() As String
        Get
            Return _sendHost1
        End Get
        Set(ByVal value As String)
            _sendHost1 = value
        End Set
    End Property
    Public Property SendPort1() As String
        Get
            Return _sendPort1
        End Get
        Set(ByVal value As String)
            _sendPort1 = value
        End Set
    End Property
    Public Property ReceiveHost1() As String
        Get
            Return _receiveHost1
        End Get
        Set(ByVal value As String)
            _receiveHost1 = value
        End Set
    End Property
    Public Property ReceivePort1() As String
        Get
            Return _receivePort1
        End Get
        Set(ByVal value As String)
            _receivePort1 = value
        End Set
    End Property

    Public Property SendHost2() As String
        Get
            Return _sendHost2
        End Get
        Set(ByVal value As String)
            _sendHost2 = value
        End Set
    End Property
    Public Property SendPort2() As String
        Get
            Return _sendPort2
        End Get
        Set(ByVal value As String)
            _sendPort2 = value
        End Set
    End Property
    Public Property ReceiveHost2() As String
        Get
            Return _receiveHost2
        End Get
        Set(ByVal value As String)
            _receiveHost2 = value
        End Set
    End Property
    Public Property ReceivePort2() As String
        Get
            Return _receivePort2
        End Get
        Set(ByVal value As String)
            _receivePort2 = value
        End Set
    End Property


    Private _acountName1 As String = ""
    Private _acountName2 As String = ""
    Public Property AcountName1() As String
        Get
            Return _acountName1
        End Get
        Set(ByVal value As String)
            _acountName1 = value
        End Set
    End Property
    Public Property AcountName2() As String
        Get
            Return _acountName2
        End Get
        Set(ByVal value As String)
            _acountName2 = value
        End Set
    End Property

    Private _sendSrvCredAccount1 As String = ""
    Public Property SendSrvCredAccount1() As String
        Get
            Return _sendSrvCredAccount1
        End Get
        Set(ByVal value As String)
            _sendSrvCredAccount1 = value
        End Set
    End Property


    Private _sendSrvCredPassword1 As String = ""
    Public Property SendSrvCredPassword1() As String
        Get
            Return _sendSrvCredPassword1
        End Get
        Set(ByVal value As String)
            _sendSrvCredPassword1 = value
        End Set
    End Property

    Private _sendSrvCredAccount2 As String = ""
    Public Property SendSrvCredAccount2() As String
        Get
            Return _sendSrvCredAccount2
        End Get
        Set(ByVal value As String)
            _sendSrvCredAccount2 = value
        End Set
    End Property


    Private _sendSrvCredPassword2 As String = ""
    Public Property SendSrvCredPassword2() As String
        Get
            Return _sendSrvCredPassword2
        End Get
        Set(ByVal value As String)
            _sendSrvCredPassword2 = value
        End Set
    End Property


    ''' <summary>
    ''' Unlike the other SSL flags, this field has no initializer. It still starts as False, which
    ''' is the Boolean default, so all SSL flags begin off.
    ''' </summary>
    Private _sslSendUse As Boolean
    Private _sslSendUse1 As Boolean = False
    Private _sslSendUse2 As Boolean = False
    Private _sslReceiveUse1 As Boolean = False
    Private _sslReceiveUse2 As Boolean = False

    Public Property SslSendUse() As Boolean
        Get
            Return _sslSendUse
        End Get
        Set(ByVal value As Boolean)
            _sslSendUse = value
        End Set
    End Property
    Public Property SslSendUse1() As Boolean
        Get
            Return _sslSendUse1
        End Get
        Set(ByVal value As Boolean)
            _sslSendUse1 = value
        End Set
    End Property
    Public Property SslSendUse2() As Boolean
        Get
            Return _sslSendUse2
        End Get
        Set(ByVal value As Boolean)
            _sslSendUse2 = value
        End Set
    End Property

    ''' <summary>
    ''' Has no initializer, so it starts as False like its numbered counterparts.
    ''' </summary>
    Private _sslReceiveUse As Boolean


    Public Property SslReceiveUse() As Boolean
        Get
            Return _sslReceiveUse
        End Get
        Set(ByVal value As Boolean)
            _sslReceiveUse = value
        End Set
    End Property
    Public Property SslReceiveUse1() As Boolean
        Get
            Return _sslReceiveUse1
        End Get
        Set(ByVal value As Boolean)
            _sslReceiveUse1 = value
        End Set
    End Property
    Public Property SslReceiveUse2() As Boolean
        Get
            Return _sslReceiveUse2
        End Get
        Set(ByVal value As Boolean)
            _sslReceiveUse2 = value
        End Set
    End Property


    ''' <summary>
    ''' プロパティ定義
    ''' </summary>
    ''' <remarks></remarks>
    Private _authKey As String = ""
    Public Property AuthKey() As String
        Get
            Return _authKey
        End Get
        Set(ByVal value As String)
            _authKey = value
        End Set
    End Property
    ''' <summary>
    ''' The flag is kept as a string and starts as "0".
    ''' </summary>
    Private _authKeyFl As String = "0"
    Public Property AuthKeyFl() As String
        Get
            Return _authKeyFl
        End Get
        Set(ByVal value As String)
            ' An empty value is stored as "0", so the flag is never left blank. Under Option
            ' Compare Text, Nothing also compares equal to "", so assigning Nothing stores "0" as
            ' well.
            If value = "" Then
                _authKeyFl = "0"
            Else
                _authKeyFl = value
            End If

        End Set
    End Property

    ''' <summary>
    ''' シングルトンでつくりたい、、、
    ''' </summary>
    ''' <remarks></remarks>
    <NonSerialized()> _
    Private Shared _instance As Settings
    ''' <summary>
    ''' XmlIgnore keeps the shared accessor out of the XML, so a saved file holds one Settings
    ''' object and never a nested Instance.
    ''' </summary>
    <XmlIgnore()> _
    Public Shared Property Instance() As Settings
        Get
            ' The object is created on first read, so Instance never returns Nothing.
            ' SaveToXmlFile therefore always has an object to write, even before anything was
            ' loaded.
            If _instance Is Nothing Then
                _instance = New Settings
            End If
            Return _instance
        End Get
        Set(ByVal value As Settings)
            _instance = value
        End Set
    End Property

    ''' <summary>
    ''' Replaces Instance with a new object built from the file. Code that kept a reference to the
    ''' old Instance still points at the old values after this call.
    ''' </summary>
    Public Shared Sub LoadFromXmlFile()
        Dim settingPath As String = GetSettingPath()
        '初回起動時などsettingPathがまだない場合は保存する。
        If Not File.Exists(settingPath) Then
            ' On a first run with no file, the current Instance, usually all defaults, is written
            ' first, so the read below always finds a file.
            SaveToXmlFile()
        End If
        ' The file is read as UTF-8, the encoding SaveToXmlFile writes, so non-ASCII values such
        ' as Japanese text load back unchanged.
        Dim reader As New StreamReader(settingPath, New UTF8Encoding(False))
        Dim serializer As New XmlSerializer(GetType(Settings))

        Dim o As Object
        Try
            ' If deserializing throws, Finally still closes the reader, the exception reaches the
            ' caller, and Instance is not replaced.
            o = serializer.Deserialize(reader)
        Finally
            reader.Close()
        End Try
        Instance = CType(o, Settings)

    End Sub

    ''' <summary>
    ''' Writes the whole current Instance, replacing any earlier file. Every public read/write
    ''' property is written, including the credential and collection values.
    ''' </summary>
    Public Shared Sub SaveToXmlFile()

        Dim settingPath As String = GetSettingPath()
        ' Append is False, so the file is truncated and rewritten. UTF8Encoding(False) writes no
        ' byte-order mark.
        Dim writer As New StreamWriter(settingPath, False, New UTF8Encoding(False))
        Dim serializer As New XmlSerializer(GetType(Settings))

        serializer.Serialize(writer, Instance)
        writer.Close()
    End Sub

    ''' <summary>
    ''' 設定ファイルパス
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetSettingPath() As String
        ' For a product name P, the folder is the roaming application-data folder plus "\P", and
        ' it is created if it is missing so the StreamWriter can open the file.
        Dim folderName As String = Application.ProductName
        Dim settingFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & folderName
        If Not System.IO.Directory.Exists(settingFolder) Then
            System.IO.Directory.CreateDirectory(settingFolder)
        End If
        ' The result is <ApplicationData>\P\P.config. Both the load and save methods call this
        ' method, so they always use the same file.
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), _
            Application.ProductName & "\" & Application.ProductName & ".config")
    End Function
    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor to create the object during
    ''' LoadFromXmlFile. The field initializers above supply the defaults.
    ''' </summary>
    Public Sub New()

    End Sub


End Class
End Namespace
