Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a fresh settings folder and program state for each test, a message pump that
''' answers the program's message boxes (recording their text), and the DeepL stand-in server.
''' </summary>
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answer given to a box with more than an OK button.</summary>
    Public Answer As DialogResult = DialogResult.No
    Private server As Process
    Private serverUrl As String
    Private answering As Windows.Forms.Timer
    Private taken As Integer
    Private ReadOnly pending As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly failures As New List(Of Exception)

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
                Dim boxes = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                For Each box In boxes
                    box.BeginInvoke(New MethodInvoker(Sub() box.DialogResult = DialogResult.OK))
                Next
                If boxes.Count = 0 AndAlso Not Application.OpenForms.OfType(Of Form6)().Any() Then Exit For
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
        pending.Clear()
        failures.Clear()
        My.MySettings.Default.DeepLServerUrl = ""
        Answer = DialogResult.No
        ' Progress dialogs of the last test close first: Mono's X11 driver can deadlock when one
        ' thread creates a window while another maps or unmaps one.
        ProgressStop = False
        Dim quiet = Now
        Pump(Function()
                 If Application.OpenForms.OfType(Of Form6)().Any() Then quiet = Now
                 Return Now > quiet.AddMilliseconds(600)
             End Function)
        ' Answers boxes also while the test thread itself waits in one (a box from a click).
        If answering IsNot Nothing Then answering.Dispose()
        answering = New Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
        AddHandler answering.Tick, Sub() AnswerMessageBoxes()
        SyncLock Messages
            Messages.Clear()
            taken = 0
        End SyncLock
    End Sub

    ''' <summary>Path of the settings file the program writes.</summary>
    Public Function SettingsFile() As String
        Return Path.Combine(Environment.GetEnvironmentVariable("XDG_CONFIG_HOME"), "LittleTranslate", "LittleTranslate.config")
    End Function

    Public Sub Pump(ByVal until As Func(Of Boolean), Optional ByVal seconds As Integer = 60)
        Dim limit = Now.AddSeconds(seconds)
        Do Until until()
            If failures.Count > 0 Then Throw New Exception("a step on a dialog failed", failures(0))
            If Now > limit Then Throw New TimeoutException("waited " & seconds & " s; messages: " & String.Join(" | ", Messages) &
                "; windows: " & String.Join(" | ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType().Name & If(f.Visible, "", " (hidden)"))))
            Application.DoEvents()
            AnswerMessageBoxes()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Pumps until the program has shown a message box more, and gives its text.</summary>
    Public Function NextMessage(Optional ByVal seconds As Integer = 60) As String
        Pump(Function() Messages.Count > taken, seconds)
        taken += 1
        Return Messages(taken - 1)
    End Function

    ''' <summary>
    ''' Clicks once the window takes input: Mono disables every window while a dialog is open (the
    ''' program's progress dialogs too), and a disabled item ignores the click.
    ''' </summary>
    Public Sub Click(ByVal item As ToolStripItem)
        Pump(Function() item.Enabled)
        item.PerformClick()
    End Sub

    Public Sub Click(ByVal button As ButtonBase)
        Pump(Function() button.CanSelect)
        CType(button, IButtonControl).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs a step on the next form of type T that is shown, also while the test waits in a dialog
    ''' it opened (ShowDialog), and closes the form after it; steps run in the order given.
    ''' </summary>
    Public Sub OnShown(Of T As Form)(ByVal action As Action(Of T))
        pending.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) action(CType(f, T))))
    End Sub

    Private Sub AnswerMessageBoxes()
        ' A step waits while a message box is open (a box shown from Load would let it run before
        ' the form's own dialog loop has started) and while a progress dialog is open (closed
        ' after the step's form, it would leave the windows under that form disabled).
        If pending.Count > 0 AndAlso Not Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = "MessageBoxForm" OrElse TypeOf f Is Form6) Then
            Dim [step] = pending(0)
            Dim shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType() Is [step].Key AndAlso f.Visible)
            If shown IsNot Nothing Then
                pending.RemoveAt(0)
                ' Run from the form's queue, not inside this tick, so that its own dialogs are answered.
                shown.BeginInvoke(New MethodInvoker(
                    Sub()
                        Try
                            [step].Value.Invoke(shown)
                        Catch ex As Exception
                            failures.Add(ex)
                        End Try
                        ' A dialog that a step leaves open would hold the test for good.
                        If shown.Visible Then shown.Close()
                    End Sub))
            End If
        End If
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name <> "MessageBoxForm" OrElse f.Tag IsNot Nothing Then Continue For
            Dim fields = BindingFlags.NonPublic Or BindingFlags.Instance
            Dim text = CStr(f.GetType().GetField("msgbox_text", fields).GetValue(f))
            Dim buttons = CType(f.GetType().GetField("msgbox_buttons", fields).GetValue(f), MessageBoxButtons)
            f.Tag = "answered"
            SyncLock Messages
                Messages.Add(text)
            End SyncLock
            Dim result = If(buttons = MessageBoxButtons.OK, DialogResult.OK, Answer)
            f.BeginInvoke(New MethodInvoker(Sub() f.DialogResult = result))
        Next
    End Sub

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
        My.MySettings.Default.DeepLServerUrl = serverUrl
    End Sub

    ''' <summary>Opens a context menu on a control, as a right click does.</summary>
    Public Sub OpenContextMenu(ByVal menu As ContextMenuStrip, ByVal control As Control)
        menu.GetType().GetMethod("SetSourceControl", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(menu, {control})
        menu.Show(control, 0, 0)
    End Sub

    ''' <summary>Shows Form8 as the program's start does, and waits until it has loaded.</summary>
    Public Function ShowForm8() As Form8
        Dim form = New Form8()
        form.Show()
        Pump(Function() Form8.Form8Instance Is form)
        Return form
    End Function
End Module
