<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aboutScanners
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
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.AVGPictureBox = New System.Windows.Forms.PictureBox()
        Me.malwarebytesPictureBox = New System.Windows.Forms.PictureBox()
        Me.msSecurityEssentialsPictureBox = New System.Windows.Forms.PictureBox()
        Me.spybotPictureBox = New System.Windows.Forms.PictureBox()
        Me.descriptionLabel = New System.Windows.Forms.Label()
        CType(Me.AVGPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.malwarebytesPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msSecurityEssentialsPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spybotPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(195, 249)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'AVGPictureBox
        '
        Me.AVGPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AVGPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AVGPictureBox.Image = My.Resources.Resources.AVG_Logo
        Me.AVGPictureBox.Location = New System.Drawing.Point(12, 95)
        Me.AVGPictureBox.Name = "AVGPictureBox"
        Me.AVGPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.AVGPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AVGPictureBox.TabIndex = 8
        Me.AVGPictureBox.TabStop = False
        '
        'malwarebytesPictureBox
        '
        Me.malwarebytesPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.malwarebytesPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.malwarebytesPictureBox.Image = My.Resources.Resources.malwarebytes_logo
        Me.malwarebytesPictureBox.Location = New System.Drawing.Point(12, 151)
        Me.malwarebytesPictureBox.Name = "malwarebytesPictureBox"
        Me.malwarebytesPictureBox.Size = New System.Drawing.Size(100, 92)
        Me.malwarebytesPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.malwarebytesPictureBox.TabIndex = 7
        Me.malwarebytesPictureBox.TabStop = False
        '
        'msSecurityEssentialsPictureBox
        '
        Me.msSecurityEssentialsPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.msSecurityEssentialsPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.msSecurityEssentialsPictureBox.Image = My.Resources.Resources.Microsoft_Security_Essentials_Logo
        Me.msSecurityEssentialsPictureBox.Location = New System.Drawing.Point(118, 95)
        Me.msSecurityEssentialsPictureBox.Name = "msSecurityEssentialsPictureBox"
        Me.msSecurityEssentialsPictureBox.Size = New System.Drawing.Size(144, 148)
        Me.msSecurityEssentialsPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.msSecurityEssentialsPictureBox.TabIndex = 6
        Me.msSecurityEssentialsPictureBox.TabStop = False
        '
        'spybotPictureBox
        '
        Me.spybotPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spybotPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.spybotPictureBox.Image = My.Resources.Resources.Spybot_S_D_Logo
        Me.spybotPictureBox.Location = New System.Drawing.Point(12, 25)
        Me.spybotPictureBox.Name = "spybotPictureBox"
        Me.spybotPictureBox.Size = New System.Drawing.Size(250, 64)
        Me.spybotPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.spybotPictureBox.TabIndex = 5
        Me.spybotPictureBox.TabStop = False
        '
        'descriptionLabel
        '
        Me.descriptionLabel.AutoSize = True
        Me.descriptionLabel.Location = New System.Drawing.Point(12, 9)
        Me.descriptionLabel.Name = "descriptionLabel"
        Me.descriptionLabel.Size = New System.Drawing.Size(218, 13)
        Me.descriptionLabel.TabIndex = 9
        Me.descriptionLabel.Text = "Click on a scanner to learn more about them."
        '
        'aboutScanners
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 284)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.descriptionLabel)
        Me.Controls.Add(Me.AVGPictureBox)
        Me.Controls.Add(Me.malwarebytesPictureBox)
        Me.Controls.Add(Me.msSecurityEssentialsPictureBox)
        Me.Controls.Add(Me.spybotPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "aboutScanners"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About Scanners"
        CType(Me.AVGPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.malwarebytesPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msSecurityEssentialsPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spybotPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents AVGPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents malwarebytesPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents msSecurityEssentialsPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents spybotPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents descriptionLabel As System.Windows.Forms.Label

End Class
