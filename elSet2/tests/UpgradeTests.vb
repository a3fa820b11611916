' Runs the upgrade download code against a local HTTP site and checks where the files land.
' UpgradeSite picks a free loopback port, starts Python's http.server on the stubs/UpgradeSite
' folder, and waits until the port accepts connections. Through IClassFixture, xUnit builds one
' UpgradeSite for all UpgradeTests and disposes it, killing the server, after they finish. Each
' test points MyOptions.UpgradeURL at that site, at its own listener or at an unused port. It then
' compares downloaded files with the site's copies, pumping messages so the status window can
' finish.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports elSet2

''' <summary>
''' Serves the stand-in upgrade site (stubs/UpgradeSite) on this machine for the upgrade tests.
''' </summary>
Public Class UpgradeSite
    Implements IDisposable
    ''' <summary>
    ''' Five levels up from the base directory, then stubs\UpgradeSite; the same folder is both
    ''' served and read back as the expected content.
    ''' </summary>
    Public ReadOnly Folder As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "UpgradeSite"))
    Public ReadOnly Url As String
    Private Server As Process

    Public Sub New()
        Dim Port As Integer = FreePort()
        Url = "http://127.0.0.1:" & Port & "/"
        Server = Process.Start(New ProcessStartInfo("python3", "-m http.server --bind 127.0.0.1 " & Port & " --directory " & Folder) With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
        ' Polls up to 100 times, 100 ms apart (about 10 seconds), until a TCP connection to the
        ' port succeeds; a refused connection raises SocketException, and the loop waits and
        ' retries.
        For i As Integer = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", Port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Public Shared Function FreePort() As Integer
        ' Binding to port 0 lets the operating system choose a free port; the listener is stopped
        ' so that port can be handed to another server.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Ends the python3 process started in the constructor.
        Server.Kill()
    End Sub
End Class

Public Class UpgradeTests
    Implements IClassFixture(Of UpgradeSite)
    Private Site As UpgradeSite
    Private Upgrades As String = Path.Combine(Application.StartupPath, "Upgrades")

    ''' <summary>
    ''' xUnit builds a new instance per test, so the URL set here undoes any redirection an earlier
    ''' test made.
    ''' </summary>
    Public Sub New(ByVal MySite As UpgradeSite)
        Site = MySite
        StartProgram()
        MyOptions.UpgradeURL = Site.Url
    End Sub

    ''' <summary>Lets the download's events run until the status window has closed.</summary>
    Private Sub WaitForDownload(ByVal FileName As String)
        ' Up to 200 rounds of 50 ms, about 10 seconds; DoEvents lets the download's events and the
        ' status window run on this thread, and the loop ends as soon as no frmStatusDownloadWeb
        ' is open.
        For i As Integer = 1 To 200
            Application.DoEvents()
            If Not Application.OpenForms.Cast(Of Form).Any(Function(f) TypeOf f Is frmStatusDownloadWeb) Then Exit For
            Threading.Thread.Sleep(50)
        Next
    End Sub

    <Fact>
    Public Sub TheUpgradeInfoAndHistoryFilesLandWhereTheCodePutsThem()
        Dim Web As New objWebDownload
        Web.DownloadUgiFile(3000)
        Assert.Equal(File.ReadAllText(Path.Combine(Site.Folder, "elSet2.ugi")), File.ReadAllText(Path.Combine(Application.StartupPath, MyApp.UgiFileName)))
        Web.DownloadHistoryFile("elSet2_2.1.0.txt")
        ' The history file is expected in Upgrades\Temp, not beside the program like the ugi file.
        Assert.Equal(File.ReadAllText(Path.Combine(Site.Folder, "elSet2_2.1.0.txt")), File.ReadAllText(Path.Combine(Upgrades, "Temp", "elSet2_2.1.0.txt")))
    End Sub

    <Fact>
    Public Sub AnUpgradeDownloadsIntoUpgradesAndACancelledOneLeavesNoFile()
        ' Removed first so that a file left by an earlier run cannot satisfy the check.
        DeleteFile(Path.Combine(Upgrades, "elSet2_2.2.0.upg"))
        Dim Web As New objWebDownload
        Web.DownloadUpgrade("elSet2_2.2.0.upg")
        WaitForDownload("elSet2_2.2.0.upg")
        Assert.Equal(File.ReadAllText(Path.Combine(Site.Folder, "elSet2_2.2.0.upg")), File.ReadAllText(Path.Combine(Upgrades, "elSet2_2.2.0.upg")))

        Dim Cancelled As New objWebDownload
        Cancelled.DownloadUpgrade("elSet2_2.1.0.upg")
        ' Cancelled straight after starting, so no file may be left in Upgrades.
        Cancelled.CancelDownload()
        WaitForDownload("elSet2_2.1.0.upg")
        Assert.False(File.Exists(Path.Combine(Upgrades, "elSet2_2.1.0.upg")))
    End Sub

    <Fact>
    Public Sub AnUpgradeFromASiteThatSendsNoLengthShowsNoNegativeProgress()
        DeleteFile(Path.Combine(Upgrades, "elSet2_2.2.0.upg"))
        Dim Body As Byte() = File.ReadAllBytes(Path.Combine(Site.Folder, "elSet2_2.2.0.upg"))
        Dim SendRest As New Threading.ManualResetEventSlim
        Using Chunked As New HttpListener
            MyOptions.UpgradeURL = "http://127.0.0.1:" & UpgradeSite.FreePort() & "/"
            Chunked.Prefixes.Add(MyOptions.UpgradeURL)
            Chunked.Start()
            Chunked.BeginGetContext(Sub(Request)
                                        Dim Answer As HttpListenerResponse = Chunked.EndGetContext(Request).Response
                                        ' Chunked sending puts no Content-Length on the response,
                                        ' so the client cannot know the total size.
                                        Answer.SendChunked = True
                                        ' Only the first 10 bytes go out and are flushed; the rest
                                        ' waits for SendRest, for at most 5 seconds.
                                        Answer.OutputStream.Write(Body, 0, 10)
                                        Answer.OutputStream.Flush()
                                        SendRest.Wait(5000)
                                        Answer.OutputStream.Write(Body, 10, Body.Length - 10)
                                        Answer.Close()
                                    End Sub, Nothing)
            Call New objWebDownload().DownloadUpgrade("elSet2_2.2.0.upg")
            ' Single fails unless exactly one status window is open for this download.
            Dim Status As Form = Application.OpenForms.OfType(Of frmStatusDownloadWeb)().Single()
            ' About one second of message pumping lets the first chunk arrive and be reported
            ' before the title is checked.
            For i As Integer = 1 To 20
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            Next
            ' Part of the file has come, of a size the site did not give: no percentage yet.
            Assert.Equal("elSet2_2.2.0.upg", Status.Text)
            ' Releases the listener to send the rest of the body and close the response.
            SendRest.Set()
            WaitForDownload("elSet2_2.2.0.upg")
        End Using
        Assert.Equal(Body, File.ReadAllBytes(Path.Combine(Upgrades, "elSet2_2.2.0.upg")))
    End Sub

    <Fact>
    Public Sub AnUnreachableSiteFailsTheCheck()
        ' Nothing listens on a port just freed, so the connection is refused; DownloadUgiFile must
        ' throw WebException and leave no ugi file behind.
        MyOptions.UpgradeURL = "http://127.0.0.1:" & UpgradeSite.FreePort() & "/"
        DeleteFile(Path.Combine(Application.StartupPath, MyApp.UgiFileName))
        Assert.Throws(Of WebException)(Sub() Call New objWebDownload().DownloadUgiFile(1000))
        Assert.False(File.Exists(Path.Combine(Application.StartupPath, MyApp.UgiFileName)))
    End Sub

    <Fact>
    Public Sub TheUpgradeListSortsByDate()
        Using List As New frmUpgrades
            List.LoadUgiFile(Path.Combine(Site.Folder, "elSet2.ugi"))
            ' Remembered before sorting: a sort may only reorder rows, so this column-1 text must
            ' still be found afterwards.
            Dim Shown As String = List.lvwUpgrades.Items(0).SubItems(1).Text
            SortWrapper.SortList(List.lvwUpgrades, 1)
            Assert.Equal(New String() {"elSet2_2.0.5.upg", "elSet2_2.1.0.upg", "elSet2_2.2.0.upg"}, List.lvwUpgrades.Items.Cast(Of ListViewItem).Select(Function(r) r.Text).ToArray())
            Assert.Contains(Shown, List.lvwUpgrades.Items.Cast(Of ListViewItem).Select(Function(r) r.SubItems(1).Text))
            ' Sorting on column 2 is expected to bring the row with history file elSet2_2.0.5.txt
            ' to the top.
            SortWrapper.SortList(List.lvwUpgrades, 2)
            Assert.Equal("elSet2_2.0.5.txt", List.lvwUpgrades.Items(0).SubItems(2).Text)
        End Using
    End Sub
End Class
