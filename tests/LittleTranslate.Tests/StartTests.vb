Imports System.Diagnostics

<Collection("UI")>
Public Class StartTests
    Public Sub New()
        Ui.Reset()
    End Sub

    <Fact>
    Public Sub ProgramStartShowsForm8AndRecordsTheTrialStart()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LittleTranslate.exe")
        ' Runs the built program as a separate Mono process, passing the fresh settings folder
        ' from Ui.Reset so it writes its settings there.
        Dim info As New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False}
        info.EnvironmentVariables("XDG_CONFIG_HOME") = Environment.GetEnvironmentVariable("XDG_CONFIG_HOME")
        Using p = Process.Start(info)
            Try
                ' Waits until the process exits or its settings file records 移行完了. The process
                ' must still be running, so startup did not end the program.
                Dialogs.Pump(Function() p.HasExited OrElse (File.Exists(SettingsFile()) AndAlso File.ReadAllText(SettingsFile()).Contains("移行完了")))
                Assert.False(p.HasExited)
            Finally
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
        Dim text = File.ReadAllText(SettingsFile())
        ' The trial start is recorded as today's date in yyyyMMdd form.
        Assert.Contains("<td>" & Now.ToString("yyyyMMdd") & "</td>", text)
        Assert.Contains("<ver>1_21</ver>", text)
    End Sub
End Class
