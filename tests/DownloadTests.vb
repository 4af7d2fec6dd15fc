Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class DownloadTests
    ''' <summary>
    ''' Binding port 0 lets the system pick a free loopback port, which is read back and released
    ''' for the test to use.
    ''' </summary>
    Private Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' Stop 4 gives -Xmx2560M, with half of it, 1280M, as -Xms. A typed 1025 gives -Xmx1025M and
    ''' -Xms512M. An empty typed value leaves stop 4 in force.
    ''' </summary>
    <Theory>
    <InlineData(False, "", 4, "java -Xmx2560M -Xms1280M -jar craftbukkit.jar")>
    <InlineData(True, "1025", 1, "java -Xmx1025M -Xms512M -jar craftbukkit.jar")>
    <InlineData(True, "", 4, "java -Xmx2560M -Xms1280M -jar craftbukkit.jar")>
    Public Sub DownloadSavesTheFileBesideTheExeAndWritesTheStartLine(ByVal manual As Boolean, ByVal typed As String, ByVal stopValue As Integer, ByVal javaLine As String)
        ' Bound 50000 makes 50,001 bytes, more than one 8192-byte read block, so progress is
        ' reported more than once. Seed 1 makes the bytes the same on every run.
        Dim content(50000) As Byte
        Call New Random(1).NextBytes(content)
        Dim url As String = "http://127.0.0.1:" & FreePort() & "/server.jar"
        Using server As New HttpListener
            ' Dropping the file name leaves the prefix ending in a slash, as HttpListener needs.
            server.Prefixes.Add(url.Replace("server.jar", ""))
            server.Start()
            Dim serving As New Thread(
                Sub()
                    Dim context As HttpListenerContext = server.GetContext()
                    context.Response.ContentLength64 = content.Length
                    context.Response.OutputStream.Write(content, 0, content.Length)
                    context.Response.Close()
                End Sub)
            serving.Start()
            ' The jar is saved beside the executable rather than in the per-test folder, so it is
            ' deleted after the body.
            Dim saved As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "server.jar")
            Ui.Run(
                Sub(ui)
                    Dim main As frmMain = ui.Start()
                    ui.Options.MemTrackBar.Value = stopValue
                    ui.Options.ManualMemCheckBox.Checked = manual
                    ui.Options.ManualMemTextBox.Text = typed
                    main.txtURL.Text = url
                    ' The download runs on the calling thread and Ui's timer dismisses the success
                    ' message, so the click returns with everything done.
                    main.cmdDownload.PerformClick()
                    Assert.Equal(content, File.ReadAllBytes(saved))
                    Assert.Equal(content.Length, main.ProgBar.Maximum)
                    Assert.Equal(main.ProgBar.Maximum, main.ProgBar.Value)
                    Assert.Equal({"Downloaded Succesfuly! Setting up now..."}, ui.Messages)
                    Assert.Equal({javaLine}, File.ReadAllLines("batst.bat"))
                End Sub)
            File.Delete(saved)
            serving.Join()
        End Using
    End Sub

    <Fact>
    Public Sub UnansweredUrlShowsTheErrorAndWritesNoStartFile()
        Ui.Run(
            Sub(ui)
                Dim main As frmMain = ui.Start()
                ' Nothing listens on a freshly freed port, so the request fails.
                main.txtURL.Text = "http://127.0.0.1:" & FreePort() & "/none.jar"
                main.cmdDownload.PerformClick()
                Assert.StartsWith("Error = ", Assert.Single(ui.Messages))
                Assert.False(File.Exists("batst.bat"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddSuffixPicksTheUnitThatFits()
        ' 1023 stays in bytes. 1536/1024 gives 1.5K and 3145728/1024² gives 3M. 2469606195/1024³
        ' is just under 2.3, which the one-decimal format rounds to 2.3G.
        Assert.Equal({"0B", "1023B", "1.5K", "3M", "2.3G"},
                     {0L, 1023L, 1536L, 3145728L, 2469606195L}.Select(AddressOf Downloader.AddSuffix))
    End Sub

    <Fact>
    Public Sub UrlBoxShowsItsHintWhenLeftEmptyAndClearsItWhenEntered()
        Ui.Run(
            Sub(ui)
                Dim main As frmMain = ui.Start()
                main.txtURL.Text = ""
                main.txtURL.Focus()
                ' Moving focus off the empty box puts the hint in, and focusing it again clears
                ' it.
                main.cmdClose.Focus()
                Assert.Equal("Enter URL or email address here", main.txtURL.Text)
                main.txtURL.Focus()
                Assert.Equal("", main.txtURL.Text)
            End Sub)
    End Sub
End Class
