''' <summary>
''' Checks the main form's startup, its scanner list, its tabs, menus and buttons through
''' MainWindow, one test at a time. Files passed to MainWindow exist only while the form loads,
''' which controls which scanners Load reports. The Start tests instead put executable shell scripts
''' at the Unix paths that Process.Start resolves from Windows paths under Mono, and detect a run by
''' the marker file each script touches. Handlers that open web pages are expected to reach
''' Process.Start and throw a Win32Exception there. Tests that expect this treat that exception as
''' the sign that they did.
''' </summary>
Public Class HomeFormTests

    Const SpybotPlain As String = "C:\Program Files\Spybot - Search & Destroy\SDMain.exe"
    Const SpybotX86 As String = "C:\Program Files (x86)\Spybot - Search & Destroy\SDMain.exe"
    Const AVGX86 As String = "C:\Program Files (x86)\AVG\AVG9\avgui.exe"

    <Fact>
    Sub Start_shows_the_main_window_with_its_icon_and_logos()
        Using window As New MainWindow()
            Assert.True(window.Home.Visible)
            Assert.NotNull(window.Home.Icon)
            For Each logo As PictureBox In {window.Home.spybotPictureBox, window.Home.AVGPictureBox, window.Home.malwarebytesPictureBox, window.Home.msSecurityEssentialsPictureBox, window.Home.PictureBox5}
                Assert.NotNull(logo.Image)
            Next
        End Using
    End Sub

    <Fact>
    Sub Load_lists_the_scanners_found_and_enables_their_Start_buttons()
        Using window As New MainWindow(SpybotPlain, AVGX86)
            Dim home As ComProtection.homeForm = window.Home
            ' Order matters: the list compares as SpyBot first, then AVG 9.0.
            Assert.Equal({"SpyBot", "AVG 9.0"}, home.scannersListBox.Items.Cast(Of String)())
            Assert.True(home.startSBButton.Enabled)
            Assert.True(home.startAVGButton.Enabled)
            Assert.False(home.startMBButton.Enabled)
            Assert.False(home.startMSSEButton.Enabled)
            Assert.Equal("2 scanners found", home.ToolStripStatusLabel1.Text)
        End Using
    End Sub

    <Fact>
    Sub Load_with_no_scanner_asks_for_a_download()
        Using window As New MainWindow()
            Assert.Equal({"No scanners found"}, window.Home.scannersListBox.Items.Cast(Of String)())
            Assert.Equal("No scanners found. Download one or more of the scanners above.", window.Home.ToolStripStatusLabel1.Text)
        End Using
    End Sub

    <Fact>
    Sub Logos_select_their_scanners_tabs()
        Using window As New MainWindow()
            Dim home As ComProtection.homeForm = window.Home
            Dim tabs As New Dictionary(Of Control, TabPage) From {
                {home.spybotPictureBox, home.spybotTabPage}, {home.AVGPictureBox, home.AVGTabPage},
                {home.malwarebytesPictureBox, home.malwarebytesTabPage}, {home.msSecurityEssentialsPictureBox, home.msSecurityEssentialsTabPage}}
            For Each logo As Control In tabs.Keys
                ' Going back to the first tab before each click keeps a match left over from an
                ' earlier logo from passing.
                home.TabControl1.SelectedIndex = 0
                ' PictureBox has no PerformClick, so Raise calls its protected OnClick by
                ' reflection.
                MainWindow.Raise(logo)
                Assert.Same(tabs(logo), home.TabControl1.SelectedTab)
            Next
        End Using
    End Sub

    ''' <summary>Places a script where Process.Start looks for a Windows path under Mono; it leaves a mark when it runs.</summary>
    Private Shared Function PlaceScanner(ByVal windowsPath As String) As String
        ' Substring(2) drops the drive letter and colon, and backslashes become slashes. For
        ' example, SpybotX86 becomes "/Program Files (x86)/Spybot - Search & Destroy/SDMain.exe".
        Dim unixPath As String = windowsPath.Substring(2).Replace("\"c, "/"c)
        Directory.CreateDirectory(Path.GetDirectoryName(unixPath))
        ' The script touches "$0.ran", a marker file named after itself, so each script path has
        ' its own marker.
        File.WriteAllText(unixPath, "#!/bin/sh" & vbLf & "touch ""$0.ran""" & vbLf)
        ' Waiting for chmod ensures the script is executable before any click can start it.
        Process.Start("chmod", "+x """ & unixPath & """").WaitForExit()
        Return unixPath
    End Function

    Private Shared Function Ran(ByVal unixPath As String) As Boolean
        ' Polls every 50 ms for up to 10 s. The final check returns False if the marker never
        ' appeared.
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do Until File.Exists(unixPath & ".ran") OrElse Date.Now > deadline
            Threading.Thread.Sleep(50)
        Loop
        Return File.Exists(unixPath & ".ran")
    End Function

    <Fact>
    Sub Start_runs_the_x86_scanner_first_else_the_plain_one_else_fails()
        Dim x86 As String = PlaceScanner(SpybotX86)
        Dim plain As String = PlaceScanner(SpybotPlain)
        Try
            ' Load is given the x86 path so it finds a scanner and enables startSBButton.
            Using window As New MainWindow(SpybotX86)
                window.Home.TabControl1.SelectedTab = window.Home.spybotTabPage
                window.Home.startSBButton.PerformClick()
                Assert.True(Ran(x86))
                ' Only the x86 script may have run while both copies exist.
                Assert.False(File.Exists(plain & ".ran"))

                Directory.Delete("/Program Files (x86)", True)
                window.Home.startSBButton.PerformClick()
                Assert.True(Ran(plain))

                Directory.Delete("/Program Files", True)
                ' With neither directory left, Process.Start has nothing to run and throws.
                Assert.Throws(Of Win32Exception)(Sub() window.Home.startSBButton.PerformClick())
            End Using
        Finally
            ' This runs even when an assertion fails, so no directories are left at the filesystem
            ' root.
            If Directory.Exists("/Program Files (x86)") Then Directory.Delete("/Program Files (x86)", True)
            If Directory.Exists("/Program Files") Then Directory.Delete("/Program Files", True)
        End Try
    End Sub

    <Fact>
    Sub About_ComProtection_shows_the_assembly_information_and_closes_on_OK()
        Using window As New MainWindow()
            Dim about As ComProtection.AboutBox1 = window.Forms.AboutBox1
            Dim shown As String = Nothing
            Assert.True(MainWindow.Modal(about, Sub() window.Home.ComProtectionToolStripMenuItem.PerformClick(), Function() True,
                                         Sub()
                                             ' Joining the six texts with "|" lets a single
                                             ' assertion compare them all.
                                             shown = String.Join("|", about.Text, about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text, about.LabelCompanyName.Text, about.TextBoxDescription.Text)
                                             about.OKButton.PerformClick()
                                         End Sub))
            Assert.Equal("About ComProtection|ComProtection|Version 1.0.0.0|Copyright © ComProtection|ComProtection|ComProtection will help you maintain your computer more effectively.", shown)
        End Using
    End Sub

    <Fact>
    Sub About_Scanners_opens_from_the_menu_and_the_link_and_closes_on_OK()
        Using window As New MainWindow()
            For Each open As Action In {Sub() window.Home.ScannersToolStripMenuItem.PerformClick(),
                                        Sub() MainWindow.Raise(window.Home.scanInfoLinkLabel, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(window.Home.scanInfoLinkLabel.Links(0)))}
                ' Taken on each pass, so it is whatever instance My.Forms returns at that moment.
                Dim dialog As ComProtection.aboutScanners = window.Forms.aboutScanners
                Assert.True(MainWindow.Modal(dialog, open, Function() True, Sub() dialog.OK_Button.PerformClick()))
            Next
        End Using
    End Sub

    <Fact>
    Sub Exit_closes_the_main_window()
        Using window As New MainWindow()
            window.Home.ExitToolStripMenuItem.PerformClick()
            Assert.True(window.Home.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub Web_page_jobs_reach_Process_Start()
        Using window As New MainWindow()
            Dim scanners As ComProtection.aboutScanners = window.Forms.aboutScanners
            For Each logo As Control In {scanners.spybotPictureBox, scanners.AVGPictureBox, scanners.malwarebytesPictureBox, scanners.msSecurityEssentialsPictureBox}
                Assert.Throws(Of Win32Exception)(Sub() MainWindow.Raise(logo))
            Next
            ' Selecting the tab first makes its button selectable, so PerformClick takes effect.
            window.Home.TabControl1.SelectedTab = window.Home.msSecurityEssentialsTabPage
            Assert.Throws(Of Win32Exception)(Sub() window.Home.downloadMSSEButton.PerformClick())
        End Using
    End Sub

    <Fact>
    Sub Extras_Click_Here_opens_the_website_as_the_Website_menu_item_does()
        Using window As New MainWindow()
            ' As with the download buttons, Button1 only responds once its tab is showing.
            window.Home.TabControl1.SelectedTab = window.Home.extrasTabPage
            Assert.Throws(Of Win32Exception)(Sub() window.Home.Button1.PerformClick())
        End Using
    End Sub

End Class
