''' <summary>
''' On load, checks fixed install paths for four scanners, records each result in its Boolean field,
''' enables the matching start buttons, and fills the list box and status bar from those Booleans.
''' Each download button stores a scanner name in downloadScannerString before opening downloadForm
''' modally. Each start button launches its executable directly, trying the x86 path first and
''' falling back to the plain Program Files path if that start throws. Picture boxes switch
''' TabControl1 to a tab per scanner, and menu items open dialogs or a web page.
''' </summary>
Public Class homeForm
    ''' <summary>
    ''' One row of seven paths read by column: 0–1 decide spybotBoolean, 2–3 MBAMBoolean, 4
    ''' msseBoolean and 5–6 AVGBoolean, so the column order differs from the order homeForm_Load
    ''' checks and lists them; adding a path means raising the bound 6 and using its new column
    ''' there.
    ''' </summary>
    Dim searchLocationString(,) As String = New String(0, 6) {{ _
        "C:\Program Files (x86)\Spybot - Search & Destroy\SDMain.exe", _
        "C:\Program Files\Spybot - Search & Destroy\SDMain.exe", _
        "C:\Program Files (x86)\Malwarebytes' Anti-Malware\mbam.exe", _
        "C:\Program Files\Malwarebytes' Anti-Malware\mbam.exe", _
        "C:\Program Files\Microsoft Security Essentials\msseces.exe", _
        "C:\Program Files (x86)\AVG\AVG9\avgui.exe", _
        "C:\Program Files\AVG\AVG9\avgui.exe"}}

    'Informs whether the scanner is present
    Dim spybotBoolean As Boolean
    Dim AVGBoolean As Boolean
    Dim MBAMBoolean As Boolean
    Dim msseBoolean As Boolean

    ''' <summary>
    ''' Set by each download button just before downloadForm.ShowDialog, so it holds the latest
    ''' choice ("Spybot", "AVG" or "Malwarebytes"); Friend makes it visible to other forms in the
    ''' project.
    ''' </summary>
    Friend downloadScannerString As String

    ''' <summary>
    ''' A scanner counts as found if any of its paths exists, with the x86 path tried first. Start
    ''' buttons are only ever enabled here, never disabled, so a missing scanner's button keeps its
    ''' designer state.
    ''' </summary>
    Private Sub homeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Begin main form code

        'Spybot S&D is found in C:\Program \Spybot- Search & Destroy\SDMain.exe or 
        'Else its in the x86 folder C:\Program Files (x86) Spybot- Search & Destroy\SDMain.exe
        If FileIO.FileSystem.FileExists(searchLocationString(0, 0)) Then
            spybotBoolean = True
            startSBButton.Enabled = True
        ElseIf FileIO.FileSystem.FileExists(searchLocationString(0, 1)) Then
            spybotBoolean = True
            startSBButton.Enabled = True
        Else
            spybotBoolean = False
        End If


        ''avgui.exefiles
        If FileIO.FileSystem.FileExists(searchLocationString(0, 5)) Then
            AVGBoolean = True
            startAVGButton.Enabled = True
        ElseIf FileIO.FileSystem.FileExists(searchLocationString(0, 6)) Then
            AVGBoolean = True
            startAVGButton.Enabled = True
        Else
            AVGBoolean = False
        End If

        '' mbam.exe files
        If FileIO.FileSystem.FileExists(searchLocationString(0, 2)) Then
            MBAMBoolean = True
            startMBButton.Enabled = True
        ElseIf FileIO.FileSystem.FileExists(searchLocationString(0, 3)) Then
            MBAMBoolean = True
            startMBButton.Enabled = True
        Else
            MBAMBoolean = False
        End If

        ''msseces.exe files
        If FileIO.FileSystem.FileExists(searchLocationString(0, 4)) Then
            msseBoolean = True
            startMSSEButton.Enabled = True
        Else
            msseBoolean = False
        End If

        ' Items are added in a fixed order that does not follow the array's column order.
        scannersListBox.Items.Clear()
        If spybotBoolean Then scannersListBox.Items.Add("SpyBot")
        If AVGBoolean Then scannersListBox.Items.Add("AVG 9.0")
        If MBAMBoolean Then scannersListBox.Items.Add("MalwareBytes")
        If msseBoolean Then scannersListBox.Items.Add("Microsoft Security Essentials")
        ' Zero only when all four Booleans are false; the placeholder is added after the count is
        ' read. With two found the status reads "2 scanners found", with one "1 scanners found".
        If scannersListBox.Items.Count = 0 Then
            scannersListBox.Items.Add("No scanners found")
            ToolStripStatusLabel1.Text = "No scanners found. Download one or more of the scanners above."
        Else
            ToolStripStatusLabel1.Text = scannersListBox.Items.Count & " scanners found"
        End If
    End Sub

    Private Sub downloadSBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloadSBButton.Click
        ' The name must be set before ShowDialog, since the dialog runs modally and this handler
        ' waits until it closes.
        downloadScannerString = "Spybot"
        downloadForm.ShowDialog()
    End Sub

    Private Sub downloadAVGButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloadAVGButton.Click
        downloadScannerString = "AVG"
        downloadForm.ShowDialog()
    End Sub

    Private Sub downloadMBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloadMBButton.Click
        downloadScannerString = "Malwarebytes"
        downloadForm.ShowDialog()
    End Sub

    Private Sub downloadMSSEButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloadMSSEButton.Click
        ' No download dialog here; the default browser opens the page and downloadScannerString is
        ' left unchanged.
        Process.Start("http://www.microsoft.com/security_essentials/")
    End Sub

    Private Sub startSBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startSBButton.Click
        ' The Catch takes any exception from the first start, not only a missing file, then tries
        ' the plain path; if that also fails the exception leaves the handler. These literals must
        ' be kept matching columns 0 and 1 of searchLocationString.
        Try
            Process.Start("C:\Program Files (x86)\Spybot - Search & Destroy\SDMain.exe")
        Catch
            Process.Start("C:\Program Files\Spybot - Search & Destroy\SDMain.exe")
        End Try
    End Sub

    Private Sub startAVGButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startAVGButton.Click
        ' Same fallback as startSBButton_Click, using the paths of columns 5 and 6.
        Try
            Process.Start("C:\Program Files (x86)\AVG\AVG9\avgui.exe")
        Catch
            Process.Start("C:\Program Files\AVG\AVG9\avgui.exe")
        End Try
    End Sub

    Private Sub startMBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startMBButton.Click
        ' Same fallback, using the paths of columns 2 and 3.
        Try
            Process.Start("C:\Program Files (x86)\Malwarebytes' Anti-Malware\mbam.exe")
        Catch
            Process.Start("C:\Program Files\Malwarebytes' Anti-Malware\mbam.exe")
        End Try
    End Sub

    Private Sub startMSSEButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startMSSEButton.Click
        ' Only one path, matching column 4, so there is no fallback.
        Process.Start("C:\Program Files\Microsoft Security Essentials\msseces.exe")
    End Sub

    Private Sub spybotPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spybotPictureBox.Click
        ' Picture boxes select tabs 1 to 4 in turn; index 0 is never selected from here.
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub AVGPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AVGPictureBox.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub malwarebytesPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles malwarebytesPictureBox.Click
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub msSecurityEssentialsPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msSecurityEssentialsPictureBox.Click
        TabControl1.SelectedIndex = 4
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ComProtectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComProtectionToolStripMenuItem.Click
        AboutBox1.ShowDialog()
    End Sub

    Private Sub ScannersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScannersToolStripMenuItem.Click
        aboutScanners.ShowDialog()
    End Sub

    Private Sub scanInfoLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles scanInfoLinkLabel.LinkClicked
        ' Forwards to the menu handler, so the link and the menu open the same aboutScanners
        ' dialog.
        ScannersToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub WebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsiteToolStripMenuItem.Click
        ' The Website menu item is disabled in the designer; the Extras tab's Click Here button runs this.
        Process.Start("http://www.homepage.example/")
    End Sub

  
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only forwards, so the website address needs editing only in
        ' WebsiteToolStripMenuItem_Click.
        WebsiteToolStripMenuItem_Click(sender, e)
    End Sub
End Class
