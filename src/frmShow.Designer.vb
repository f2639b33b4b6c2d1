<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShow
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShow))
        Me.picPhotograph = New System.Windows.Forms.PictureBox
        Me.tmrSlideControl = New System.Windows.Forms.Timer(Me.components)
        Me.lblUnregisteredMessage = New System.Windows.Forms.Label
        Me.tbrManualControl = New System.Windows.Forms.ToolStrip
        Me.btnBack = New System.Windows.Forms.ToolStripButton
        Me.btnPause = New System.Windows.Forms.ToolStripButton
        Me.btnPlay = New System.Windows.Forms.ToolStripButton
        Me.btnForwards = New System.Windows.Forms.ToolStripButton
        CType(Me.picPhotograph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbrManualControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'picPhotograph
        '
        Me.picPhotograph.Location = New System.Drawing.Point(88, 80)
        Me.picPhotograph.Name = "picPhotograph"
        Me.picPhotograph.Size = New System.Drawing.Size(464, 200)
        Me.picPhotograph.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPhotograph.TabIndex = 0
        Me.picPhotograph.TabStop = False
        '
        'tmrSlideControl
        '
        Me.tmrSlideControl.Enabled = True
        Me.tmrSlideControl.Interval = 1000
        '
        'lblUnregisteredMessage
        '
        Me.lblUnregisteredMessage.AutoSize = True
        Me.lblUnregisteredMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblUnregisteredMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnregisteredMessage.ForeColor = System.Drawing.Color.White
        Me.lblUnregisteredMessage.Location = New System.Drawing.Point(96, 288)
        Me.lblUnregisteredMessage.Name = "lblUnregisteredMessage"
        Me.lblUnregisteredMessage.Size = New System.Drawing.Size(455, 37)
        Me.lblUnregisteredMessage.TabIndex = 1
        Me.lblUnregisteredMessage.Text = "[ Unregistered Trial Version ]"
        '
        'tbrManualControl
        '
        Me.tbrManualControl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbrManualControl.BackgroundImage = CType(resources.GetObject("tbrManualControl.BackgroundImage"), System.Drawing.Image)
        Me.tbrManualControl.Dock = System.Windows.Forms.DockStyle.None
        Me.tbrManualControl.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tbrManualControl.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBack, Me.btnPause, Me.btnPlay, Me.btnForwards})
        Me.tbrManualControl.Location = New System.Drawing.Point(480, 360)
        Me.tbrManualControl.Name = "tbrManualControl"
        Me.tbrManualControl.Size = New System.Drawing.Size(126, 25)
        Me.tbrManualControl.TabIndex = 0
        Me.tbrManualControl.Text = "ToolStrip1"
        Me.tbrManualControl.Visible = False
        '
        'btnBack
        '
        Me.btnBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(23, 22)
        Me.btnBack.Text = "Back"
        '
        'btnPause
        '
        Me.btnPause.CheckOnClick = True
        Me.btnPause.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPause.Image = CType(resources.GetObject("btnPause.Image"), System.Drawing.Image)
        Me.btnPause.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(23, 22)
        Me.btnPause.Text = "Pause"
        '
        'btnPlay
        '
        Me.btnPlay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPlay.Image = CType(resources.GetObject("btnPlay.Image"), System.Drawing.Image)
        Me.btnPlay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(23, 22)
        Me.btnPlay.Text = "Play"
        '
        'btnForwards
        '
        Me.btnForwards.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnForwards.Image = CType(resources.GetObject("btnForwards.Image"), System.Drawing.Image)
        Me.btnForwards.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnForwards.Name = "btnForwards"
        Me.btnForwards.Size = New System.Drawing.Size(23, 22)
        Me.btnForwards.Text = "Next"
        '
        'frmShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(613, 391)
        Me.ControlBox = False
        Me.Controls.Add(Me.tbrManualControl)
        Me.Controls.Add(Me.lblUnregisteredMessage)
        Me.Controls.Add(Me.picPhotograph)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmShow"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.picPhotograph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbrManualControl.ResumeLayout(False)
        Me.tbrManualControl.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picPhotograph As System.Windows.Forms.PictureBox
    Friend WithEvents tmrSlideControl As System.Windows.Forms.Timer
    Friend WithEvents lblUnregisteredMessage As System.Windows.Forms.Label
    Friend WithEvents tbrManualControl As System.Windows.Forms.ToolStrip
    Friend WithEvents btnBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPause As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPlay As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnForwards As System.Windows.Forms.ToolStripButton
End Class
