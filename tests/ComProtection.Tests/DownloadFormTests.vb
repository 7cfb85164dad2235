Imports System.Net

Public Class DownloadFormTests
    Implements IDisposable

    Const Saved As String = "C:\Spybot.exe"
    Const Size As Integer = 16409960
    ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ReadOnly server As Process

    ''' <summary>
    ''' Starts the stand-in download server with a Spybot installer of the size that downloadTimer_Tick
    ''' expects, sent at a slow link's pace, and routes the program's downloads through it.
    ''' </summary>
    Sub New()
        Directory.CreateDirectory(folder)
        Using installer As FileStream = File.Create(Path.Combine(folder, "spybotsd162.exe"))
            installer.SetLength(Size)
        End Using
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DownloadServer.exe")
        server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" 5", exe, port, folder)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        server.StandardOutput.ReadLine()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", port)
    End Sub

    Private Shared Sub StartDownload(ByVal window As MainWindow)
        window.Home.TabControl1.SelectedTab = window.Home.spybotTabPage
        window.Home.downloadSBButton.PerformClick()
    End Sub

    <Fact>
    Sub Download_runs_to_the_end_and_enables_Start()
        Using window As New MainWindow()
            Dim dialog As ComProtection.downloadForm = window.Forms.downloadForm
            Dim progress, maximum As Integer
            MainWindow.Modal(dialog, Sub() StartDownload(window), Function() dialog.startButton.Enabled,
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
            Assert.True(MainWindow.Modal(dialog, Sub() StartDownload(window), Function() File.Exists(Saved) AndAlso New FileInfo(Saved).Length > 0,
                                         Sub()
                                             length = New FileInfo(Saved).Length
                                             dialog.Cancel_Button.PerformClick()
                                         End Sub))
            Assert.InRange(length, 1, Size - 1)
            Assert.False(File.Exists(Saved))
            Assert.Equal(DialogResult.Cancel, dialog.DialogResult)
        End Using
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        Directory.Delete(folder, True)
        File.Delete(Saved)
    End Sub

End Class
