<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class homeForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(homeForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ABoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComProtectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScannersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.infoTabPage = New System.Windows.Forms.TabPage()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.scannersListBox = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.scanInfoLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AVGPictureBox = New System.Windows.Forms.PictureBox()
        Me.malwarebytesPictureBox = New System.Windows.Forms.PictureBox()
        Me.msSecurityEssentialsPictureBox = New System.Windows.Forms.PictureBox()
        Me.spybotPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.spybotTabPage = New System.Windows.Forms.TabPage()
        Me.startSBButton = New System.Windows.Forms.Button()
        Me.downloadSBButton = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.AVGTabPage = New System.Windows.Forms.TabPage()
        Me.startAVGButton = New System.Windows.Forms.Button()
        Me.downloadAVGButton = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.malwarebytesTabPage = New System.Windows.Forms.TabPage()
        Me.startMBButton = New System.Windows.Forms.Button()
        Me.downloadMBButton = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.msSecurityEssentialsTabPage = New System.Windows.Forms.TabPage()
        Me.startMSSEButton = New System.Windows.Forms.Button()
        Me.downloadMSSEButton = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.extrasTabPage = New System.Windows.Forms.TabPage()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout
        Me.TabControl1.SuspendLayout
        Me.infoTabPage.SuspendLayout
        CType(Me.PictureBox5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.AVGPictureBox,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.malwarebytesPictureBox,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.msSecurityEssentialsPictureBox,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.spybotPictureBox,System.ComponentModel.ISupportInitialize).BeginInit
        Me.spybotTabPage.SuspendLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.AVGTabPage.SuspendLayout
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.malwarebytesTabPage.SuspendLayout
        CType(Me.PictureBox3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.msSecurityEssentialsTabPage.SuspendLayout
        CType(Me.PictureBox4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.extrasTabPage.SuspendLayout
        Me.StatusStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(504, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ABoutToolStripMenuItem, Me.WebsiteToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ABoutToolStripMenuItem
        '
        Me.ABoutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComProtectionToolStripMenuItem, Me.ScannersToolStripMenuItem})
        Me.ABoutToolStripMenuItem.Name = "ABoutToolStripMenuItem"
        Me.ABoutToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.ABoutToolStripMenuItem.Text = "&About"
        '
        'ComProtectionToolStripMenuItem
        '
        Me.ComProtectionToolStripMenuItem.Name = "ComProtectionToolStripMenuItem"
        Me.ComProtectionToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ComProtectionToolStripMenuItem.Text = "ComProtection"
        '
        'ScannersToolStripMenuItem
        '
        Me.ScannersToolStripMenuItem.Name = "ScannersToolStripMenuItem"
        Me.ScannersToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ScannersToolStripMenuItem.Text = "Scanners"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Enabled = false
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.WebsiteToolStripMenuItem.Text = "Website"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(480, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ComProtection will help you maintain your computer more effectively."
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
            Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.infoTabPage)
        Me.TabControl1.Controls.Add(Me.spybotTabPage)
        Me.TabControl1.Controls.Add(Me.AVGTabPage)
        Me.TabControl1.Controls.Add(Me.malwarebytesTabPage)
        Me.TabControl1.Controls.Add(Me.msSecurityEssentialsTabPage)
        Me.TabControl1.Controls.Add(Me.extrasTabPage)
        Me.TabControl1.Location = New System.Drawing.Point(12, 43)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(480, 269)
        Me.TabControl1.TabIndex = 2
        '
        'infoTabPage
        '
        Me.infoTabPage.Controls.Add(Me.PictureBox5)
        Me.infoTabPage.Controls.Add(Me.scannersListBox)
        Me.infoTabPage.Controls.Add(Me.Label4)
        Me.infoTabPage.Controls.Add(Me.scanInfoLinkLabel)
        Me.infoTabPage.Controls.Add(Me.Label3)
        Me.infoTabPage.Controls.Add(Me.AVGPictureBox)
        Me.infoTabPage.Controls.Add(Me.malwarebytesPictureBox)
        Me.infoTabPage.Controls.Add(Me.msSecurityEssentialsPictureBox)
        Me.infoTabPage.Controls.Add(Me.spybotPictureBox)
        Me.infoTabPage.Controls.Add(Me.Label2)
        Me.infoTabPage.Location = New System.Drawing.Point(4, 22)
        Me.infoTabPage.Name = "infoTabPage"
        Me.infoTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.infoTabPage.Size = New System.Drawing.Size(472, 243)
        Me.infoTabPage.TabIndex = 0
        Me.infoTabPage.Text = "Information"
        Me.infoTabPage.UseVisualStyleBackColor = true
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.glossy_3d_blue_shield_icon64
        Me.PictureBox5.Location = New System.Drawing.Point(9, 52)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox5.TabIndex = 9
        Me.PictureBox5.TabStop = false
        '
        'scannersListBox
        '
        Me.scannersListBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.scannersListBox.FormattingEnabled = true
        Me.scannersListBox.Items.AddRange(New Object() {"Please Wait..."})
        Me.scannersListBox.Location = New System.Drawing.Point(9, 142)
        Me.scannersListBox.Name = "scannersListBox"
        Me.scannersListBox.Size = New System.Drawing.Size(201, 95)
        Me.scannersListBox.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom  _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(6, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Scanners fount on machine:"
        '
        'scanInfoLinkLabel
        '
        Me.scanInfoLinkLabel.AutoSize = true
        Me.scanInfoLinkLabel.Location = New System.Drawing.Point(57, 32)
        Me.scanInfoLinkLabel.Name = "scanInfoLinkLabel"
        Me.scanInfoLinkLabel.Size = New System.Drawing.Size(59, 13)
        Me.scanInfoLinkLabel.TabIndex = 6
        Me.scanInfoLinkLabel.TabStop = true
        Me.scanInfoLinkLabel.Text = "Click Here."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(204, 30)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "To get more information on these scanners,"
        '
        'AVGPictureBox
        '
        Me.AVGPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.AVGPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AVGPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AVGPictureBox.Image = My.Resources.AVG_Logo
        Me.AVGPictureBox.Location = New System.Drawing.Point(216, 89)
        Me.AVGPictureBox.Name = "AVGPictureBox"
        Me.AVGPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.AVGPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AVGPictureBox.TabIndex = 4
        Me.AVGPictureBox.TabStop = false
        '
        'malwarebytesPictureBox
        '
        Me.malwarebytesPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.malwarebytesPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.malwarebytesPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.malwarebytesPictureBox.Image = My.Resources.malwarebytes_logo
        Me.malwarebytesPictureBox.Location = New System.Drawing.Point(216, 145)
        Me.malwarebytesPictureBox.Name = "malwarebytesPictureBox"
        Me.malwarebytesPictureBox.Size = New System.Drawing.Size(100, 92)
        Me.malwarebytesPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.malwarebytesPictureBox.TabIndex = 3
        Me.malwarebytesPictureBox.TabStop = false
        '
        'msSecurityEssentialsPictureBox
        '
        Me.msSecurityEssentialsPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.msSecurityEssentialsPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.msSecurityEssentialsPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.msSecurityEssentialsPictureBox.Image = My.Resources.Microsoft_Security_Essentials_Logo
        Me.msSecurityEssentialsPictureBox.Location = New System.Drawing.Point(322, 89)
        Me.msSecurityEssentialsPictureBox.Name = "msSecurityEssentialsPictureBox"
        Me.msSecurityEssentialsPictureBox.Size = New System.Drawing.Size(144, 148)
        Me.msSecurityEssentialsPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.msSecurityEssentialsPictureBox.TabIndex = 2
        Me.msSecurityEssentialsPictureBox.TabStop = false
        '
        'spybotPictureBox
        '
        Me.spybotPictureBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.spybotPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spybotPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.spybotPictureBox.Image = My.Resources.Spybot_S_D_Logo
        Me.spybotPictureBox.Location = New System.Drawing.Point(216, 19)
        Me.spybotPictureBox.Name = "spybotPictureBox"
        Me.spybotPictureBox.Size = New System.Drawing.Size(250, 64)
        Me.spybotPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spybotPictureBox.TabIndex = 1
        Me.spybotPictureBox.TabStop = false
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(84, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(305, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Select an antivirus. These programs are all free and work great."
        '
        'spybotTabPage
        '
        Me.spybotTabPage.Controls.Add(Me.startSBButton)
        Me.spybotTabPage.Controls.Add(Me.downloadSBButton)
        Me.spybotTabPage.Controls.Add(Me.PictureBox1)
        Me.spybotTabPage.Location = New System.Drawing.Point(4, 22)
        Me.spybotTabPage.Name = "spybotTabPage"
        Me.spybotTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.spybotTabPage.Size = New System.Drawing.Size(472, 243)
        Me.spybotTabPage.TabIndex = 1
        Me.spybotTabPage.Text = "Spybot S&D"
        Me.spybotTabPage.UseVisualStyleBackColor = true
        '
        'startSBButton
        '
        Me.startSBButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.startSBButton.Enabled = false
        Me.startSBButton.Location = New System.Drawing.Point(391, 214)
        Me.startSBButton.Name = "startSBButton"
        Me.startSBButton.Size = New System.Drawing.Size(75, 23)
        Me.startSBButton.TabIndex = 2
        Me.startSBButton.Text = "Start"
        Me.startSBButton.UseVisualStyleBackColor = true
        '
        'downloadSBButton
        '
        Me.downloadSBButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.downloadSBButton.Location = New System.Drawing.Point(310, 214)
        Me.downloadSBButton.Name = "downloadSBButton"
        Me.downloadSBButton.Size = New System.Drawing.Size(75, 23)
        Me.downloadSBButton.TabIndex = 1
        Me.downloadSBButton.Text = "Download"
        Me.downloadSBButton.UseVisualStyleBackColor = true
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
            Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Spybot_S_D_Logo
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(460, 181)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = false
        '
        'AVGTabPage
        '
        Me.AVGTabPage.Controls.Add(Me.startAVGButton)
        Me.AVGTabPage.Controls.Add(Me.downloadAVGButton)
        Me.AVGTabPage.Controls.Add(Me.PictureBox2)
        Me.AVGTabPage.Location = New System.Drawing.Point(4, 22)
        Me.AVGTabPage.Name = "AVGTabPage"
        Me.AVGTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.AVGTabPage.Size = New System.Drawing.Size(472, 243)
        Me.AVGTabPage.TabIndex = 2
        Me.AVGTabPage.Text = "AVG"
        Me.AVGTabPage.UseVisualStyleBackColor = true
        '
        'startAVGButton
        '
        Me.startAVGButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.startAVGButton.Enabled = false
        Me.startAVGButton.Location = New System.Drawing.Point(391, 214)
        Me.startAVGButton.Name = "startAVGButton"
        Me.startAVGButton.Size = New System.Drawing.Size(75, 23)
        Me.startAVGButton.TabIndex = 4
        Me.startAVGButton.Text = "Start"
        Me.startAVGButton.UseVisualStyleBackColor = true
        '
        'downloadAVGButton
        '
        Me.downloadAVGButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.downloadAVGButton.Location = New System.Drawing.Point(310, 214)
        Me.downloadAVGButton.Name = "downloadAVGButton"
        Me.downloadAVGButton.Size = New System.Drawing.Size(75, 23)
        Me.downloadAVGButton.TabIndex = 3
        Me.downloadAVGButton.Text = "Download"
        Me.downloadAVGButton.UseVisualStyleBackColor = true
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
            Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = My.Resources.AVG_Logo
        Me.PictureBox2.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(460, 181)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = false
        '
        'malwarebytesTabPage
        '
        Me.malwarebytesTabPage.Controls.Add(Me.startMBButton)
        Me.malwarebytesTabPage.Controls.Add(Me.downloadMBButton)
        Me.malwarebytesTabPage.Controls.Add(Me.PictureBox3)
        Me.malwarebytesTabPage.Location = New System.Drawing.Point(4, 22)
        Me.malwarebytesTabPage.Name = "malwarebytesTabPage"
        Me.malwarebytesTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.malwarebytesTabPage.Size = New System.Drawing.Size(472, 243)
        Me.malwarebytesTabPage.TabIndex = 3
        Me.malwarebytesTabPage.Text = "MalwareBytes"
        Me.malwarebytesTabPage.UseVisualStyleBackColor = true
        '
        'startMBButton
        '
        Me.startMBButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.startMBButton.Enabled = false
        Me.startMBButton.Location = New System.Drawing.Point(391, 214)
        Me.startMBButton.Name = "startMBButton"
        Me.startMBButton.Size = New System.Drawing.Size(75, 23)
        Me.startMBButton.TabIndex = 4
        Me.startMBButton.Text = "Start"
        Me.startMBButton.UseVisualStyleBackColor = true
        '
        'downloadMBButton
        '
        Me.downloadMBButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.downloadMBButton.Location = New System.Drawing.Point(310, 214)
        Me.downloadMBButton.Name = "downloadMBButton"
        Me.downloadMBButton.Size = New System.Drawing.Size(75, 23)
        Me.downloadMBButton.TabIndex = 3
        Me.downloadMBButton.Text = "Download"
        Me.downloadMBButton.UseVisualStyleBackColor = true
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
            Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = My.Resources.malwarebytes_logo
        Me.PictureBox3.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(231, 231)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = false
        '
        'msSecurityEssentialsTabPage
        '
        Me.msSecurityEssentialsTabPage.Controls.Add(Me.startMSSEButton)
        Me.msSecurityEssentialsTabPage.Controls.Add(Me.downloadMSSEButton)
        Me.msSecurityEssentialsTabPage.Controls.Add(Me.PictureBox4)
        Me.msSecurityEssentialsTabPage.Location = New System.Drawing.Point(4, 22)
        Me.msSecurityEssentialsTabPage.Name = "msSecurityEssentialsTabPage"
        Me.msSecurityEssentialsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.msSecurityEssentialsTabPage.Size = New System.Drawing.Size(472, 243)
        Me.msSecurityEssentialsTabPage.TabIndex = 4
        Me.msSecurityEssentialsTabPage.Text = "MS Security Essentials"
        Me.msSecurityEssentialsTabPage.UseVisualStyleBackColor = true
        '
        'startMSSEButton
        '
        Me.startMSSEButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.startMSSEButton.Enabled = false
        Me.startMSSEButton.Location = New System.Drawing.Point(391, 214)
        Me.startMSSEButton.Name = "startMSSEButton"
        Me.startMSSEButton.Size = New System.Drawing.Size(75, 23)
        Me.startMSSEButton.TabIndex = 4
        Me.startMSSEButton.Text = "Start"
        Me.startMSSEButton.UseVisualStyleBackColor = true
        '
        'downloadMSSEButton
        '
        Me.downloadMSSEButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.downloadMSSEButton.Location = New System.Drawing.Point(310, 214)
        Me.downloadMSSEButton.Name = "downloadMSSEButton"
        Me.downloadMSSEButton.Size = New System.Drawing.Size(75, 23)
        Me.downloadMSSEButton.TabIndex = 3
        Me.downloadMSSEButton.Text = "Download"
        Me.downloadMSSEButton.UseVisualStyleBackColor = true
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
            Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = My.Resources.Microsoft_Security_Essentials_Logo
        Me.PictureBox4.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(230, 231)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = false
        '
        'extrasTabPage
        '
        Me.extrasTabPage.Controls.Add(Me.Button1)
        Me.extrasTabPage.Controls.Add(Me.Label5)
        Me.extrasTabPage.Location = New System.Drawing.Point(4, 22)
        Me.extrasTabPage.Name = "extrasTabPage"
        Me.extrasTabPage.Size = New System.Drawing.Size(472, 243)
        Me.extrasTabPage.TabIndex = 5
        Me.extrasTabPage.Text = "Extras"
        Me.extrasTabPage.UseVisualStyleBackColor = true
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 315)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(504, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "Locating scanners..."
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = true
        Me.Label5.Location = New System.Drawing.Point(62, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(349, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Extras have not been added to this page. To get extras, visit my website."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(199, 41)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Click Here"
        Me.Button1.UseVisualStyleBackColor = true
        '
        'homeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 337)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(520, 375)
        Me.Name = "homeForm"
        Me.Text = "ComProtection"
        Me.MenuStrip1.ResumeLayout(false)
        Me.MenuStrip1.PerformLayout
        Me.TabControl1.ResumeLayout(false)
        Me.infoTabPage.ResumeLayout(false)
        Me.infoTabPage.PerformLayout
        CType(Me.PictureBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AVGPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.malwarebytesPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.msSecurityEssentialsPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.spybotPictureBox,System.ComponentModel.ISupportInitialize).EndInit
        Me.spybotTabPage.ResumeLayout(false)
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.AVGTabPage.ResumeLayout(false)
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
        Me.malwarebytesTabPage.ResumeLayout(false)
        CType(Me.PictureBox3,System.ComponentModel.ISupportInitialize).EndInit
        Me.msSecurityEssentialsTabPage.ResumeLayout(false)
        CType(Me.PictureBox4,System.ComponentModel.ISupportInitialize).EndInit
        Me.extrasTabPage.ResumeLayout(false)
        Me.extrasTabPage.PerformLayout
        Me.StatusStrip1.ResumeLayout(false)
        Me.StatusStrip1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents infoTabPage As System.Windows.Forms.TabPage
    Friend WithEvents spybotTabPage As System.Windows.Forms.TabPage
    Friend WithEvents AVGTabPage As System.Windows.Forms.TabPage
    Friend WithEvents malwarebytesTabPage As System.Windows.Forms.TabPage
    Friend WithEvents msSecurityEssentialsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents AVGPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents malwarebytesPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents msSecurityEssentialsPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents spybotPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ABoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComProtectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScannersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents scanInfoLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents extrasTabPage As System.Windows.Forms.TabPage
    Friend WithEvents startSBButton As System.Windows.Forms.Button
    Friend WithEvents downloadSBButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents startAVGButton As System.Windows.Forms.Button
    Friend WithEvents downloadAVGButton As System.Windows.Forms.Button
    Friend WithEvents startMBButton As System.Windows.Forms.Button
    Friend WithEvents downloadMBButton As System.Windows.Forms.Button
    Friend WithEvents startMSSEButton As System.Windows.Forms.Button
    Friend WithEvents downloadMSSEButton As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents scannersListBox As System.Windows.Forms.ListBox
    Friend WithEvents WebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
