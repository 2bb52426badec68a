Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a fresh settings folder and program state for each test (message boxes and
''' dialogs are met by Dialogs), and the DeepL stand-in server.
''' </summary>
Public Module Ui
    Private server As Process
    Private serverUrl As String

    ''' <summary>
    ''' Stops the DeepL stand-in at the end of the run, and lets the program's own threads end
    ''' (progress dialogs, message boxes of workers), which would keep the test host alive.
    ''' </summary>
    Public Class ServerFixture
        Implements IDisposable
        Public Sub Dispose() Implements IDisposable.Dispose
            If server IsNot Nothing Then server.Kill()
            server = Nothing
            ProgressStop = False
            For i = 1 To 50
                Dim boxes = Dialogs.OpenForms().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                For Each box In boxes
                    box.BeginInvoke(New MethodInvoker(Sub() box.DialogResult = DialogResult.OK))
                Next
                If boxes.Count = 0 AndAlso Not Dialogs.OpenForms().OfType(Of Form6)().Any() Then Exit For
                Thread.Sleep(100)
            Next
        End Sub
    End Class

    <CollectionDefinition("UI")>
    Public Class UiCollection
        Implements ICollectionFixture(Of ServerFixture)
    End Class

    Public Sub Reset()
        Dim folder = Path.Combine(Path.GetTempPath(), "lt-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", folder)
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", "true")
        Module1.FirstStart = Nothing
        Module1.trialOver = False
        Module1.breakLoop = False
        Module1.ハッシュテーブル要素削除()
        Settings.Instance = New Settings
        Form1.Form1Instance = Nothing
        Module1.SendedMailsTemp = Nothing
        Module1.ReceivedMailsTemp = Nothing
        Module1.popSaved = Nothing
        My.MySettings.Default("DeepLServerUrl") = ""
        Dialogs.Reset()
        ' Progress dialogs of the last test close first.
        ProgressStop = False
        Dialogs.Quiet(600)
    End Sub

    ''' <summary>Path of the settings file the program writes.</summary>
    Public Function SettingsFile() As String
        Return Path.Combine(Environment.GetEnvironmentVariable("XDG_CONFIG_HOME"), "LittleTranslate", "LittleTranslate.config")
    End Function

    ''' <summary>Starts the DeepL stand-in once and points My.Settings at it.</summary>
    Public Sub UseDeepLServer()
        If server Is Nothing Then
            Dim probe As New TcpListener(IPAddress.Loopback, 0)
            probe.Start()
            Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
            probe.Stop()
            Dim exe = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory,
                "../../../../../stubs/DeepLServer/bin/Debug/net48/DeepLServer.exe"))
            server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & port) With {.UseShellExecute = False})
            serverUrl = "http://127.0.0.1:" & port
            Dim limit = Now.AddSeconds(30)
            Do
                Try
                    Using c As New TcpClient("127.0.0.1", port)
                    End Using
                    Exit Do
                Catch ex As SocketException
                    If Now > limit Then Throw
                    Thread.Sleep(100)
                End Try
            Loop
        End If
        My.MySettings.Default("DeepLServerUrl") = serverUrl
    End Sub

    ''' <summary>
    ''' Opens a control's context menu as a right click does under Mono: WM_CONTEXTMENU (0x7B) to
    ''' the control's window procedure, at a point inside it.
    ''' </summary>
    Public Sub OpenContextMenu(ByVal control As Control)
        Dim at = control.PointToScreen(New Drawing.Point(2, 2))
        Dim m = Message.Create(control.Handle, &H7B, control.Handle, New IntPtr(at.Y << 16 Or at.X))
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {m})
    End Sub

    ''' <summary>
    ''' Turns the mouse wheel over a control with Ctrl held: Ctrl is marked down in the key table of
    ''' Mono's X11 driver, and WM_MOUSEWHEEL (0x20A) goes to the control's window procedure.
    ''' </summary>
    Public Sub CtrlWheel(ByVal control As Control, ByVal delta As Integer)
        Dim keyboard = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("Keyboard", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim keys = CType(keyboard.GetType().GetField("key_state_table", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(keyboard), Byte())
        keys(&H11) = &H80
        Try
            Dim m = Message.Create(control.Handle, &H20A, New IntPtr(delta << 16), IntPtr.Zero)
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {m})
        Finally
            keys(&H11) = 0
        End Try
    End Sub

    ''' <summary>Shows Form8 as the program's start does, and waits until it has loaded.</summary>
    Public Function ShowForm8() As Form8
        Dim form = New Form8()
        form.Show()
        Dialogs.Pump(Function() Form8.Form8Instance Is form)
        Return form
    End Function
End Module
