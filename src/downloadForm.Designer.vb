<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class downloadForm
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
        Me.components = New System.ComponentModel.Container()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.statusLabel = New System.Windows.Forms.Label()
        Me.downloadProgressBar = New System.Windows.Forms.ProgressBar()
        Me.spybotBackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.AVGBackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.malwarebytesBackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.downloadTimer = New System.Windows.Forms.Timer(Me.components)
        Me.startButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(241, 57)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'statusLabel
        '
        Me.statusLabel.AutoSize = True
        Me.statusLabel.Location = New System.Drawing.Point(12, 9)
        Me.statusLabel.Name = "statusLabel"
        Me.statusLabel.Size = New System.Drawing.Size(155, 13)
        Me.statusLabel.TabIndex = 2
        Me.statusLabel.Text = "Downloading Spybot.exe to C:\"
        '
        'downloadProgressBar
        '
        Me.downloadProgressBar.Location = New System.Drawing.Point(15, 25)
        Me.downloadProgressBar.Maximum = 10000
        Me.downloadProgressBar.Name = "downloadProgressBar"
        Me.downloadProgressBar.Size = New System.Drawing.Size(293, 23)
        Me.downloadProgressBar.TabIndex = 3
        '
        'downloadTimer
        '
        Me.downloadTimer.Interval = 75
        '
        'startButton
        '
        Me.startButton.Enabled = False
        Me.startButton.Location = New System.Drawing.Point(160, 57)
        Me.startButton.Name = "startButton"
        Me.startButton.Size = New System.Drawing.Size(75, 23)
        Me.startButton.TabIndex = 4
        Me.startButton.Text = "Start"
        Me.startButton.UseVisualStyleBackColor = True
        '
        'downloadForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(320, 92)
        Me.Controls.Add(Me.startButton)
        Me.Controls.Add(Me.downloadProgressBar)
        Me.Controls.Add(Me.statusLabel)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "downloadForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Downloading..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents statusLabel As System.Windows.Forms.Label
    Friend WithEvents downloadProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents spybotBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents AVGBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents malwarebytesBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents downloadTimer As System.Windows.Forms.Timer
    Friend WithEvents startButton As System.Windows.Forms.Button
End Class
