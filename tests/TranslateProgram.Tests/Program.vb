Imports System.Data.OleDb
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Fresh state of the program for each test: a copy of the shipped data.pcs as db1, evaluation
''' mode, India time (the program compares its local date with the server time plus 5 h 30 min),
''' the daytime stand-in of tests/servers.sh, and new default form instances.
''' </summary>
Public Module Program
    Public DataFile As String

    Public Sub Reset()
        Dialogs.Reset()
        Environment.SetEnvironmentVariable("TZ", "Asia/Kolkata")
        TimeZoneInfo.ClearCachedData()
        Daytime.Server = "127.0.0.1:10013"
        For Each name In {"Form2", "Form3", "Form4", "Form5", "Form8", "FrmDevnagType"}
            Forms.GetType().GetProperty(name).SetValue(Forms, Nothing)
        Next
        DataFile = Path.Combine(Path.GetTempPath(), "data-" & Guid.NewGuid().ToString("N") & ".pcs")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.pcs"), DataFile)
        db1 = New OleDbConnection("Data Source=" & DataFile)
        db1.Open()
        isitevaluation = True
        dtfromremote = False
        IsActKeyOk = False
        InstallDate = Nothing
        ValidityDate = Nothing
        RemoCurDt = Daytime.GetTime()
        RegRemoCurDt = RemoCurDt.AddHours(5).AddMinutes(30)
    End Sub

    ''' <summary>My.Forms of the program.</summary>
    Private ReadOnly Property Forms As Object
        Get
            Return GetType(Form2).Assembly.GetType("My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        End Get
    End Property

    ''' <summary>The program's default instance of a form (what its code names as Form2 and so on).</summary>
    Public Function DefaultForm(Of T As Form)() As T
        Return CType(Forms.GetType().GetProperty(GetType(T).Name).GetValue(Forms), T)
    End Function

    Public Function Shown(Of T As Form)() As T
        Dim form = DefaultForm(Of T)()
        form.Show()
        Dialogs.Pump(Function() form.Visible)
        Return form
    End Function

    ''' <summary>The rows of ProxySetting in the test's data.pcs, fields joined by "|".</summary>
    Public Function ProxyRows() As List(Of String)
        Dim result As New List(Of String)
        Dim command As New OleDbCommand("select * from ProxySetting", db1)
        Dim reader = command.ExecuteReader()
        While reader.Read()
            result.Add(String.Join("|", Enumerable.Range(0, 5).Select(Function(i) CStr(reader(i)))))
        End While
        reader.Close()
        command.Dispose()
        Return result
    End Function
End Module
