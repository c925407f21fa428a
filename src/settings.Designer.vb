<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(settings))
        Me.closeOptnBtn = New System.Windows.Forms.Button()
        Me.screenResLbl = New System.Windows.Forms.Label()
        Me.fovTrack = New System.Windows.Forms.TrackBar()
        Me.fovLbl = New System.Windows.Forms.Label()
        Me.fovNumLbl = New System.Windows.Forms.Label()
        Me.xTrack = New System.Windows.Forms.TrackBar()
        Me.yTrack = New System.Windows.Forms.TrackBar()
        Me.yLbl = New System.Windows.Forms.Label()
        Me.xLbl = New System.Windows.Forms.Label()
        Me.xNumLbl = New System.Windows.Forms.Label()
        Me.yNumLbl = New System.Windows.Forms.Label()
        Me.fullscreenTrack = New System.Windows.Forms.TrackBar()
        Me.fullscreenLbl = New System.Windows.Forms.Label()
        Me.fullscreenNumLbl = New System.Windows.Forms.Label()
        CType(Me.fovTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fullscreenTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'closeOptnBtn
        '
        Me.closeOptnBtn.Location = New System.Drawing.Point(13, 226)
        Me.closeOptnBtn.Name = "closeOptnBtn"
        Me.closeOptnBtn.Size = New System.Drawing.Size(80, 24)
        Me.closeOptnBtn.TabIndex = 0
        Me.closeOptnBtn.Text = "Close"
        Me.closeOptnBtn.UseVisualStyleBackColor = True
        '
        'screenResLbl
        '
        Me.screenResLbl.AutoSize = True
        Me.screenResLbl.Location = New System.Drawing.Point(104, 79)
        Me.screenResLbl.Name = "screenResLbl"
        Me.screenResLbl.Size = New System.Drawing.Size(91, 15)
        Me.screenResLbl.TabIndex = 3
        Me.screenResLbl.Text = "Windowed Res:"
        '
        'fovTrack
        '
        Me.fovTrack.AutoSize = False
        Me.fovTrack.Location = New System.Drawing.Point(85, 160)
        Me.fovTrack.Maximum = 1000
        Me.fovTrack.Minimum = 50
        Me.fovTrack.Name = "fovTrack"
        Me.fovTrack.Size = New System.Drawing.Size(121, 45)
        Me.fovTrack.TabIndex = 4
        Me.fovTrack.Value = 75
        '
        'fovLbl
        '
        Me.fovLbl.AutoSize = True
        Me.fovLbl.Location = New System.Drawing.Point(111, 141)
        Me.fovLbl.Name = "fovLbl"
        Me.fovLbl.Size = New System.Drawing.Size(82, 15)
        Me.fovLbl.TabIndex = 5
        Me.fovLbl.Text = "Field Of View:"
        '
        'fovNumLbl
        '
        Me.fovNumLbl.AutoSize = True
        Me.fovNumLbl.Location = New System.Drawing.Point(213, 162)
        Me.fovNumLbl.Name = "fovNumLbl"
        Me.fovNumLbl.Size = New System.Drawing.Size(14, 15)
        Me.fovNumLbl.TabIndex = 6
        Me.fovNumLbl.Text = "0"
        '
        'xTrack
        '
        Me.xTrack.Location = New System.Drawing.Point(37, 97)
        Me.xTrack.Maximum = 1920
        Me.xTrack.Minimum = 640
        Me.xTrack.Name = "xTrack"
        Me.xTrack.Size = New System.Drawing.Size(104, 45)
        Me.xTrack.TabIndex = 7
        Me.xTrack.Value = 640
        '
        'yTrack
        '
        Me.yTrack.Location = New System.Drawing.Point(168, 97)
        Me.yTrack.Maximum = 1080
        Me.yTrack.Minimum = 480
        Me.yTrack.Name = "yTrack"
        Me.yTrack.Size = New System.Drawing.Size(104, 45)
        Me.yTrack.TabIndex = 8
        Me.yTrack.Value = 480
        '
        'yLbl
        '
        Me.yLbl.AutoSize = True
        Me.yLbl.Location = New System.Drawing.Point(143, 96)
        Me.yLbl.Name = "yLbl"
        Me.yLbl.Size = New System.Drawing.Size(15, 15)
        Me.yLbl.TabIndex = 9
        Me.yLbl.Text = "Y:"
        '
        'xLbl
        '
        Me.xLbl.AutoSize = True
        Me.xLbl.Location = New System.Drawing.Point(14, 96)
        Me.xLbl.Name = "xLbl"
        Me.xLbl.Size = New System.Drawing.Size(17, 15)
        Me.xLbl.TabIndex = 10
        Me.xLbl.Text = "X:"
        '
        'xNumLbl
        '
        Me.xNumLbl.AutoSize = True
        Me.xNumLbl.Location = New System.Drawing.Point(14, 111)
        Me.xNumLbl.Name = "xNumLbl"
        Me.xNumLbl.Size = New System.Drawing.Size(14, 15)
        Me.xNumLbl.TabIndex = 11
        Me.xNumLbl.Text = "0"
        '
        'yNumLbl
        '
        Me.yNumLbl.AutoSize = True
        Me.yNumLbl.Location = New System.Drawing.Point(143, 111)
        Me.yNumLbl.Name = "yNumLbl"
        Me.yNumLbl.Size = New System.Drawing.Size(14, 15)
        Me.yNumLbl.TabIndex = 12
        Me.yNumLbl.Text = "0"
        '
        'fullscreenTrack
        '
        Me.fullscreenTrack.Location = New System.Drawing.Point(85, 30)
        Me.fullscreenTrack.Maximum = 1
        Me.fullscreenTrack.Name = "fullscreenTrack"
        Me.fullscreenTrack.Size = New System.Drawing.Size(121, 45)
        Me.fullscreenTrack.TabIndex = 13
        Me.fullscreenTrack.Value = 1
        '
        'fullscreenLbl
        '
        Me.fullscreenLbl.AutoSize = True
        Me.fullscreenLbl.Location = New System.Drawing.Point(117, 12)
        Me.fullscreenLbl.Name = "fullscreenLbl"
        Me.fullscreenLbl.Size = New System.Drawing.Size(64, 15)
        Me.fullscreenLbl.TabIndex = 14
        Me.fullscreenLbl.Text = "Fullscreen"
        '
        'fullscreenNumLbl
        '
        Me.fullscreenNumLbl.AutoSize = True
        Me.fullscreenNumLbl.Location = New System.Drawing.Point(212, 32)
        Me.fullscreenNumLbl.Name = "fullscreenNumLbl"
        Me.fullscreenNumLbl.Size = New System.Drawing.Size(14, 15)
        Me.fullscreenNumLbl.TabIndex = 15
        Me.fullscreenNumLbl.Text = "0"
        '
        'settings
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.ControlBox = False
        Me.Controls.Add(Me.fullscreenNumLbl)
        Me.Controls.Add(Me.fullscreenLbl)
        Me.Controls.Add(Me.fullscreenTrack)
        Me.Controls.Add(Me.yNumLbl)
        Me.Controls.Add(Me.xNumLbl)
        Me.Controls.Add(Me.xLbl)
        Me.Controls.Add(Me.yLbl)
        Me.Controls.Add(Me.yTrack)
        Me.Controls.Add(Me.xTrack)
        Me.Controls.Add(Me.fovNumLbl)
        Me.Controls.Add(Me.fovLbl)
        Me.Controls.Add(Me.fovTrack)
        Me.Controls.Add(Me.screenResLbl)
        Me.Controls.Add(Me.closeOptnBtn)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "settings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "settings"
        Me.TopMost = True
        CType(Me.fovTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fullscreenTrack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents closeOptnBtn As System.Windows.Forms.Button
    Friend WithEvents screenResLbl As System.Windows.Forms.Label
    Friend WithEvents fovTrack As System.Windows.Forms.TrackBar
    Friend WithEvents fovLbl As System.Windows.Forms.Label
    Friend WithEvents fovNumLbl As System.Windows.Forms.Label
    Friend WithEvents xTrack As System.Windows.Forms.TrackBar
    Friend WithEvents yTrack As System.Windows.Forms.TrackBar
    Friend WithEvents yLbl As System.Windows.Forms.Label
    Friend WithEvents xLbl As System.Windows.Forms.Label
    Friend WithEvents xNumLbl As System.Windows.Forms.Label
    Friend WithEvents yNumLbl As System.Windows.Forms.Label
    Friend WithEvents fullscreenTrack As System.Windows.Forms.TrackBar
    Friend WithEvents fullscreenLbl As System.Windows.Forms.Label
    Friend WithEvents fullscreenNumLbl As System.Windows.Forms.Label
End Class
