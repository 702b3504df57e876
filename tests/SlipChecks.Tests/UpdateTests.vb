Imports System.Net
Imports SlipChecks
Imports SlipChecks.Bn.Classes

''' <summary>
''' Each test runs its body on the UI thread through OnUi against a fresh database, and the network
''' tests point the program's update settings at a LocalServer on the loopback address.
''' </summary>
Public Class UpdateTests

    ''' <summary>An HTTP server on 127.0.0.1 that serves the given paths until disposed.</summary>
    Private Class LocalServer
        Implements IDisposable
        Public ReadOnly Prefix As String
        Private ReadOnly _listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        ''' <summary>
        ''' The thread is a background thread, so a loop still blocked in AcceptTcpClient never
        ''' keeps the test process alive.
        ''' </summary>
        Private ReadOnly _thread As Threading.Thread

        Public Sub New(ByVal files As Dictionary(Of String, Byte()))
            _listener.Start()
            Prefix = "http://127.0.0.1:" & CType(_listener.LocalEndpoint, IPEndPoint).Port & "/"
            _thread = New Threading.Thread(Sub()
                                               Try
                                                   ' Connections are served one at a time. The loop
                                                   ' ends only when Stop makes AcceptTcpClient throw,
                                                   ' and the outer Catch takes that throw as the end.
                                                   While True
                                                       Using client = _listener.AcceptTcpClient(), stream = client.GetStream()
                                                           Try
                                                               ' Only the request line is read, for example "GET
                                                               ' /a.bin HTTP/1.1", and it splits into method, path
                                                               ' and version. Headers are never parsed.
                                                               Dim request = New StreamReader(stream).ReadLine().Split(" "c)
                                                               ' Removing the leading slash turns "/a.bin" into the
                                                               ' dictionary key "a.bin".
                                                               Dim name = request(1).TrimStart("/"c)
                                                               ' An unknown path gets an empty body, so the 404
                                                               ' reply carries Content-Length: 0.
                                                               Dim body = If(files.ContainsKey(name), files(name), New Byte() {})
                                                               ' The header says Connection: close, and the Using
                                                               ' block closes the client after each reply, so every
                                                               ' request needs a new connection.
                                                               Dim head = Text.Encoding.ASCII.GetBytes(If(files.ContainsKey(name), "HTTP/1.0 200 OK", "HTTP/1.0 404 Not Found") & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                                                               stream.Write(head, 0, head.Length)
                                                               ' A HEAD request gets the headers alone, which gives
                                                               ' a client the size without sending the body.
                                                               If request(0) <> "HEAD" Then stream.Write(body, 0, body.Length)
                                                           Catch ex As IOException
                                                               ' a client that reads only the length closes before the body ends
                                                           End Try
                                                       End Using
                                                   End While
                                               Catch ex As Exception
                                                   ' stopped
                                               End Try
                                           End Sub) With {.IsBackground = True}
            _thread.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Stopping the listener breaks the blocking accept, which ends the thread. Join then
            ' waits at most five seconds for it.
            _listener.Stop()
            _thread.Join(5000)
        End Sub
    End Class

    ''' <summary>
    ''' The loop pumps messages so that background-worker and timer callbacks can run on this same
    ''' UI thread. After 20 seconds it returns even if the condition is still false, and the
    ''' assertion that follows then fails.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim limit = Now.AddSeconds(20)
        While Not done() AndAlso Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' The update form is opened and left to finish its check. The method returns the text the form
    ''' shows, with "|offered" appended when the update button is visible. CloseAll then clears the
    ''' form, so the next call starts a new one.
    ''' </summary>
    Private Shared Function CheckWith() As String
        Dim form = SlipChecks.My.MyProject.Forms.FrmCheckUpdates
        form.Show()
        WaitFor(Function() Not form.BackgroundWorker1.IsBusy)
        ' After the worker stops, another half second of pumping gives its completion handling
        ' time to fill TextUpdates and BtnUpdate before they are read.
        Dim settle = Now.AddMilliseconds(500)
        WaitFor(Function() Now > settle)
        Dim text = form.TextUpdates.Text
        Dim offered = form.BtnUpdate.Visible
        CloseAll()
        Return text & If(offered, "|offered", "")
    End Function

    <Fact>
    Public Sub VersionLogIsComparedWithTheRunningVersion()
        OnUi(Sub()
                 FreshDatabase()
                 Dim s = SlipChecks.My.MySettings.Default
                 s.update_ping_host = "127.0.0.1"
                 Using server As New LocalServer(New Dictionary(Of String, Byte()) From {
                         {"same.log", Text.Encoding.Default.GetBytes("SlipChecks Version {1.0}" & vbCrLf)},
                         {"newer.log", Text.Encoding.Default.GetBytes("SlipChecks Version {1.1}" & vbCrLf & "Corrections" & vbCrLf)}})
                     ' same.log announces version 1.0, which the test expects to be reported as
                     ' the latest. newer.log announces 1.1 and expects the update to be offered.
                     s.update_log_url = server.Prefix & "same.log"
                     Assert.Equal("C'est la version la plus récente.", CheckWith())
                     s.update_log_url = server.Prefix & "newer.log"
                     Dim newer = CheckWith()
                     Assert.Contains("Version {1.1}", newer)
                     Assert.EndsWith("|offered", newer)
                 End Using
                 ' The server has been disposed by this point, so the log URL no longer answers
                 ' and the form must report that there is no connection.
                 Assert.Equal("Pas de connexion internet.", CheckWith())
             End Sub)
    End Sub

    <Fact>
    Public Sub DownloadCompletesIntoTheLocalDirectory()
        OnUi(Sub()
                 Dim folder = FreshDatabase()
                 Dim big(300000) As Byte
                 Dim events As New List(Of String)
                 Using server As New LocalServer(New Dictionary(Of String, Byte()) From {{"a.bin", big}, {"b.txt", Text.Encoding.ASCII.GetBytes("bonjour")}})
                     Using New Form()
                         Dim downloader As New FileDownloader(True)
                         AddHandler downloader.ProgressChanged, Sub() events.Add("progress")
                         AddHandler downloader.Completed, Sub() events.Add("completed")
                         AddHandler downloader.FileDownloadStarted, Sub() events.Add("started " & downloader.CurrentFile.Name)
                         downloader.LocalDirectory = folder
                         downloader.Files.Add(New FileDownloader.FileInfo(server.Prefix & "a.bin"))
                         downloader.Files.Add(New FileDownloader.FileInfo(server.Prefix & "b.txt"))
                         downloader.Start()
                         Assert.True(downloader.IsBusy)
                         WaitFor(Function() events.Contains("completed"))
                         Assert.Equal(300008L, downloader.TotalSize)
                         Assert.Equal(100.0, downloader(2))
                         Assert.False(downloader.IsBusy)
                     End Using
                 End Using
                 Assert.Contains("started a.bin", events)
                 Assert.Contains("started b.txt", events)
                 Assert.Contains("progress", events)
                 ' The file on disk must match the served length exactly, which shows the whole
                 ' body was written.
                 Assert.Equal(300001L, New FileInfo(Path.Combine(folder, "a.bin")).Length)
                 Assert.Equal("bonjour", File.ReadAllText(Path.Combine(folder, "b.txt")))
             End Sub)
    End Sub

    <Fact>
    Public Sub UpdateFromTheSettingIsDownloadedThenStoppedAndItsFilesDeleted()
        OnUi(Sub()
                 Dim folder = FreshDatabase()
                 ' New Byte(3000000) {} is 3000001 zero bytes, so the pause set on
                 ' FileDownloadStarted can land before the download ends.
                 Using server As New LocalServer(New Dictionary(Of String, Byte()) From {{"UPDATE-SLIPCHECKS.rar", New Byte(3000000) {}}})
                     SlipChecks.My.MySettings.Default.update_file_url = server.Prefix & "UPDATE-SLIPCHECKS.rar"
                     Dim form = SlipChecks.My.MyProject.Forms.FrmDownloader
                     form.cbDeleteCompletedFiles.Checked = True
                     ' paused once started: a completed download ends the program (End)
                     AddHandler CType(Field(form, "_downloader"), FileDownloader).FileDownloadStarted, Sub() Handler(form, "btnPauze_Click")
                     ' as FrmCheckUpdates.BtnUpdate_Click starts it, before the form is shown
                     form.btnStart_Click(Nothing, Nothing)
                     ' btnResume becomes enabled once the pause has taken effect.
                     WaitFor(Function() form.btnResume.Enabled)
                     Assert.Equal("Téléchargé " & server.Prefix & "UPDATE-SLIPCHECKS.rar", form.lblStatus.Text)
                     Assert.True(File.Exists(Path.Combine(folder, "UPDATE-SLIPCHECKS.rar")))
                     Handler(form, "btnStop_Click")
                     WaitFor(Function() form.lblStatus.Text = "Téléchargement(s) annulé(s)")
                     CloseAll()
                 End Using
                 ' cbDeleteCompletedFiles was checked, so stopping the download must remove the
                 ' file it already wrote.
                 Assert.False(File.Exists(Path.Combine(folder, "UPDATE-SLIPCHECKS.rar")))
             End Sub)
    End Sub

    <Fact>
    Public Sub UpdateThatCannotBeUnpackedIsNotInstalled()
        OnUi(Sub()
                 Dim folder = FreshDatabase()
                 Try
                     ' The body is plain ASCII text and not an archive, so the unpacking step must
                     ' fail.
                     Using server As New LocalServer(New Dictionary(Of String, Byte()) From {{"UPDATE-SLIPCHECKS.rar", Text.Encoding.ASCII.GetBytes("pas une archive")}})
                         SlipChecks.My.MySettings.Default.update_file_url = server.Prefix & "UPDATE-SLIPCHECKS.rar"
                         Dim form = SlipChecks.My.MyProject.Forms.FrmDownloader
                         form.btnStart_Click(Nothing, Nothing)
                         WaitFor(Function() form.lblStatus.Text.StartsWith("La mise à jour"))
                         Assert.Equal("La mise à jour n'a pas pu être décompressée", form.lblStatus.Text)
                     End Using
                     ' The absence of Install.bat shows that nothing from the failed update was
                     ' put in place.
                     Assert.False(File.Exists(Path.Combine(folder, "UPDATE-SLIPCHECKS", "Install.bat")))
                 Finally
                     CloseAll()
                     File.Delete(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub SizesAndTimeLeftAreWrittenForPeople()
        ' Swapping "," for "." keeps these checks independent of the culture's decimal separator.
        ' For example, 1536 / 1024 = 1.5 gives "1.5 KiB".
        Assert.Equal("512.00 B", FileDownloader.FormatSizeBinary(512, 2).Replace(",", "."))
        Assert.Equal("1.5 KiB", FileDownloader.FormatSizeBinary(1536, 1).Replace(",", "."))
        Assert.Equal("3.00 MiB", FileDownloader.FormatSizeBinary(3 * 1024 * 1024, 2).Replace(",", "."))
        ' 59.4 seconds is shown as 00:00:59, and 3661 seconds is 1 h 1 min 1 s. 1 / 0.0 is
        ' positive infinity and must produce dashes.
        Assert.Equal("00:00:59", GetTime(59.4))
        Assert.Equal("01:01:01", GetTime(3661))
        Assert.Equal("--:--:--", GetTime(1 / 0.0))
    End Sub

End Class
