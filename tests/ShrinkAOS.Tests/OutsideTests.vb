''' <summary>
''' Tests the program's steps that reach outside its own folder: fetching a replacement file through
''' an HTTP proxy, starting the App Loader, and handing web pages to an outside opener. Each test
''' opens a fresh main window from OpenMainWindow, works on temporary OS folders from MakeOsFolder,
''' and checks files on disk and the status label. The outside programs are taken from the stubs
''' folder, and because they run in separate processes, their results are polled for in the files
''' they write. The tests change process-wide state (current directory, http_proxy, PATH), which
''' disabling parallel test runs keeps from clashing.
''' </summary>
Public Class OutsideTests

    ''' <summary>
    ''' Climbs five folders up from the test binaries' base directory, so the layout of the build
    ''' output must keep that depth for Stubs to resolve.
    ''' </summary>
    Private Shared ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs"))

    ''' <summary>Lays out the stand-in App Loader and its Vendor.xml in Folder, as the README says.</summary>
    Private Shared Sub LayOutAppLoader(Folder As String)
        ' Both paths are double-quoted so that spaces in temporary paths survive, and a nonzero
        ' exit fails the test before any window opens.
        Using Script As Process = Process.Start("sh", """" & Path.Combine(Stubs, "lay-out-apploader.sh") & """ """ & Folder & """")
            Script.WaitForExit()
            Assert.Equal(0, Script.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub AFixSwapsInTheServedFileAndTheShrinkDisablesTheUpdater()
        ' Each file holds its own relative path, so reading Java/net_rim_bb_mms.cod later tells
        ' the served copy apart from the original.
        Dim Served As String = MakeOsFolder("bb/hybrid/net_rim_bb_mms.cod")
        Dim Port As Integer = FreePort()
        ' A background thread keeps the endless accept loop from holding the test process open.
        Dim Server As New Threading.Thread(Sub() DownloadServer.Main({Served, Port.ToString()})) With {.IsBackground = True}
        Server.Start()
        ' Requests that honour http_proxy go to this server, which maps the URL's path onto Served
        ' whatever host is named.
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & Port)
        Dim Folder As String = MakeOsFolder("Java/net_rim_bb_mms.cod")
        LayOutAppLoader(Folder)
        Dim Main As ShrinkAOS.Form1 = OpenMainWindow()
        UseFolder(Main, Folder, True)
        ' Ticking MMS is expected to open exactly one dialog.
        Assert.Equal(1, Answering(Sub() Main.MMS.Checked = True))

        ShrinkAndWait(Main)

        Assert.Equal("Java/net_rim_bb_mms.cod", File.ReadAllText(Path.Combine(Folder, "Java", "RemovedFiles", "net_rim_bb_mms.cod")))
        Assert.Equal("bb/hybrid/net_rim_bb_mms.cod", File.ReadAllText(Path.Combine(Folder, "Java", "net_rim_bb_mms.cod")))
        ' Where C:/ is not a path root, Path.Combine places this path inside Folder.
        Assert.False(File.Exists(Path.Combine(Folder, "C:/Program Files (x86)/Common Files/Research In Motion/AppLoader/Vendor.xml")))

        ' A second shrink must leave the original in RemovedFiles, not overwrite it with the
        ' served copy now in Java.
        ShrinkAndWait(Main)
        Assert.Equal("Java/net_rim_bb_mms.cod", File.ReadAllText(Path.Combine(Folder, "Java", "RemovedFiles", "net_rim_bb_mms.cod")))
        Main.Close()
    End Sub

    <Fact>
    Public Sub LaunchLoaderStartsTheAppLoaderOnlyWhereThereIsOne()
        Dim Main As ShrinkAOS.Form1 = OpenMainWindow()
        Dim Without As String = MakeOsFolder()
        Environment.CurrentDirectory = Without
        ' With no App Loader laid out here, the click must leave the welcome text unchanged.
        Main.Loader.PerformClick()
        Assert.Equal("Welcome to Shrink-A-OS by teltetro", Main.ToolStripStatusLabel1.Text)

        Dim Folder As String = MakeOsFolder()
        LayOutAppLoader(Folder)
        Environment.CurrentDirectory = Folder
        Main.Loader.PerformClick()
        Dim Log As String = Path.Combine(Folder, "Loader.log")
        Dim Waited As Integer = 0
        ' Polls up to 201 sleeps of 50 ms, about 10 seconds, for the separate process to write its
        ' log.
        Do Until File.Exists(Log) OrElse Waited > 200
            Threading.Thread.Sleep(50)
            Waited += 1
        Loop
        Assert.True(File.Exists(Log))
        ' Proves that the earlier click launched nothing in the folder without the App Loader.
        Assert.False(File.Exists(Path.Combine(Without, "Loader.log")))
        Main.Close()
    End Sub

    <Fact>
    Public Sub HelpSuggestionAndDonateHandTheirPagesToTheOpener()
        ' Putting Stubs first on PATH makes the program find the opener there before any other.
        Environment.SetEnvironmentVariable("PATH", Stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.CurrentDirectory = MakeOsFolder()
        Dim Main As ShrinkAOS.Form1 = OpenMainWindow()

        Main.FAQ.PerformClick()
        Main.Suggestion.PerformClick()
        Main.Donation.PerformClick()

        Dim Waited As Integer = 0
        ' The three hand-offs can finish in any order, so the wait is for three lines and the
        ' comparison sorts them ordinally.
        Do Until (File.Exists("opened.log") AndAlso File.ReadAllLines("opened.log").Length = 3) OrElse Waited > 200
            Threading.Thread.Sleep(50)
            Waited += 1
        Loop
        Assert.Equal({"http://www.sellevik.example/bb/donate.html", "http://www.sellevik.example/bb/shrinkfaq.html", "http://www.sellevik.example/bb/suggestion.html"},
                     File.ReadAllLines("opened.log").OrderBy(Function(Address) Address, StringComparer.Ordinal))
        Assert.Equal("Welcome to Shrink-A-OS by teltetro", Main.ToolStripStatusLabel1.Text)
        Main.Close()
    End Sub

    ''' <summary>
    ''' Binding port 0 lets the system pick an unused port, which is read back and released for the
    ''' server to bind.
    ''' </summary>
    Private Shared Function FreePort() As Integer
        Dim Probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Probe.Start()
        FreePort = CType(Probe.LocalEndpoint, Net.IPEndPoint).Port
        Probe.Stop()
    End Function

End Class
