<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegistration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegistration))
        Me.pnlLicense = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmdLicenseDecline = New System.Windows.Forms.Button
        Me.cmdLicenseAccept = New System.Windows.Forms.Button
        Me.txtLicense = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.pnlRegistration = New System.Windows.Forms.Panel
        Me.lblWebsiteURL = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtSet4 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtSet3 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtSet2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtSet1 = New System.Windows.Forms.TextBox
        Me.cmdVerifyReg = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.pnlLicense.SuspendLayout()
        Me.pnlRegistration.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlLicense
        '
        Me.pnlLicense.Controls.Add(Me.Label13)
        Me.pnlLicense.Controls.Add(Me.cmdLicenseDecline)
        Me.pnlLicense.Controls.Add(Me.cmdLicenseAccept)
        Me.pnlLicense.Controls.Add(Me.txtLicense)
        Me.pnlLicense.Controls.Add(Me.Label12)
        Me.pnlLicense.Controls.Add(Me.Label11)
        Me.pnlLicense.Location = New System.Drawing.Point(0, 0)
        Me.pnlLicense.Name = "pnlLicense"
        Me.pnlLicense.Size = New System.Drawing.Size(408, 312)
        Me.pnlLicense.TabIndex = 12
        Me.pnlLicense.Visible = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 248)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(392, 32)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "If you choose 'I Decline', the product will not be registered. You must accept th" & _
            "e license agreement before you can register this product."
        '
        'cmdLicenseDecline
        '
        Me.cmdLicenseDecline.Location = New System.Drawing.Point(328, 288)
        Me.cmdLicenseDecline.Name = "cmdLicenseDecline"
        Me.cmdLicenseDecline.Size = New System.Drawing.Size(75, 23)
        Me.cmdLicenseDecline.TabIndex = 4
        Me.cmdLicenseDecline.Text = "I Decline"
        Me.cmdLicenseDecline.UseVisualStyleBackColor = True
        '
        'cmdLicenseAccept
        '
        Me.cmdLicenseAccept.Location = New System.Drawing.Point(248, 288)
        Me.cmdLicenseAccept.Name = "cmdLicenseAccept"
        Me.cmdLicenseAccept.Size = New System.Drawing.Size(75, 23)
        Me.cmdLicenseAccept.TabIndex = 3
        Me.cmdLicenseAccept.Text = "I Accept"
        Me.cmdLicenseAccept.UseVisualStyleBackColor = True
        '
        'txtLicense
        '
        Me.txtLicense.Location = New System.Drawing.Point(8, 64)
        Me.txtLicense.Multiline = True
        Me.txtLicense.Name = "txtLicense"
        Me.txtLicense.ReadOnly = True
        Me.txtLicense.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLicense.Size = New System.Drawing.Size(392, 176)
        Me.txtLicense.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(285, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Press the PAGE DOWN key to see more of the agreement."
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(392, 32)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "You must accept the following license agreement before you can activate the full " & _
            "version."
        '
        'pnlRegistration
        '
        Me.pnlRegistration.Controls.Add(Me.lblWebsiteURL)
        Me.pnlRegistration.Controls.Add(Me.Label2)
        Me.pnlRegistration.Controls.Add(Me.Label1)
        Me.pnlRegistration.Controls.Add(Me.cmdCancel)
        Me.pnlRegistration.Controls.Add(Me.Label16)
        Me.pnlRegistration.Controls.Add(Me.txtSet4)
        Me.pnlRegistration.Controls.Add(Me.Label14)
        Me.pnlRegistration.Controls.Add(Me.txtSet3)
        Me.pnlRegistration.Controls.Add(Me.Label10)
        Me.pnlRegistration.Controls.Add(Me.txtSet2)
        Me.pnlRegistration.Controls.Add(Me.Label9)
        Me.pnlRegistration.Controls.Add(Me.txtSet1)
        Me.pnlRegistration.Controls.Add(Me.cmdVerifyReg)
        Me.pnlRegistration.Controls.Add(Me.Label8)
        Me.pnlRegistration.Location = New System.Drawing.Point(0, 0)
        Me.pnlRegistration.Name = "pnlRegistration"
        Me.pnlRegistration.Size = New System.Drawing.Size(408, 312)
        Me.pnlRegistration.TabIndex = 13
        '
        'lblWebsiteURL
        '
        Me.lblWebsiteURL.AutoSize = True
        Me.lblWebsiteURL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWebsiteURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebsiteURL.ForeColor = System.Drawing.Color.Blue
        Me.lblWebsiteURL.Location = New System.Drawing.Point(160, 56)
        Me.lblWebsiteURL.Name = "lblWebsiteURL"
        Me.lblWebsiteURL.Size = New System.Drawing.Size(239, 13)
        Me.lblWebsiteURL.TabIndex = 15
        Me.lblWebsiteURL.Text = "http://www.scenesofnature.example"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "1. Purchase the full version at "
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(392, 32)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Thank you for choosing to register the full version of this software. Activating " & _
            "this software to the full version is easy!"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(336, 272)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(64, 24)
        Me.cmdCancel.TabIndex = 12
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(93, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Registration code:"
        '
        'txtSet4
        '
        Me.txtSet4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSet4.Location = New System.Drawing.Point(336, 136)
        Me.txtSet4.MaxLength = 4
        Me.txtSet4.Name = "txtSet4"
        Me.txtSet4.Size = New System.Drawing.Size(48, 20)
        Me.txtSet4.TabIndex = 10
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(320, 136)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 18)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "-"
        '
        'txtSet3
        '
        Me.txtSet3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSet3.Location = New System.Drawing.Point(264, 136)
        Me.txtSet3.MaxLength = 4
        Me.txtSet3.Name = "txtSet3"
        Me.txtSet3.Size = New System.Drawing.Size(48, 20)
        Me.txtSet3.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(248, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 18)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "-"
        '
        'txtSet2
        '
        Me.txtSet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSet2.Location = New System.Drawing.Point(192, 136)
        Me.txtSet2.MaxLength = 4
        Me.txtSet2.Name = "txtSet2"
        Me.txtSet2.Size = New System.Drawing.Size(48, 20)
        Me.txtSet2.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(168, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 18)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "-"
        '
        'txtSet1
        '
        Me.txtSet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSet1.Location = New System.Drawing.Point(112, 136)
        Me.txtSet1.MaxLength = 4
        Me.txtSet1.Name = "txtSet1"
        Me.txtSet1.Size = New System.Drawing.Size(48, 20)
        Me.txtSet1.TabIndex = 4
        '
        'cmdVerifyReg
        '
        Me.cmdVerifyReg.Enabled = False
        Me.cmdVerifyReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerifyReg.Location = New System.Drawing.Point(112, 168)
        Me.cmdVerifyReg.Name = "cmdVerifyReg"
        Me.cmdVerifyReg.Size = New System.Drawing.Size(104, 23)
        Me.cmdVerifyReg.TabIndex = 11
        Me.cmdVerifyReg.Text = "Register Now"
        Me.cmdVerifyReg.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(376, 40)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "2. Enter the registration code you received upon completion of your order into the" & _
            " boxes below, then click the 'Register Now' button."
        '
        'frmRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(407, 312)
        Me.Controls.Add(Me.pnlRegistration)
        Me.Controls.Add(Me.pnlLicense)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRegistration"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scenes of Nature Registration"
        Me.pnlLicense.ResumeLayout(False)
        Me.pnlLicense.PerformLayout()
        Me.pnlRegistration.ResumeLayout(False)
        Me.pnlRegistration.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlLicense As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmdLicenseDecline As System.Windows.Forms.Button
    Friend WithEvents cmdLicenseAccept As System.Windows.Forms.Button
    Friend WithEvents txtLicense As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents pnlRegistration As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtSet4 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtSet3 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSet2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtSet1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdVerifyReg As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblWebsiteURL As System.Windows.Forms.Label
End Class
