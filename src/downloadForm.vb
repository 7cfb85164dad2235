Imports System.IO

Public Class downloadForm

    Private webClient As New System.Net.WebClient

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        'Stops the download Timer.
        downloadTimer.Stop()

        'Modifies certain objects on the form.
        Me.Text = "Cancelling..."
        startButton.Enabled = False
        downloadProgressBar.Value = 0

        'Cancel any async downloading process.
        webClient.CancelAsync()

        Try
            'Check what comprimised service this form is downloading the scanner for.
            Select Case homeForm.downloadScannerString
                Case "Spybot" 'Spybot-S&D was comprimised.
                    'Deletes the unfinished Spybot-S&D executable.
                    My.Computer.FileSystem.DeleteFile("C:\Spybot.exe")
                Case "AVG" 'AVG Antivirus Free Edition was compromised.
                    'Deletes the unfinished AVG Antivirus Free Edition executable.
                    My.Computer.FileSystem.DeleteFile("C:\AVG 9.0.exe")
                Case "Malwarebytes" 'Malwarebytes Antivirus was compromised.
                    'Deletes the unfinished Malwarebytes Antivirus executable.
                    My.Computer.FileSystem.DeleteFile("C:\malwarebytes.exe")
                Case Else
                    Exit Select
            End Select
        Catch ex As IOException
            'There is no file, or the cancelled WebClient still holds it: a WebClient whose download
            'is cancelled or fails deletes its unfinished file itself.
        End Try

        'Sets the forms dialog result to Cancel and closes the form.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub downloadForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        'Closing the form by its title bar before the download has ended cancels it, as the Cancel_Button does.
        If Not startButton.Enabled AndAlso Me.Text <> "Cancelling..." Then Cancel_Button_Click(sender, e)

    End Sub

    Private Sub downloadForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Downloading..." 'Edits the title of the form.
        startButton.Enabled = False 'Until this download has ended.

        'Check what comprimised service this form is downloading the scanner for.
        Select Case homeForm.downloadScannerString
            Case "Spybot" 'Spybot-S&D was compromised.
                'Edits the status label and begins to download the Spybot-S&D scanner.
                statusLabel.Text = "Downloading Spybot to C:\"
                spybotBackgroundWorker.RunWorkerAsync()
            Case "AVG" 'AVG Antivirus Free Edition was compromised.
                'Edits the status label and begins to download the AVG Antivirus Free Edition scanner.
                statusLabel.Text = "Downloading AVG to C:\"
                AVGBackgroundWorker.RunWorkerAsync()
            Case "Malwarebytes" 'Malwarebytes Antivirus was compromised.
                'Edits the status label and begins to download the Malwarebytes Antivirus scanner
                statusLabel.Text = "Downloading Malwarebytes to C:\"
                malwarebytesBackgroundWorker.RunWorkerAsync()
            Case Else
                Exit Select
        End Select

        'Starts the download Timer.
        downloadTimer.Start()

    End Sub

    Private Sub spybotBackgroundWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles spybotBackgroundWorker.DoWork

        'Downloads the actual Spybot-S&D executable file from the internet.
        webClient.DownloadFile("http://spybot-download.net/spybotsd162.exe", "C:\Spybot.exe")

    End Sub

    Private Sub AVGBackgroundWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles AVGBackgroundWorker.DoWork

        'Downloads the actual AVG Antivirus Free Edition executable file from the internet.
        webClient.DownloadFile("http://free.avg.com/us-en/download-file-stb-afg-free-dm", "C:\AVG 9.0.exe")

    End Sub

    Private Sub malwarebytesBackgroundWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles malwarebytesBackgroundWorker.DoWork

        'Downloads the actual Malwarebytes Antivirus executable file from the internet.
        webClient.DownloadFile("http://www.techspot.com/downloadget.php?id=4716&file=1&evp=ab1b825bcded1ddbdaf3cdaf66d209b1", "C:\malwarebytes.exe")

    End Sub

    Private Sub downloadBackgroundWorker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles spybotBackgroundWorker.RunWorkerCompleted, AVGBackgroundWorker.RunWorkerCompleted, malwarebytesBackgroundWorker.RunWorkerCompleted

        'Stops the download Timer: the download has ended.
        downloadTimer.Stop()

        If e.Error Is Nothing Then
            'Fills the downloadProgressBar and enables the startButton, whatever size the executable came in.
            downloadProgressBar.Value = downloadProgressBar.Maximum
            startButton.Enabled = True
        Else
            'Shows why the download failed.
            Me.Text = "Download failed"
            statusLabel.Text = e.Error.Message
        End If

    End Sub

    Private Sub downloadTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloadTimer.Tick

        Select Case homeForm.downloadScannerString
            Case "Spybot" 'Spybot-S&D was compromised.
                'Determines that current downloading size of the Spybot-S&D executable.
                Dim downloadedSpybot As New FileInfo("C:\Spybot.exe")

                'Updates the downloadProgressBar to show the progress of the download.
                downloadProgressBar.Maximum = 16409960
                If downloadedSpybot.Exists Then
                    downloadProgressBar.Value = Math.Min(downloadedSpybot.Length, downloadProgressBar.Maximum)
                End If

                'Enables the startButton when the download is complete.
                If downloadProgressBar.Value = downloadProgressBar.Maximum Then
                    startButton.Enabled = True
                End If

            Case "AVG" 'AVG Antivirus Free Edition was compromised.
                'Determines that current downloading size of the AVG Antivirus Free Edition executable.
                Dim downloadedAVG As New FileInfo("C:\AVG 9.0.exe")

                'Updates the downloadProgressBar to show the progress of the download.
                downloadProgressBar.Maximum = 1111640
                If downloadedAVG.Exists Then
                    downloadProgressBar.Value = Math.Min(downloadedAVG.Length, downloadProgressBar.Maximum)
                End If

                'Enables the startButton when the download is complete.
                If downloadProgressBar.Value = downloadProgressBar.Maximum Then
                    startButton.Enabled = True
                End If

            Case "Malwarebytes" 'Malwarebytes Antivirus was compromised.
                'Determines that current downloading size of the Malwarebytes Antivirus executable.
                Dim downloadedMalwarebytes As New FileInfo("C:\malwarebytes.exe")

                'Updates the downloadProgressBar to show the progress of the download.
                downloadProgressBar.Maximum = 45100
                If downloadedMalwarebytes.Exists Then
                    downloadProgressBar.Value = Math.Min(downloadedMalwarebytes.Length, downloadProgressBar.Maximum)
                End If

                'Enables the startButton when the download is complete.
                If downloadProgressBar.Value = downloadProgressBar.Maximum Then
                    startButton.Enabled = True
                End If

            Case Else
                Exit Select
        End Select

    End Sub

    Private Sub startButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startButton.Click

        Select Case homeForm.downloadScannerString
            Case "Spybot" 'Spybot-S&D was compromised.
                'Executes the downloaded Spybot-S&D scanner.
                Process.Start("C:\Spybot.exe")
            Case "AVG" 'AVG Antivirus Free Edition was compromised.
                'Executes the downloaded AVG Antivirus Free Edition scanner.
                Process.Start("C:\AVG 9.0.exe")
            Case "Malwarebytes" 'Malwarebytes Antivirus was compromised.
                'Executes the downloaded Malwarebytes Antivirus scanner.
                Process.Start("C:\malwarebytes.exe")
            Case Else
                Exit Select
        End Select

    End Sub

End Class
