Public Class aboutScanners

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close() 'Closes the current form.
    End Sub


    Private Sub spybotPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spybotPictureBox.Click

        System.Diagnostics.Process.Start("http://www.safer-networking.org/en/spybotsd/index.html") 'Launches Spybot-S&D's main website in the default browser.

    End Sub

    Private Sub AVGPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AVGPictureBox.Click

        System.Diagnostics.Process.Start("http://free.avg.com/us-en/download-free-antivirus.tpl-crp") 'Launches AVG's main website in the default browser.

    End Sub

    Private Sub msSecurityEssentialsPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msSecurityEssentialsPictureBox.Click

        System.Diagnostics.Process.Start("http://www.microsoft.com/security_essentials/") 'Launches Microsoft Security Essentials' main website in the default browser.

    End Sub

    Private Sub malwarebytesPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles malwarebytesPictureBox.Click

        System.Diagnostics.Process.Start("http://majorgeeks.com/download.php?det=5756") 'Launches a Malwarebytes download page in the default browser.

    End Sub

End Class
