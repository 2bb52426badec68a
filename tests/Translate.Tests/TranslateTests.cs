/*
 * Exercises a caption translation tool end to end by running its executable under mono in a fresh
 * temporary directory and checking the files it writes. It also calls its item parser, width
 * converters and the translation call directly. The service test starts a stub server on a free
 * local port, points the static service URL at it, then points the URL where no stub listens.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Threading;
using Xunit;

public class TranslateTests
{
    static readonly string Bin = AppDomain.CurrentDomain.BaseDirectory;

    static string Run(string dir, params string[] args)
    {
        // Arguments are joined with spaces and not quoted, so none may contain a space.
        var info = new ProcessStartInfo("mono", "\"" + Path.Combine(Bin, "translate.exe") + "\" " + string.Join(" ", args))
        { UseShellExecute = false, RedirectStandardOutput = true, WorkingDirectory = dir };
        using (var p = Process.Start(info))
        {
            // Reading all output before waiting avoids a hang if the child fills the redirected
            // pipe.
            var output = p.StandardOutput.ReadToEnd();
            p.WaitForExit();
            return output;
        }
    }

    static string CaptionFile()
    {
        // A unique directory per call keeps tests from seeing each other's output files.
        var dir = Path.Combine(Path.GetTempPath(), "tr-" + Guid.NewGuid().ToString("N"));
        Directory.CreateDirectory(dir);
        File.WriteAllLines(Path.Combine(dir, "in.txt"), new[] {
            "T18-P8629-A1-L999:Customer",
            "T18-P8629-A1-L999:Customer again",
            "T18-F5-P8629-A1-L999:Name",
            "F21-P8629-A1-L999:Customer Card",
            "F21-C3-P8629-A1-L999:&General",
            "N21-P8629-A1-L999:Customer Page",
            "R111-P8631-A1-L999:Statement",
            "R111-F2-C3-P8631-A1-L999:Start Date",
            "D5-P8629-A1-L999:Import",
            "T18-P8629-A1-L1031:Debitor",
            "T19-P1234-A1-L999:Other patch",
        });
        return dir;
    }

    [Fact]
    public void CaptionCommandWritesTheSectionsAndTheDuplicateKeys()
    {
        var dir = CaptionFile();
        Run(dir, "in.txt", "out.txt");
        // Section keys come first, then field and control keys. "&General" loses its ampersand,
        // and the R line keeps its F in the key.
        Assert.Equal(new[] {
            "T_18: \"Customer\"", "F_21: \"Customer Card\"", "R_111: \"Statement\"", "D_5: \"Import\"",
            "T_18_5: \"Name\"", "F_21_3: \"General\"", "R_111_F_2_3: \"Start Date\"" },
            File.ReadAllLines(Path.Combine(dir, "out.txt")));
        // The second T18 caption has a duplicate key, so it is reported here instead of written to
        // the output.
        Assert.Equal(new[] { "Failed to insert T_18 : Customer again" }, File.ReadAllLines(Path.Combine(dir, "AddErrors.txt")));
        Assert.False(File.Exists(Path.Combine(dir, "CapReplacements.txt")));
    }

    [Fact]
    public void RbcReplacesFormCaptionsByPageCaptions()
    {
        var dir = CaptionFile();
        Run(dir, "in.txt", "out.txt", "rbc");
        Assert.Contains("F_21: \"Customer Page\"", File.ReadAllLines(Path.Combine(dir, "out.txt")));
        Assert.Equal(new[] { "Object P_21: Form caption is \"Customer Card\" and Page caption is \"Customer Page\"" },
            File.ReadAllLines(Path.Combine(dir, "CapReplacements.txt")));
    }

    [Fact]
    public void WrongNumberOfArgumentsPrintsTheSyntax()
    {
        // A single argument is the wrong count, so only the usage line is printed on standard
        // output.
        Assert.Equal("syntax: translate infile outfile <rbc>", Run(Path.GetTempPath(), "only-one").Trim());
    }

    [Fact]
    public void ItemSplitsKeyAndTextAtTheFirstEqualSign()
    {
        var item = new Translate.Item(" a = b=c ", "form");
        Assert.Equal("a", item.Id);
        Assert.Equal("b=c", item.Translate);
        Assert.Equal("form", item.Type);
        // With no equal sign, the whole string becomes the Id.
        Assert.Equal("abc", new Translate.Item("abc", "x").Id);
    }

    [Fact]
    public void WideAndNarrowConvertUnderMono()
    {
        // Full-width letters and digits map to their ASCII forms and back.
        Assert.Equal("ABC123", Translator.Translate.Wide2Narrow("ＡＢＣ１２３"));
        Assert.Equal("ＡＢＣ１２３", Translator.Translate.Narrow2Wide("ABC123"));
    }

    [Fact]
    public void TranslaterGetsATranslationFromTheServiceAndItsInputWithoutOne()
    {
        // Binding port 0 lets the system pick a free port, which is released for the stub to take.
        var probe = new TcpListener(IPAddress.Loopback, 0);
        probe.Start();
        var port = ((IPEndPoint)probe.LocalEndpoint).Port;
        probe.Stop();
        var exe = Path.GetFullPath(Path.Combine(Bin, "../../../../../stubs/DeepLServer/bin/Debug/net48/DeepLServer.exe"));
        using (var server = Process.Start(new ProcessStartInfo("mono", "\"" + exe + "\" " + port) { UseShellExecute = false }))
        {
            // The finally block kills the stub even when the assertion fails.
            try
            {
                // Polls up to 300 times, 100 ms apart, until the stub accepts connections.
                for (var i = 0; i < 300; i++)
                {
                    try { new TcpClient("127.0.0.1", port).Close(); break; }
                    catch (SocketException) { Thread.Sleep(100); }
                }
                Translate.Translater.ServiceUrl = "http://127.0.0.1:" + port;
                Assert.Equal("[RU] hello world", Translate.Translater.запросить_перевод("hello world"));
            }
            finally { server.Kill(); }
        }
        // ServiceUrl is static, so this assignment persists for later callers. With no stub
        // listening, the call is expected to return its input unchanged.
        Translate.Translater.ServiceUrl = "http://127.0.0.1:9";
        Assert.Equal("hello", Translate.Translater.запросить_перевод("hello"));
    }
}
