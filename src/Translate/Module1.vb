Imports System.Data.OleDb
Imports System.Net


Namespace Translate
Module Module1
    ''' <summary>
    ''' Shared connection opened once by Main and then reused by getpidno and ProxySetting, so Main
    ''' must open it before either of them runs.
    ''' </summary>
    Public db1 As OleDbConnection
    ''' <summary>
    ''' These command and reader variables are shared by Main, getpidno and ProxySetting. Each
    ''' routine overwrites them, so a reader from one routine does not survive a call to another.
    ''' </summary>
    Public cmd, cmd1 As OleDbCommand, dr, dr1 As OleDbDataReader
    Public icount As Integer
    Public dbsetlang As String
    Public isitevaluation As Boolean
    ''' <summary>
    ''' ActiKeyProcess sets this only after all three key segments pass. It then holds the key
    ''' rebuilt from its decoded parts. On an early rejection it keeps whatever value it had before.
    ''' </summary>
    Public finalregikey As String
    ''' <summary>
    ''' getpidno only ever appends to this value. Calling it twice concatenates both results.
    ''' </summary>
    Public pidnum As String
    Public IsActKeyOk As Boolean
    ''' <summary>
    ''' Both dates are set by ActiKeyProcess. ValidityDate is InstallDate plus the day count carried
    ''' in the key.
    ''' </summary>
    Public InstallDate, ValidityDate As Date
    Public RemoCurDt, RegRemoCurDt As Date
    Public cpuidno(10) As String
    Private Declare Function GetWindowsDirectory Lib "kernel32" Alias "GetWindowsDirectoryA" _
            (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer
    Private Declare Function GetSystemDirectory Lib "kernel32" Alias "GetSystemDirectoryA" _
           (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer
    Public Declare Function GetKeyboardLayoutName _
    Lib "user32" Alias "GetKeyboardLayoutNameA" _
    (ByVal pwszKLID As String) As Integer

    Public Declare Function LoadKeyboardLayout _
    Lib "user32" Alias "LoadKeyboardLayoutA" _
    (ByVal pwszKLID As String, ByVal flags As Integer) As Integer
    ''' <summary>
    ''' Passed to LoadKeyboardLayout so that the loaded layout becomes the active one, not merely
    ''' loaded.
    ''' </summary>
    Private Const KLF_ACTIVATE As Short = &H1
    Public Const DEVNAGARI As String = "A0000409"
    Public Const LANG_ENGLISH As String = "00000409"

    Public HelpType As String
    Public dtfromremote As Boolean
    ''' <summary>
    ''' Startup order matters: open the database, read the stored registration row, validate the key
    ''' against the C: drive serial, apply proxy settings, fetch the remote time, and only then
    ''' choose which form to show.
    ''' </summary>
    Public Sub Main()
        db1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
                  & My.Application.Info.DirectoryPath & "\data.pcs; Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        db1.Open()

        Dim regyn, regcode As String
        regyn = "" : regcode = ""
        ' The loop keeps only the last row. With an empty table both values stay "", and the key
        ' check then fails because the key length is not above 12.
        cmd = New System.Data.OleDb.OleDbCommand("select * from RegisteredYesNo", db1)
        dr = cmd.ExecuteReader()
        If dr.HasRows = True Then
            While dr.Read()
                regyn = dr(0)
                regcode = dr(1)
            End While
        End If

        Dim driveserno As String
        driveserno = GetDriveSerialNumber("C:")
        ' The key is validated against the raw serial digits, so this call must come before the
        ' serial is offset below.
        ActiKeyProcess(driveserno, regcode)

        Dim LocalActkey As String
        LocalActkey = finalregikey

        ' The stored value is compared with the serial plus 5555, held as a string. For example,
        ' serial 123456 becomes "129011".
        driveserno = Val(driveserno) + (5555)
        ProxySetting()

        dtfromremote = True

        ' The current date comes from Daytime.GetTime, not from the local clock. It is shifted by
        ' 5 hours 30 minutes before only its date part is compared with ValidityDate.
        RemoCurDt = Daytime.GetTime()
        RegRemoCurDt = RemoCurDt.AddHours(5)
        RegRemoCurDt = RegRemoCurDt.AddMinutes(30)

        isitevaluation = True

        ' Registered mode needs all four conditions: the offset serial matches, the rebuilt key
        ' equals the stored code, the key passed its checks, and the validity date is not before
        ' the shifted remote date. Any single failure means evaluation mode.
        If driveserno = regyn And LocalActkey = regcode And IsActKeyOk = True And ValidityDate.Date >= RegRemoCurDt.Date Then
            isitevaluation = False
        Else
            isitevaluation = True
        End If

        dr.Close()
        cmd.Dispose()

        ' Form2 is shown for a registered copy and Form5 for evaluation; either way it is shown
        ' modally.
        If isitevaluation = False Then
            Form2.ShowDialog()
        Else
            Form5.ShowDialog()
        End If


    End Sub

    ''' <summary>
    ''' Uses a late-bound Scripting.FileSystemObject. An empty drive letter means the drive holding
    ''' the application folder. Math.Abs turns a negative serial positive, and a drive that is not
    ''' ready yields -1.
    ''' </summary>
    Public Function GetDriveSerialNumber(ByVal DriveLetter As String) As Long
        Dim FSO As Object
        Dim Drv As Object
        Dim SN As Decimal
        FSO = CreateObject("Scripting.FileSystemObject")
        If DriveLetter <> "" Then
            Drv = FSO.GetDrive(DriveLetter)
        Else
            Drv = FSO.GetDrive(FSO.GetDriveName(My.Application.Info.DirectoryPath))
        End If
        If Drv.IsReady Then
            SN = Math.Abs(Drv.SerialNumber)
        Else
            SN = -1
        End If
        Drv = Nothing
        FSO = Nothing

        GetDriveSerialNumber = SN
    End Function
    'Returns Cpu id processor id
    Public Function GetCpuSerialNumber()

        ' Any failure in the WMI query jumps to err2, which shows a message and returns a fixed
        ' marker string instead of an ID.
        On Error GoTo err2

        Dim i As Integer
        Dim dd(50), rd(50) As String
        Dim aa As Object
        Dim ccp As Object
        Dim temid As String = ""

        ccp = GetObject("winmgmts:")
        For Each aa In ccp.InstancesOf("Win32_Processor")

            rd(i) = aa.ProcessorID
            temid = temid & aa.ProcessorID

            i = i + 1
        Next

        ' Only the first processor's ID is returned, even when several processors are enumerated.
        Return Trim(rd(0))

err2:
        Dim bad As String
        bad = "OSWIN98"
        MsgBox("Some Problem has occured in getting Machine ID, press 'Ok' for continue", MsgBoxStyle.OkOnly, " Wellarix Unicode Devnagari - Message")
        Return bad
    End Function

    ''' <summary>
    ''' Fills a 75-character buffer through the Win32 call, then uses the returned character count
    ''' to cut off the padding. The result is the Windows directory.
    ''' </summary>
    Public Function GetWinPath()
        Dim PathToSystemDir As String
        Dim PathToWinDir As String
        Dim Buffer As String
        Dim HowBig As Integer
        Buffer = Space(75)
        HowBig = GetSystemDirectory(Buffer, Len(Buffer))
        PathToSystemDir = Left$(Buffer, HowBig)
        HowBig = GetWindowsDirectory(Buffer, Len(Buffer))
        PathToWinDir = Left$(Buffer, HowBig)

        Return PathToWinDir

    End Function
    ''' <summary>
    ''' For each character of the trimmed input, looks that character up in the pidno table and
    ''' appends pidtextno from every matching row to pidnum. A character with no match adds nothing.
    ''' </summary>
    Public Sub getpidno(ByVal cpusrno As String)

        Dim cpulettrer, tryi As Integer
        Dim cpuval(50) As String
        cpulettrer = Len(Trim(cpusrno))
        For tryi = 0 To cpulettrer - 1

            cpuval(tryi) = Mid(cpusrno, tryi + 1, 1)

            cmd = New System.Data.OleDb.OleDbCommand("select pidtext,pidtextno from pidno where pidtext = ?", db1)
            cmd.Parameters.AddWithValue("@pidtext", cpuval(tryi))
            dr = cmd.ExecuteReader()

            While dr.Read()

                pidnum = pidnum + dr(1)

            End While
            dr.Close()
            cmd.Dispose()
        Next

    End Sub
    ''' <summary>
    ''' A key has three segments: 8 letters encoding a date, 4 letters encoding a day count, and the
    ''' remainder encoding the machine serial. Each stage clears IsActKeyOk and exits on a mismatch,
    ''' leaving the later globals unchanged.
    ''' </summary>
    Public Sub ActiKeyProcess(ByVal mhcode As String, ByVal ActivaionKey As String)

        Dim actpreNO(), actpreYM() As String
        Dim prekeyYM As String
        Dim prekeyNO As String
        Dim MachinIdNoArray() As Integer
        Dim actpostNO() As String


        IsActKeyOk = False

        Dim lenactkey As Integer
        lenactkey = Len(Trim(ActivaionKey))

        ' At least 13 characters are required, because the machine segment starts at position 13.
        If lenactkey > 12 Then
            IsActKeyOk = True
        Else
            IsActKeyOk = False
            Exit Sub
        End If

        Dim xzzq As String

        xzzq = Mid(ActivaionKey, 13, lenactkey - 12)
        prekeyYM = Mid(ActivaionKey, 1, 8)
        prekeyNO = Mid(ActivaionKey, 9, 4)

        ReDim actpreYM(10)
        ReDim actpreNO(10)
        ReDim actpostNO(10)

        ' Each serial digit selects a two-letter pair by index. For example, serial "12" builds
        ' "SH" + "HV" = "SHHV", and this must equal the key's tail exactly.
        actpreYM(0) = "ES" : actpreYM(1) = "SH" : actpreYM(2) = "HV" : actpreYM(3) = "VA" : actpreYM(4) = "AR" : actpreYM(5) = "DK"
        actpreYM(6) = "NA" : actpreYM(7) = "YL" : actpreYM(8) = "AL" : actpreYM(9) = "NE"
        ReDim MachinIdNoArray(70)
        Dim valexp As String
        Dim valexpno As Integer
        Dim valexpvy As Integer
        valexp = "" : valexpvy = Len(Trim(mhcode))
        For valexpno = 1 To valexpvy
            MachinIdNoArray(valexpno) = Mid(mhcode, valexpno, 1)
            valexp = valexp + actpreYM(Val(MachinIdNoArray(valexpno)))
        Next


        If xzzq = valexp Then
            IsActKeyOk = True
        Else
            IsActKeyOk = False
            Exit Sub
        End If

        '----------------------------------------Pre Activation Key Remove Letters and and Machine INS
        '-------------------------------------------Pre Activation Key Remove Letters and and Machine INS

        actpreNO(0) = "L"
        actpreNO(1) = "I"
        actpreNO(2) = "Y"
        actpreNO(3) = "E"
        actpreNO(4) = "S"
        actpreNO(5) = "R"
        actpreNO(6) = "M"
        actpreNO(7) = "A"
        actpreNO(8) = "V"
        actpreNO(9) = "U"

        Dim Abc() As String
        Dim numberElements As Integer
        Dim dateelements As String
        Dim dateno As String

        ReDim Abc(10)
        dateelements = ""
        dateno = ""
        ' Each of the 8 date letters maps to the digit at its index in actpreNO; for example,
        ' "IRL" gives "150". A letter not in the table adds nothing, so dateno comes out shorter
        ' and the length check below rejects the key.
        For numberElements = 1 To 8

            Abc(numberElements) = Mid(prekeyYM, numberElements, 1)

            Select Case Abc(numberElements)

                Case actpreNO(0)
                    dateelements = dateelements + "0"
                    dateno = dateno + (actpreNO(0))

                Case actpreNO(1)
                    dateelements = dateelements + "1"
                    dateno = dateno + (actpreNO(1))

                Case actpreNO(2)
                    dateelements = dateelements + "2"
                    dateno = dateno + (actpreNO(2))

                Case actpreNO(3)
                    dateelements = dateelements + "3"
                    dateno = dateno + (actpreNO(3))

                Case actpreNO(4)
                    dateelements = dateelements + "4"
                    dateno = dateno + (actpreNO(4))

                Case actpreNO(5)
                    dateelements = dateelements + "5"
                    dateno = dateno + (actpreNO(5))

                Case actpreNO(6)
                    dateelements = dateelements + "6"
                    dateno = dateno + (actpreNO(6))

                Case actpreNO(7)
                    dateelements = dateelements + "7"
                    dateno = dateno + (actpreNO(7))

                Case actpreNO(8)
                    dateelements = dateelements + "8"
                    dateno = dateno + (actpreNO(8))

                Case actpreNO(9)
                    dateelements = dateelements + "9"
                    dateno = dateno + (actpreNO(9))
            End Select
        Next

        If prekeyYM = dateno And Len(dateno) = 8 Then
            IsActKeyOk = True

            ' Digits 1–2 are the day, 3–4 the month and 5–8 the year. They are reassembled as
            ' year/month/day for CDate, which throws if the digits do not form a real date.
            InstallDate = CDate(Mid(dateelements, 5, 4) + "/" + Mid(dateelements, 3, 2) + "/" + Mid(dateelements, 1, 2))

        Else
            IsActKeyOk = False
            Exit Sub
        End If

        actpostNO(0) = "Z"
        actpostNO(1) = "X"
        actpostNO(2) = "T"
        actpostNO(3) = "G"
        actpostNO(4) = "Q"
        actpostNO(5) = "P"
        actpostNO(6) = "W"
        actpostNO(7) = "O"
        actpostNO(8) = "C"
        actpostNO(9) = "F"

        Dim postAbc() As String
        Dim postnumberElements As Integer
        Dim postdateelements As String
        Dim postdateno As String

        ReDim postAbc(10)
        postdateelements = ""
        postdateno = ""

        ' The 4 day-count letters map through actpostNO. For example, "ZTZQ" gives "0204", and Val
        ' turns that into 204 days added to InstallDate.
        For postnumberElements = 1 To 4
            postAbc(postnumberElements) = Mid(prekeyNO, postnumberElements, 1)

            Select Case postAbc(postnumberElements)

                Case actpostNO(0)
                    postdateelements = postdateelements + "0"
                    postdateno = postdateno + (actpostNO(0))

                Case actpostNO(1)
                    postdateelements = postdateelements + "1"
                    postdateno = postdateno + (actpostNO(1))

                Case actpostNO(2)
                    postdateelements = postdateelements + "2"
                    postdateno = postdateno + (actpostNO(2))

                Case actpostNO(3)
                    postdateelements = postdateelements + "3"
                    postdateno = postdateno + (actpostNO(3))

                Case actpostNO(4)
                    postdateelements = postdateelements + "4"
                    postdateno = postdateno + (actpostNO(4))

                Case actpostNO(5)
                    postdateelements = postdateelements + "5"
                    postdateno = postdateno + (actpostNO(5))

                Case actpostNO(6)
                    postdateelements = postdateelements + "6"
                    postdateno = postdateno + (actpostNO(6))

                Case actpostNO(7)
                    postdateelements = postdateelements + "7"
                    postdateno = postdateno + (actpostNO(7))

                Case actpostNO(8)
                    postdateelements = postdateelements + "8"
                    postdateno = postdateno + (actpostNO(8))

                Case actpostNO(9)
                    postdateelements = postdateelements + "9"
                    postdateno = postdateno + (actpostNO(9))
            End Select
        Next

        If prekeyNO = postdateno And Len(postdateno) = 4 Then
            IsActKeyOk = True
            ValidityDate = InstallDate.AddDays(Val(postdateelements))
        Else
            IsActKeyOk = False
            Exit Sub
        End If
        ' This line is reached only when every segment matched, so the rebuilt string equals the
        ' key's first 12 characters plus its machine segment. Main compares it with the stored
        ' code.
        finalregikey = dateno + postdateno + valexp
    End Sub

    ''' <summary>
    ''' Main calls this before fetching the remote time. Every row whose first column is not "Y"
    ''' builds a proxy from the host, port, user and password columns and installs it as
    ''' WebRequest.DefaultWebProxy, so when several rows qualify the last one wins.
    ''' </summary>
    Public Sub ProxySetting()
        Dim pprot As Integer
        cmd = New System.Data.OleDb.OleDbCommand("select * from ProxySetting", db1)
        dr = cmd.ExecuteReader()
        If dr.HasRows = True Then
            While dr.Read()
                If dr(0) <> "Y" Then
                    pprot = Int(dr(2))
                    ' Int drops any fractional part of the stored port value.
                    Dim MyProxy As New WebProxy(Trim(dr(1)), pprot)
                    Dim myCreden As New NetworkCredential(CStr(dr(3)), CStr(dr(4)))
                    WebRequest.DefaultWebProxy = MyProxy
                    ' The credentials are attached after the proxy is installed as the default.
                    ' This still takes effect because the default refers to this same object.
                    MyProxy.Credentials = myCreden
                End If
            End While
        End If
        dr.Close()
        cmd.Dispose()
    End Sub

    ''' <summary>
    ''' Returns True if the requested layout is already active or becomes active after loading, and
    ''' False otherwise. Because of On Error Resume Next, an API error simply leaves the result
    ''' False.
    ''' </summary>
    Public Function SwitchKeyboardLang(ByVal strLangID As String) As Boolean

        'This function switches the the keyboard layout/language used,
        'e.g. from US English to Devanagari.

        On Error Resume Next
        Dim buf As String
        ' Nine characters hold the 8-character layout identifier plus its terminating null, which
        ' is why the comparisons append vbNullChar.
        buf = New String(Chr(0), 9)
        'retrieves the name of the active keyboard layout
        Call GetKeyboardLayoutName(buf)

        If buf = strLangID & vbNullChar Then
            'if the buffer already has the desired language, exit the function
            SwitchKeyboardLang = True
            Exit Function
        Else
            'otherwise, buffer the selected layout
            buf = New String(Chr(0), 9)
            Dim strID As String : strID = strLangID & vbNullChar
            Call LoadKeyboardLayout(strID, KLF_ACTIVATE)

            Call GetKeyboardLayoutName(buf)
            If buf = strLangID & vbNullChar Then
                SwitchKeyboardLang = True
            End If
        End If

    End Function

End Module
End Namespace
