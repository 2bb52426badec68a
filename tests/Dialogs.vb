Imports System.Reflection

''' <summary>
''' Shared by the test projects: a message pump that answers the program's message boxes
''' (recording their text), steps run on the program's dialogs, and clicks that wait for input.
''' </summary>
Public Module Dialogs
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answer given to a box with more than an OK button.</summary>
    Public Answer As DialogResult = DialogResult.No
    Private answering As Windows.Forms.Timer
    Private taken As Integer
    Private ReadOnly pending As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private ReadOnly failures As New List(Of Exception)
    Private ReadOnly progressSeen As New Dictionary(Of Form, Date)

    Public Sub Reset()
        pending.Clear()
        failures.Clear()
        Answer = DialogResult.No
        ' Answers boxes also while the test thread itself waits in one (a box from a click).
        If answering IsNot Nothing Then answering.Dispose()
        answering = New Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
        AddHandler answering.Tick, Sub() AnswerMessageBoxes()
        SyncLock Messages
            Messages.Clear()
            taken = 0
        End SyncLock
    End Sub

    Public Sub Pump(ByVal until As Func(Of Boolean), Optional ByVal seconds As Integer = 60)
        Dim limit = Now.AddSeconds(seconds)
        Do Until until()
            If failures.Count > 0 Then Throw New Exception("a step on a dialog failed", failures(0))
            If Now > limit Then Throw New TimeoutException("waited " & seconds & " s; messages: " & String.Join(" | ", Messages) &
                "; windows: " & String.Join(" | ", OpenForms().Select(Function(f) f.GetType().Name & If(f.Visible, "", " (hidden)"))))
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
    ''' Clicks once the window takes input: Mono disables every window while a dialog shown with
    ''' ShowDialog is open, and a disabled item ignores the click.
    ''' </summary>
    Public Sub Click(ByVal item As ToolStripItem)
        Pump(Function() item.Enabled)
        item.PerformClick()
        Quiet()
    End Sub

    ''' <summary>
    ''' Clicks and gives the message box that follows. Under Mono a box shown right after another
    ''' one now and then closes unseen; the click is then made again, up to three times.
    ''' </summary>
    Public Function ClickForMessage(ByVal item As ToolStripItem) As String
        For attempt = 1 To 3
            Click(item)
            Try
                Return NextMessage(5)
            Catch ex As TimeoutException When attempt < 3
            End Try
        Next
        Return Nothing
    End Function

    Public Sub Click(ByVal button As ButtonBase)
        Pump(Function() button.CanSelect)
        CType(button, IButtonControl).PerformClick()
        Quiet()
    End Sub

    ''' <summary>
    ''' Pumps until no progress dialog of the program has been open for a while: Mono's Windows
    ''' Forms (its X11 driver and libgdiplus) can deadlock or crash when another thread makes or
    ''' draws windows at the same time.
    ''' </summary>
    Public Sub Quiet(Optional ByVal milliseconds As Integer = 300)
        Dim since = Now
        Pump(Function()
                 If ProgressOpen() Then since = Now
                 Return Now > since.AddMilliseconds(milliseconds)
             End Function)
    End Sub

    ''' <summary>
    ''' Runs a step on the next form of type T that is shown, also while the test waits in a dialog
    ''' it opened (ShowDialog), and closes the form after it; steps run in the order given.
    ''' </summary>
    Public Sub OnShown(Of T As Form)(ByVal action As Action(Of T))
        OnShownWhere(Function(f) TypeOf f Is T, Sub(f) action(CType(f, T)))
    End Sub

    ''' <summary>The same for the next shown form that fits a test, such as a file dialog's window.</summary>
    Public Sub OnShownWhere(ByVal fits As Func(Of Form, Boolean), ByVal action As Action(Of Form))
        pending.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(fits, action))
    End Sub

    ''' <summary>
    ''' Answers the next file dialog that shows (Mono's CommonDialog window) with a file name, as
    ''' typed into its name box and confirmed with its Open or Save button.
    ''' </summary>
    Public Sub ChooseFile(ByVal file As String)
        Dim fields = BindingFlags.NonPublic Or BindingFlags.Instance
        OnShownWhere(Function(f) f.GetType().Name = "DialogForm",
                     Sub(f)
                         Dim dialog = f.GetType().GetField("owner", fields).GetValue(f)
                         CType(GetType(FileDialog).GetField("fileNameComboBox", fields).GetValue(dialog), ComboBox).Text = file
                         CType(GetType(FileDialog).GetField("openSaveButton", fields).GetValue(dialog), Button).PerformClick()
                     End Sub)
    End Sub

    ''' <summary>A copy of the open forms; the program's threads add and remove theirs meanwhile.</summary>
    Public Function OpenForms() As List(Of Form)
        Do
            Try
                Return Application.OpenForms.Cast(Of Form)().ToList()
            Catch ex As InvalidOperationException
            End Try
        Loop
    End Function

    ''' <summary>Waits for a visible form of type T, such as one a click shows modeless, and gives it.</summary>
    Public Function Showing(Of T As Form)() As T
        Pump(Function() OpenForms().OfType(Of T)().Any(Function(f) f.Visible))
        Return OpenForms().OfType(Of T)().First(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' Whether a progress dialog of the program (Form6) is open. Under Mono one now and then stays
    ''' in the open forms after its thread has ended; one seen for more than 3 s counts as closed.
    ''' </summary>
    Public Function ProgressOpen() As Boolean
        Dim open = False
        For Each f In OpenForms().Where(Function(x) x.GetType().Name = "Form6" AndAlso x.Visible).ToList()
            If Not progressSeen.ContainsKey(f) Then progressSeen(f) = Now
            If Now < progressSeen(f).AddSeconds(3) Then open = True
        Next
        Return open
    End Function

    Private Sub AnswerMessageBoxes()
        ' A step waits while a message box is open (a box shown from Load would let it run before
        ' the form's own dialog loop has started) and while a progress dialog is open (Mono's
        ' drawing libraries can crash when its thread and this one draw at once).
        If pending.Count > 0 AndAlso Not ProgressOpen() AndAlso
                Not OpenForms().Any(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm") Then
            Dim [step] = pending(0)
            Dim shown = OpenForms().FirstOrDefault(Function(f) f.Visible AndAlso [step].Key(f))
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
        For Each f As Form In OpenForms()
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

End Module
