<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.OpenButton = New System.Windows.Forms.Button()
        Me.SpeakButton = New System.Windows.Forms.Button()
        Me.AboutButton = New System.Windows.Forms.Button()
        Me.SyncCheckBox = New System.Windows.Forms.CheckBox()
        Me.SsmlCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoDetectCheckBox = New System.Windows.Forms.CheckBox()
        Me.VisemeCheckBox = New System.Windows.Forms.CheckBox()
        Me.RateLabel = New System.Windows.Forms.Label()
        Me.RateTrackBar = New System.Windows.Forms.TrackBar()
        Me.VolumeLabel = New System.Windows.Forms.Label()
        Me.VolumeTrackBar = New System.Windows.Forms.TrackBar()
        Me.VisemeLabel = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.RateTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VolumeTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(436, 150)
        Me.TextBox1.TabIndex = 0
        '
        'OpenButton
        '
        Me.OpenButton.Location = New System.Drawing.Point(12, 170)
        Me.OpenButton.Name = "OpenButton"
        Me.OpenButton.Size = New System.Drawing.Size(75, 23)
        Me.OpenButton.TabIndex = 1
        Me.OpenButton.Text = "&Open..."
        '
        'SpeakButton
        '
        Me.SpeakButton.Location = New System.Drawing.Point(93, 170)
        Me.SpeakButton.Name = "SpeakButton"
        Me.SpeakButton.Size = New System.Drawing.Size(75, 23)
        Me.SpeakButton.TabIndex = 2
        Me.SpeakButton.Text = "&Speak"
        '
        'AboutButton
        '
        Me.AboutButton.Location = New System.Drawing.Point(373, 170)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(75, 23)
        Me.AboutButton.TabIndex = 3
        Me.AboutButton.Text = "&About"
        '
        'SyncCheckBox
        '
        Me.SyncCheckBox.AutoSize = True
        Me.SyncCheckBox.Location = New System.Drawing.Point(12, 205)
        Me.SyncCheckBox.Name = "SyncCheckBox"
        Me.SyncCheckBox.TabIndex = 4
        Me.SyncCheckBox.Text = "Speak synchronously"
        '
        'SsmlCheckBox
        '
        Me.SsmlCheckBox.AutoSize = True
        Me.SsmlCheckBox.Location = New System.Drawing.Point(12, 228)
        Me.SsmlCheckBox.Name = "SsmlCheckBox"
        Me.SsmlCheckBox.TabIndex = 5
        Me.SsmlCheckBox.Text = "Text is SSML"
        '
        'AutoDetectCheckBox
        '
        Me.AutoDetectCheckBox.AutoSize = True
        Me.AutoDetectCheckBox.Location = New System.Drawing.Point(12, 251)
        Me.AutoDetectCheckBox.Name = "AutoDetectCheckBox"
        Me.AutoDetectCheckBox.TabIndex = 6
        Me.AutoDetectCheckBox.Text = "Detect SSML"
        '
        'VisemeCheckBox
        '
        Me.VisemeCheckBox.AutoSize = True
        Me.VisemeCheckBox.Location = New System.Drawing.Point(12, 274)
        Me.VisemeCheckBox.Name = "VisemeCheckBox"
        Me.VisemeCheckBox.TabIndex = 7
        Me.VisemeCheckBox.Text = "Show visemes"
        '
        'RateLabel
        '
        Me.RateLabel.AutoSize = True
        Me.RateLabel.Location = New System.Drawing.Point(220, 210)
        Me.RateLabel.Name = "RateLabel"
        Me.RateLabel.Text = "Rate"
        '
        'RateTrackBar
        '
        Me.RateTrackBar.Location = New System.Drawing.Point(280, 205)
        Me.RateTrackBar.Maximum = 10
        Me.RateTrackBar.Minimum = -10
        Me.RateTrackBar.Name = "RateTrackBar"
        Me.RateTrackBar.Size = New System.Drawing.Size(168, 45)
        Me.RateTrackBar.TabIndex = 8
        '
        'VolumeLabel
        '
        Me.VolumeLabel.AutoSize = True
        Me.VolumeLabel.Location = New System.Drawing.Point(220, 260)
        Me.VolumeLabel.Name = "VolumeLabel"
        Me.VolumeLabel.Text = "Volume"
        '
        'VolumeTrackBar
        '
        Me.VolumeTrackBar.Location = New System.Drawing.Point(280, 255)
        Me.VolumeTrackBar.Maximum = 100
        Me.VolumeTrackBar.Name = "VolumeTrackBar"
        Me.VolumeTrackBar.Size = New System.Drawing.Size(168, 45)
        Me.VolumeTrackBar.TabIndex = 9
        Me.VolumeTrackBar.TickFrequency = 10
        '
        'VisemeLabel
        '
        Me.VisemeLabel.AutoSize = True
        Me.VisemeLabel.Location = New System.Drawing.Point(130, 275)
        Me.VisemeLabel.Name = "VisemeLabel"
        Me.VisemeLabel.Text = "0"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Text files (*.txt)|*.txt"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 305)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.OpenButton)
        Me.Controls.Add(Me.SpeakButton)
        Me.Controls.Add(Me.AboutButton)
        Me.Controls.Add(Me.SyncCheckBox)
        Me.Controls.Add(Me.SsmlCheckBox)
        Me.Controls.Add(Me.AutoDetectCheckBox)
        Me.Controls.Add(Me.VisemeCheckBox)
        Me.Controls.Add(Me.RateLabel)
        Me.Controls.Add(Me.RateTrackBar)
        Me.Controls.Add(Me.VolumeLabel)
        Me.Controls.Add(Me.VolumeTrackBar)
        Me.Controls.Add(Me.VisemeLabel)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RenbeRio"
        CType(Me.RateTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VolumeTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OpenButton As System.Windows.Forms.Button
    Friend WithEvents SpeakButton As System.Windows.Forms.Button
    Friend WithEvents AboutButton As System.Windows.Forms.Button
    Friend WithEvents SyncCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SsmlCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AutoDetectCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents VisemeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RateLabel As System.Windows.Forms.Label
    Friend WithEvents RateTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents VolumeLabel As System.Windows.Forms.Label
    Friend WithEvents VolumeTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents VisemeLabel As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
