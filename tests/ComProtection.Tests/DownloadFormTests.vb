' Exercises the download dialog through the real main window while a separate HTTP server process,
' started in the constructor, serves files from a temporary folder and receives the program's web
' requests through the default proxy. xUnit builds a new instance for each test and disposes it
' afterwards, so each test gets its own folder, port and server process. Each test opens the
' dialog from a tab's download button inside MainWindow.Modal, waits for a condition on the
' dialog, then reads or acts on it. Dispose kills the server and deletes the folder and the files
' the downloads saved.
Imports System.Net

Public Class DownloadFormTests
    Implements IDisposable

    ''' <summary>
    ''' Path where the downloaded installer is saved; tests read its length and Dispose deletes it.
    ''' </summary>
    Const Saved As String = "C:\Spybot.exe"
    ''' <summary>
    ''' Expected byte count; the progress bar's Maximum and Value and the saved file must all equal
    ''' it once the download finishes.
    ''' </summary>
    Const Size As Integer = 16409960
    ''' <summary>
    ''' A random name under the temp folder, so no two instances share files.
    ''' </summary>
    ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ReadOnly server As Process

    ''' <summary>
    ''' Starts the stand-in download server with a Spybot installer of the size that downloadTimer_Tick
    ''' expects, sent at a slow link's pace, and routes the program's downloads through it.
    ''' </summary>
    Sub New()
        Directory.CreateDirectory(folder)
        Using installer As FileStream = File.Create(Path.Combine(folder, "spybotsd162.exe"))
            ' SetLength gives the file its full length without writing any content; the server
            ' only sends the file's bytes and its length.
            installer.SetLength(Size)
        End Using
        ' Binding port 0 makes the system pick a free port. Stopping the listener releases that
        ' port so the server can take it.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DownloadServer.exe")
        ' The final argument, 5, is the pause in milliseconds between 64 KiB pieces. The
        ' 16409960-byte file is 251 pieces, so at least 1.25 s of pauses. That is long enough for
        ' the cancel tests to catch a partly written file.
        server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" 5", exe, port, folder)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The server prints its first line only after its listener has started, so this read
        ' blocks until it accepts connections.
        server.StandardOutput.ReadLine()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", port)
    End Sub

    Private Shared Sub StartDownload(ByVal tab As TabPage, ByVal button As Button)
        ' PerformClick does nothing on a button that can't be selected, and a button on a hidden
        ' tab page can't be, so its tab is selected first.
        DirectCast(tab.Parent, TabControl).SelectedTab = tab
        button.PerformClick()
    End Sub

    <Fact>
    Sub Download_runs_to_the_end_and_enables_Start()
        Using window As New MainWindow()
            Dim dialog As ComProtection.downloadForm = window.Forms.downloadForm
            Dim progress, maximum As Integer
            ' Ready once Start is enabled. The act only reads the bar, so Modal closes the dialog
            ' itself afterwards.
            MainWindow.Modal(dialog, Sub() StartDownload(window.Home.spybotTabPage, window.Home.downloadSBButton), Function() dialog.startButton.Enabled,
                             Sub()
                                 progress = dialog.downloadProgressBar.Value
                                 maximum = dialog.downloadProgressBar.Maximum
                             End Sub)
            Assert.True(dialog.startButton.Enabled)
            Assert.Equal(Size, maximum)
            Assert.Equal(Size, progress)
            Assert.Equal(Size, New FileInfo(Saved).Length)
        End Using
    End Sub

    <Fact>
    Sub Cancel_deletes_the_unfinished_file_and_closes()
        Using window As New MainWindow()
            Dim dialog As ComProtection.downloadForm = window.Forms.downloadForm
            Dim length As Long
            ' Ready once the saved file has some bytes. Modal returns True only if Cancel closed
            ' the dialog during the act.
            Assert.True(MainWindow.Modal(dialog, Sub() StartDownload(window.Home.spybotTabPage, window.Home.downloadSBButton), Function() File.Exists(Saved) AndAlso New FileInfo(Saved).Length > 0,
                                         Sub()
                                             length = New FileInfo(Saved).Length
                                             dialog.Cancel_Button.PerformClick()
                                         End Sub))
            ' A length strictly between 0 and Size shows the cancel came in the middle of the
            ' download.
            Assert.InRange(length, 1, Size - 1)
            Assert.False(File.Exists(Saved))
            Assert.Equal(DialogResult.Cancel, dialog.DialogResult)
        End Using
    End Sub

    <Fact>
    Sub Closing_the_dialog_cancels_as_Cancel_does()
        Using window As New MainWindow()
            Dim dialog As ComProtection.downloadForm = window.Forms.downloadForm
            MainWindow.Modal(dialog, Sub() StartDownload(window.Home.spybotTabPage, window.Home.downloadSBButton),
                             Function() File.Exists(Saved) AndAlso New FileInfo(Saved).Length > 0, Sub() dialog.Close())
            ' Pumping messages until the worker finishes lets its completion run on the UI thread,
            ' so any deletion it does happens before the checks.
            Do While dialog.spybotBackgroundWorker.IsBusy
                Application.DoEvents()
            Loop
            Assert.False(File.Exists(Saved))
            Assert.False(dialog.startButton.Enabled)
        End Using
    End Sub

    <Fact>
    Sub Download_of_another_size_fills_the_bar_and_enables_Start_until_the_next()
        'A newer Malwarebytes installer, larger than the size that downloadTimer_Tick expects.
        Using installer As FileStream = File.Create(Path.Combine(folder, "downloadget.php"))
            ' The server looks only at the last path segment, so this file is served for any
            ' request whose path ends in that segment.
            installer.SetLength(100000)
        End Using
        Using window As New MainWindow()
            Dim dialog As ComProtection.downloadForm = window.Forms.downloadForm
            Dim full As Boolean
            MainWindow.Modal(dialog, Sub() StartDownload(window.Home.malwarebytesTabPage, window.Home.downloadMBButton),
                             Function() dialog.startButton.Enabled,
                             Sub() full = dialog.downloadProgressBar.Value = dialog.downloadProgressBar.Maximum)
            Assert.True(dialog.startButton.Enabled)
            Assert.True(full)
            Assert.Equal(100000, New FileInfo("C:\malwarebytes.exe").Length)

            'The dialog closed after that download keeps its file; the next download starts with Start disabled.
            Dim enabledAtStart As Boolean = True
            ' With a ready condition that always holds, the act runs on the first tick after the
            ' dialog shows, before the new download can progress.
            MainWindow.Modal(dialog, Sub() StartDownload(window.Home.spybotTabPage, window.Home.downloadSBButton),
                             Function() True, Sub() enabledAtStart = dialog.startButton.Enabled)
            Assert.False(enabledAtStart)
            Assert.True(File.Exists("C:\malwarebytes.exe"))
        End Using
    End Sub

    <Fact>
    Sub Failed_download_stops_and_says_so_and_Cancel_closes()
        'The stand-in server holds no AVG installer, and answers 404; the WebClient leaves no file.
        Using window As New MainWindow()
            Dim dialog As ComProtection.downloadForm = window.Forms.downloadForm
            Dim title As String = Nothing, status As String = Nothing
            Dim thrown As Exception = Nothing
            ' Ready once the download timer has stopped, which is how a failure is detected here.
            MainWindow.Modal(dialog, Sub() StartDownload(window.Home.AVGTabPage, window.Home.downloadAVGButton),
                             Function() Not dialog.downloadTimer.Enabled,
                             Sub()
                                 title = dialog.Text
                                 status = dialog.statusLabel.Text
                                 ' Record.Exception keeps a throw from Cancel from escaping the
                                 ' act, so Modal still closes the dialog and the assertion reports
                                 ' the throw.
                                 thrown = Record.Exception(Sub() dialog.Cancel_Button.PerformClick())
                             End Sub)
            Assert.Equal("Download failed", title)
            Assert.Contains("404", status)
            Assert.Null(thrown)
            Assert.Equal(DialogResult.Cancel, dialog.DialogResult)
        End Using
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        Directory.Delete(folder, True)
        ' File.Delete does nothing when the file is absent, so tests that saved nothing still
        ' dispose cleanly.
        File.Delete(Saved)
        File.Delete("C:\malwarebytes.exe")
    End Sub

End Class
