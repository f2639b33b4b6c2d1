<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cmdStart = New System.Windows.Forms.Button
        Me.grpDisplayFormat = New System.Windows.Forms.GroupBox
        Me.lblHeadingFormatCrop = New System.Windows.Forms.Label
        Me.lblHeadingFormatAuto = New System.Windows.Forms.Label
        Me.optFormatCrop = New System.Windows.Forms.RadioButton
        Me.lblDescriptionFormatCrop = New System.Windows.Forms.Label
        Me.lblDescriptionFormatAuto = New System.Windows.Forms.Label
        Me.picFormatCrop = New System.Windows.Forms.PictureBox
        Me.picFormatAuto = New System.Windows.Forms.PictureBox
        Me.optFormatAuto = New System.Windows.Forms.RadioButton
        Me.grpGeneralSettings = New System.Windows.Forms.GroupBox
        Me.chkManualController = New System.Windows.Forms.CheckBox
        Me.chkResumeOnLastImage = New System.Windows.Forms.CheckBox
        Me.lblSeconds = New System.Windows.Forms.Label
        Me.updTimePerScene = New System.Windows.Forms.NumericUpDown
        Me.lblTimePerScene = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuStart = New System.Windows.Forms.ToolStripMenuItem
        Me.sepMenuExit = New System.Windows.Forms.ToolStripSeparator
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.sepMenuWebsite = New System.Windows.Forms.ToolStripSeparator
        Me.mnuVisitWebsite = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdBuyNow = New System.Windows.Forms.Button
        Me.pnlMainWindow = New System.Windows.Forms.Panel
        Me.pnlStartPresentationTip = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.picDivider = New System.Windows.Forms.PictureBox
        Me.pnlTrial = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdRegistrationCode = New System.Windows.Forms.Button
        Me.tmrStartPresentation = New System.Windows.Forms.Timer(Me.components)
        Me.grpDisplayFormat.SuspendLayout()
        CType(Me.picFormatCrop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFormatAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGeneralSettings.SuspendLayout()
        CType(Me.updTimePerScene, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlMainWindow.SuspendLayout()
        Me.pnlStartPresentationTip.SuspendLayout()
        CType(Me.picDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTrial.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdStart
        '
        Me.cmdStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStart.Location = New System.Drawing.Point(392, 296)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(147, 31)
        Me.cmdStart.TabIndex = 3
        Me.cmdStart.Text = "Start Presentation"
        Me.cmdStart.UseVisualStyleBackColor = True
        '
        'grpDisplayFormat
        '
        Me.grpDisplayFormat.Controls.Add(Me.lblHeadingFormatCrop)
        Me.grpDisplayFormat.Controls.Add(Me.lblHeadingFormatAuto)
        Me.grpDisplayFormat.Controls.Add(Me.optFormatCrop)
        Me.grpDisplayFormat.Controls.Add(Me.lblDescriptionFormatCrop)
        Me.grpDisplayFormat.Controls.Add(Me.lblDescriptionFormatAuto)
        Me.grpDisplayFormat.Controls.Add(Me.picFormatCrop)
        Me.grpDisplayFormat.Controls.Add(Me.picFormatAuto)
        Me.grpDisplayFormat.Controls.Add(Me.optFormatAuto)
        Me.grpDisplayFormat.Location = New System.Drawing.Point(56, 8)
        Me.grpDisplayFormat.Name = "grpDisplayFormat"
        Me.grpDisplayFormat.Size = New System.Drawing.Size(488, 200)
        Me.grpDisplayFormat.TabIndex = 1
        Me.grpDisplayFormat.TabStop = False
        Me.grpDisplayFormat.Text = "Display Format"
        '
        'lblHeadingFormatCrop
        '
        Me.lblHeadingFormatCrop.AutoSize = True
        Me.lblHeadingFormatCrop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeadingFormatCrop.Location = New System.Drawing.Point(280, 128)
        Me.lblHeadingFormatCrop.Name = "lblHeadingFormatCrop"
        Me.lblHeadingFormatCrop.Size = New System.Drawing.Size(75, 13)
        Me.lblHeadingFormatCrop.TabIndex = 4
        Me.lblHeadingFormatCrop.Text = "No Resizing"
        '
        'lblHeadingFormatAuto
        '
        Me.lblHeadingFormatAuto.AutoSize = True
        Me.lblHeadingFormatAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeadingFormatAuto.Location = New System.Drawing.Point(16, 128)
        Me.lblHeadingFormatAuto.Name = "lblHeadingFormatAuto"
        Me.lblHeadingFormatAuto.Size = New System.Drawing.Size(205, 13)
        Me.lblHeadingFormatAuto.TabIndex = 1
        Me.lblHeadingFormatAuto.Text = "Automatic Resizing (recommended)"
        '
        'optFormatCrop
        '
        Me.optFormatCrop.AutoSize = True
        Me.optFormatCrop.Location = New System.Drawing.Point(280, 64)
        Me.optFormatCrop.Name = "optFormatCrop"
        Me.optFormatCrop.Size = New System.Drawing.Size(14, 13)
        Me.optFormatCrop.TabIndex = 3
        Me.optFormatCrop.TabStop = True
        Me.optFormatCrop.UseVisualStyleBackColor = True
        '
        'lblDescriptionFormatCrop
        '
        Me.lblDescriptionFormatCrop.Location = New System.Drawing.Point(280, 144)
        Me.lblDescriptionFormatCrop.Name = "lblDescriptionFormatCrop"
        Me.lblDescriptionFormatCrop.Size = New System.Drawing.Size(200, 40)
        Me.lblDescriptionFormatCrop.TabIndex = 5
        Me.lblDescriptionFormatCrop.Text = "Images are not resized. Edges of images may be hidden. This setting is not suita" & _
            "ble for smaller screens."
        '
        'lblDescriptionFormatAuto
        '
        Me.lblDescriptionFormatAuto.Location = New System.Drawing.Point(16, 144)
        Me.lblDescriptionFormatAuto.Name = "lblDescriptionFormatAuto"
        Me.lblDescriptionFormatAuto.Size = New System.Drawing.Size(208, 40)
        Me.lblDescriptionFormatAuto.TabIndex = 2
        Me.lblDescriptionFormatAuto.Text = "Displays entire images. A wide-screen format is automatically used if required. T" & _
            "his setting is recommended."
        '
        'picFormatCrop
        '
        Me.picFormatCrop.Image = CType(resources.GetObject("picFormatCrop.Image"), System.Drawing.Image)
        Me.picFormatCrop.Location = New System.Drawing.Point(304, 24)
        Me.picFormatCrop.Name = "picFormatCrop"
        Me.picFormatCrop.Size = New System.Drawing.Size(132, 100)
        Me.picFormatCrop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picFormatCrop.TabIndex = 2
        Me.picFormatCrop.TabStop = False
        '
        'picFormatAuto
        '
        Me.picFormatAuto.Image = CType(resources.GetObject("picFormatAuto.Image"), System.Drawing.Image)
        Me.picFormatAuto.Location = New System.Drawing.Point(40, 24)
        Me.picFormatAuto.Name = "picFormatAuto"
        Me.picFormatAuto.Size = New System.Drawing.Size(120, 100)
        Me.picFormatAuto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picFormatAuto.TabIndex = 1
        Me.picFormatAuto.TabStop = False
        '
        'optFormatAuto
        '
        Me.optFormatAuto.AutoSize = True
        Me.optFormatAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFormatAuto.Location = New System.Drawing.Point(16, 64)
        Me.optFormatAuto.Name = "optFormatAuto"
        Me.optFormatAuto.Size = New System.Drawing.Size(14, 13)
        Me.optFormatAuto.TabIndex = 0
        Me.optFormatAuto.TabStop = True
        Me.optFormatAuto.UseVisualStyleBackColor = True
        '
        'grpGeneralSettings
        '
        Me.grpGeneralSettings.Controls.Add(Me.chkManualController)
        Me.grpGeneralSettings.Controls.Add(Me.chkResumeOnLastImage)
        Me.grpGeneralSettings.Controls.Add(Me.lblSeconds)
        Me.grpGeneralSettings.Controls.Add(Me.updTimePerScene)
        Me.grpGeneralSettings.Controls.Add(Me.lblTimePerScene)
        Me.grpGeneralSettings.Location = New System.Drawing.Point(56, 216)
        Me.grpGeneralSettings.Name = "grpGeneralSettings"
        Me.grpGeneralSettings.Size = New System.Drawing.Size(488, 72)
        Me.grpGeneralSettings.TabIndex = 2
        Me.grpGeneralSettings.TabStop = False
        Me.grpGeneralSettings.Text = "General Settings"
        '
        'chkManualController
        '
        Me.chkManualController.AutoSize = True
        Me.chkManualController.Enabled = False
        Me.chkManualController.Location = New System.Drawing.Point(256, 48)
        Me.chkManualController.Name = "chkManualController"
        Me.chkManualController.Size = New System.Drawing.Size(222, 17)
        Me.chkManualController.TabIndex = 4
        Me.chkManualController.Text = "Show Manual Controller (Full version only)"
        Me.chkManualController.UseVisualStyleBackColor = True
        '
        'chkResumeOnLastImage
        '
        Me.chkResumeOnLastImage.AutoSize = True
        Me.chkResumeOnLastImage.Location = New System.Drawing.Point(8, 48)
        Me.chkResumeOnLastImage.Name = "chkResumeOnLastImage"
        Me.chkResumeOnLastImage.Size = New System.Drawing.Size(238, 17)
        Me.chkResumeOnLastImage.TabIndex = 3
        Me.chkResumeOnLastImage.Text = "Resume sequence from last image on restart."
        Me.chkResumeOnLastImage.UseVisualStyleBackColor = True
        '
        'lblSeconds
        '
        Me.lblSeconds.AutoSize = True
        Me.lblSeconds.Location = New System.Drawing.Point(168, 24)
        Me.lblSeconds.Name = "lblSeconds"
        Me.lblSeconds.Size = New System.Drawing.Size(50, 13)
        Me.lblSeconds.TabIndex = 2
        Me.lblSeconds.Text = "seconds."
        '
        'updTimePerScene
        '
        Me.updTimePerScene.Location = New System.Drawing.Point(120, 24)
        Me.updTimePerScene.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.updTimePerScene.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.updTimePerScene.Name = "updTimePerScene"
        Me.updTimePerScene.Size = New System.Drawing.Size(48, 20)
        Me.updTimePerScene.TabIndex = 1
        Me.updTimePerScene.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblTimePerScene
        '
        Me.lblTimePerScene.AutoSize = True
        Me.lblTimePerScene.Location = New System.Drawing.Point(8, 24)
        Me.lblTimePerScene.Name = "lblTimePerScene"
        Me.lblTimePerScene.Size = New System.Drawing.Size(107, 13)
        Me.lblTimePerScene.TabIndex = 0
        Me.lblTimePerScene.Text = "Time for each scene:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(536, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Welcome to the trial version of Scenes of Nature. You can use this trial software" & _
            " for an unlimited time, but an 'Unregistered Trial Version' message will be disp" & _
            "layed until you buy the full version."
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(550, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuStart, Me.sepMenuExit, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuStart
        '
        Me.mnuStart.Name = "mnuStart"
        Me.mnuStart.Size = New System.Drawing.Size(185, 22)
        Me.mnuStart.Text = "&Start Presentation..."
        '
        'sepMenuExit
        '
        Me.sepMenuExit.Name = "sepMenuExit"
        Me.sepMenuExit.Size = New System.Drawing.Size(182, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(185, 22)
        Me.mnuExit.Text = "E&xit"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout, Me.sepMenuWebsite, Me.mnuVisitWebsite})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(238, 22)
        Me.mnuAbout.Text = "&About..."
        '
        'sepMenuWebsite
        '
        Me.sepMenuWebsite.Name = "sepMenuWebsite"
        Me.sepMenuWebsite.Size = New System.Drawing.Size(235, 6)
        '
        'mnuVisitWebsite
        '
        Me.mnuVisitWebsite.Name = "mnuVisitWebsite"
        Me.mnuVisitWebsite.Size = New System.Drawing.Size(238, 22)
        Me.mnuVisitWebsite.Text = "Visit the TorreRa Website..."
        '
        'cmdBuyNow
        '
        Me.cmdBuyNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBuyNow.Location = New System.Drawing.Point(104, 96)
        Me.cmdBuyNow.Name = "cmdBuyNow"
        Me.cmdBuyNow.Size = New System.Drawing.Size(96, 31)
        Me.cmdBuyNow.TabIndex = 2
        Me.cmdBuyNow.Text = "Buy Now"
        Me.cmdBuyNow.UseVisualStyleBackColor = True
        '
        'pnlMainWindow
        '
        Me.pnlMainWindow.Controls.Add(Me.pnlStartPresentationTip)
        Me.pnlMainWindow.Controls.Add(Me.picDivider)
        Me.pnlMainWindow.Controls.Add(Me.cmdStart)
        Me.pnlMainWindow.Controls.Add(Me.grpDisplayFormat)
        Me.pnlMainWindow.Controls.Add(Me.grpGeneralSettings)
        Me.pnlMainWindow.Location = New System.Drawing.Point(0, 160)
        Me.pnlMainWindow.Name = "pnlMainWindow"
        Me.pnlMainWindow.Size = New System.Drawing.Size(552, 384)
        Me.pnlMainWindow.TabIndex = 6
        '
        'pnlStartPresentationTip
        '
        Me.pnlStartPresentationTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlStartPresentationTip.Controls.Add(Me.Label3)
        Me.pnlStartPresentationTip.Location = New System.Drawing.Point(88, 299)
        Me.pnlStartPresentationTip.Name = "pnlStartPresentationTip"
        Me.pnlStartPresentationTip.Size = New System.Drawing.Size(296, 25)
        Me.pnlStartPresentationTip.TabIndex = 3
        Me.pnlStartPresentationTip.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(296, 25)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Click the 'Start Presentation' button to begin >>"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picDivider
        '
        Me.picDivider.Image = CType(resources.GetObject("picDivider.Image"), System.Drawing.Image)
        Me.picDivider.Location = New System.Drawing.Point(0, -8)
        Me.picDivider.Name = "picDivider"
        Me.picDivider.Size = New System.Drawing.Size(48, 416)
        Me.picDivider.TabIndex = 1
        Me.picDivider.TabStop = False
        '
        'pnlTrial
        '
        Me.pnlTrial.BackColor = System.Drawing.Color.Moccasin
        Me.pnlTrial.Controls.Add(Me.Label2)
        Me.pnlTrial.Controls.Add(Me.cmdRegistrationCode)
        Me.pnlTrial.Controls.Add(Me.Label1)
        Me.pnlTrial.Controls.Add(Me.cmdBuyNow)
        Me.pnlTrial.Location = New System.Drawing.Point(0, 24)
        Me.pnlTrial.Name = "pnlTrial"
        Me.pnlTrial.Size = New System.Drawing.Size(552, 136)
        Me.pnlTrial.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(536, 40)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Once you buy the full version, all trial messages are removed from the software. " & _
            "In the full version, you can also optionally control the presentation manually, " & _
            "including pausing scenes."
        '
        'cmdRegistrationCode
        '
        Me.cmdRegistrationCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegistrationCode.Location = New System.Drawing.Point(208, 96)
        Me.cmdRegistrationCode.Name = "cmdRegistrationCode"
        Me.cmdRegistrationCode.Size = New System.Drawing.Size(216, 31)
        Me.cmdRegistrationCode.TabIndex = 3
        Me.cmdRegistrationCode.Text = "Enter Registration Details"
        Me.cmdRegistrationCode.UseVisualStyleBackColor = True
        '
        'tmrStartPresentation
        '
        Me.tmrStartPresentation.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(550, 501)
        Me.Controls.Add(Me.pnlTrial)
        Me.Controls.Add(Me.pnlMainWindow)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scenes of Nature"
        Me.grpDisplayFormat.ResumeLayout(False)
        Me.grpDisplayFormat.PerformLayout()
        CType(Me.picFormatCrop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFormatAuto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGeneralSettings.ResumeLayout(False)
        Me.grpGeneralSettings.PerformLayout()
        CType(Me.updTimePerScene, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlMainWindow.ResumeLayout(False)
        Me.pnlStartPresentationTip.ResumeLayout(False)
        CType(Me.picDivider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTrial.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents picDivider As System.Windows.Forms.PictureBox
    Friend WithEvents grpDisplayFormat As System.Windows.Forms.GroupBox
    Friend WithEvents picFormatCrop As System.Windows.Forms.PictureBox
    Friend WithEvents picFormatAuto As System.Windows.Forms.PictureBox
    Friend WithEvents optFormatAuto As System.Windows.Forms.RadioButton
    Friend WithEvents lblDescriptionFormatCrop As System.Windows.Forms.Label
    Friend WithEvents lblDescriptionFormatAuto As System.Windows.Forms.Label
    Friend WithEvents lblHeadingFormatCrop As System.Windows.Forms.Label
    Friend WithEvents lblHeadingFormatAuto As System.Windows.Forms.Label
    Friend WithEvents optFormatCrop As System.Windows.Forms.RadioButton
    Friend WithEvents grpGeneralSettings As System.Windows.Forms.GroupBox
    Friend WithEvents updTimePerScene As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTimePerScene As System.Windows.Forms.Label
    Friend WithEvents lblSeconds As System.Windows.Forms.Label
    Friend WithEvents chkResumeOnLastImage As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepMenuExit As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdBuyNow As System.Windows.Forms.Button
    Friend WithEvents pnlMainWindow As System.Windows.Forms.Panel
    Friend WithEvents pnlTrial As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdRegistrationCode As System.Windows.Forms.Button
    Friend WithEvents sepMenuWebsite As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuVisitWebsite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlStartPresentationTip As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tmrStartPresentation As System.Windows.Forms.Timer
    Friend WithEvents chkManualController As System.Windows.Forms.CheckBox

End Class
