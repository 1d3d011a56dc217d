<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class webcam
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.startButton = New System.Windows.Forms.Button()
        Me.timer = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtstatus = New System.Windows.Forms.TextBox()
        Me.fsw = New System.IO.FileSystemWatcher()
        Me.pbxImageVideo = New System.Windows.Forms.PictureBox()
        Me.VideoSourcePlayer1 = New AForge.Controls.VideoSourcePlayer()
        Me.cbowebcam = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.fsw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImageVideo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'startButton
        '
        Me.startButton.Location = New System.Drawing.Point(7, 280)
        Me.startButton.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.startButton.Name = "startButton"
        Me.startButton.Size = New System.Drawing.Size(984, 35)
        Me.startButton.TabIndex = 9
        Me.startButton.Text = "&Scan"
        Me.startButton.UseVisualStyleBackColor = True
        '
        'timer
        '
        Me.timer.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(502, 52)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(489, 220)
        Me.TextBox1.TabIndex = 11
        '
        'txtstatus
        '
        Me.txtstatus.Location = New System.Drawing.Point(7, 386)
        Me.txtstatus.Multiline = True
        Me.txtstatus.Name = "txtstatus"
        Me.txtstatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtstatus.Size = New System.Drawing.Size(972, 205)
        Me.txtstatus.TabIndex = 17
        '
        'fsw
        '
        Me.fsw.EnableRaisingEvents = True
        Me.fsw.Filter = "addresscaptured.txt"
        Me.fsw.SynchronizingObject = Me
        '
        'pbxImageVideo
        '
        Me.pbxImageVideo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxImageVideo.BackColor = System.Drawing.Color.White
        Me.pbxImageVideo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxImageVideo.Enabled = False
        Me.pbxImageVideo.Location = New System.Drawing.Point(7, 52)
        Me.pbxImageVideo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pbxImageVideo.Name = "pbxImageVideo"
        Me.pbxImageVideo.Size = New System.Drawing.Size(488, 220)
        Me.pbxImageVideo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxImageVideo.TabIndex = 70
        Me.pbxImageVideo.TabStop = False
        '
        'VideoSourcePlayer1
        '
        Me.VideoSourcePlayer1.Location = New System.Drawing.Point(12, 320)
        Me.VideoSourcePlayer1.Name = "VideoSourcePlayer1"
        Me.VideoSourcePlayer1.Size = New System.Drawing.Size(75, 23)
        Me.VideoSourcePlayer1.TabIndex = 71
        Me.VideoSourcePlayer1.Text = "VideoSourcePlayer1"
        Me.VideoSourcePlayer1.VideoSource = Nothing
        Me.VideoSourcePlayer1.Visible = False
        '
        'cbowebcam
        '
        Me.cbowebcam.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "webcam", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbowebcam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbowebcam.FormattingEnabled = True
        Me.cbowebcam.Location = New System.Drawing.Point(12, 352)
        Me.cbowebcam.Name = "cbowebcam"
        Me.cbowebcam.Size = New System.Drawing.Size(343, 28)
        Me.cbowebcam.TabIndex = 72
        Me.cbowebcam.Text = My.MySettings.Default.webcam
        Me.cbowebcam.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(374, 352)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(98, 28)
        Me.Button1.TabIndex = 73
        Me.Button1.Text = "Rescan"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(600, 352)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(156, 27)
        Me.Button2.TabIndex = 74
        Me.Button2.Text = "Install 32bit Driver"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(783, 352)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(148, 28)
        Me.Button3.TabIndex = 75
        Me.Button3.Text = "Install 64bit Diver"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(580, 323)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(376, 20)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "If you UNREGISTERED below then install the driver"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(590, 20)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Place the Shipping label about 2 inches from the scanner and click the scan button"
        '
        'webcam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 578)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cbowebcam)
        Me.Controls.Add(Me.VideoSourcePlayer1)
        Me.Controls.Add(Me.pbxImageVideo)
        Me.Controls.Add(Me.txtstatus)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.startButton)
        Me.Name = "webcam"
        Me.Text = "Scanner"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fsw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImageVideo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents timer As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents txtstatus As TextBox
    Private WithEvents pbxImageVideo As PictureBox
    Friend WithEvents fsw As System.IO.FileSystemWatcher
    Public WithEvents startButton As Button
    Friend WithEvents VideoSourcePlayer1 As AForge.Controls.VideoSourcePlayer
    Friend WithEvents cbowebcam As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
End Class
