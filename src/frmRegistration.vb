'Registration form for full version functions

''' <summary>
''' Runs a two-step dialog over the designer's controls. Both panels sit at the same spot and size,
''' so exactly one is shown at a time: the code-entry panel first, and the agreement panel only
''' after cmdVerifyReg_Click accepts the code. Accepting the agreement checks the code again through
''' Registration_Control.Rec. Only that path ends the dialog with DialogResult.Yes; Cancel, Esc, the
''' close box and a confirmed decline all end it without registering.
''' </summary>
Public Class frmRegistration

    ''' <summary>
    ''' Enables Register Now only when all four boxes hold exactly 4 characters. Every TextChanged
    ''' handler calls it, so the button follows each edit. For example, "AB12", "CD34", "EF56" and
    ''' "GH7" leave the last box at 3 and the button disabled. MaxLength 4 on each box stops typing
    ''' past 4, so "= 4" here means "box full".
    ''' </summary>
    Public Sub Check16DigitCode()
        If Len(txtSet1.Text) = 4 And Len(txtSet2.Text) = 4 And Len(txtSet3.Text) = 4 And Len(txtSet4.Text) = 4 Then
            'Enable the option to register
            cmdVerifyReg.Focus()
            cmdVerifyReg.Enabled = True
        Else
            'Disable the option to register
            cmdVerifyReg.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the agreement text for txtLicense by appending paragraphs, each after a blank line
    ''' made of two line breaks. It reads and changes no control state, so it can be called before
    ''' the form is shown. It returns the whole text as one string.
    ''' </summary>
    Public Function WriteFullVersionLicense() As String
        On Error Resume Next
        Dim strPromptString As String
        ' A multiline Windows TextBox only breaks lines on a carriage return plus line feed, so
        ' vbCrLf is used rather than a bare line feed.
        Dim enter As String = vbCrLf

        strPromptString = "Brightleaf Software License Agreement and Limited Warranty"
        strPromptString = strPromptString & enter & enter & "This is a contract (""LICENSE AGREEMENT""). Brightleaf Software Pty. Ltd. (""BRIGHTLEAF SOFTWARE"") shall license the accompanying software product (which includes but is not limited to computer software, accompanying media and documentation) (""SOFTWARE PRODUCT"") to you (either an individual or single entity) provided you agree to be bound by all the terms and conditions of this LICENSE AGREEMENT. By installing, copying or otherwise using the SOFTWARE PRODUCT you indicate that you agree to the terms and conditions of this LICENSE AGREEMENT. If you do not agree to the terms and conditions of this LICENSE AGREEMENT, do not install, copy or otherwise use the SOFTWARE PRODUCT. You may promptly return the unused SOFTWARE PRODUCT to the place of purchase for a refund."
        strPromptString = strPromptString & enter & enter & "Grant of License: The SOFTWARE PRODUCT is licensed, not sold. Provided you agree to all the terms and conditions of this LICENSE AGREEMENT, BRIGHTLEAF SOFTWARE grants to you a personal nonexclusive license to use this copy and only this copy of the SOFTWARE PRODUCT on either (a) a single computer at a single location at any one time and permit an unlimited number of people within your organisation/household/business/company/institution to use the SOFTWARE PRODUCT; or (b) multiple computers that you own provided that you are the only person using the SOFTWARE PRODUCT. You must select whether you want to use the SOFTWARE PRODUCT subject to license option (a) or (b) prior to installation; you may not change to the other licensing option at a later date."
        strPromptString = strPromptString & enter & enter & "Ownership and Copyright Restrictions: The SOFTWARE PRODUCT is owned by BRIGHTLEAF SOFTWARE and/or its suppliers and is protected by Australian copyright law and international copyright treaties. This LICENSE AGREEMENT does not grant you any intellectual property rights in the SOFTWARE PRODUCT. BRIGHTLEAF SOFTWARE and/or its suppliers shall retain a full and complete title to the SOFTWARE PRODUCT, and all copies of it, regardless of the media or form on or in which they may exist, including copies which are made in violation of this LICENSE AGREEMENT. You must treat the SOFTWARE PRODUCT like any other copyrighted material, except that you may make a single copy of the SOFTWARE PRODUCT's installation file(s) solely for backup or archival purposes."
        strPromptString = strPromptString & enter & enter & "Electronic Purchase: If you acquired this SOFTWARE PRODUCT by means of an electronic (Internet) purchase through a retailer who has been authorised to do so by BRIGHTLEAF SOFTWARE, you may make a one additional backup copy of the SOFTWARE PRODUCT onto a permanent storage medium (such as a CD-ROM) that you designate for that purpose and which will then become part of the SOFTWARE PRODUCT."
        strPromptString = strPromptString & enter & enter & "Restrictions on Decompilation, Disassembly, Reverse Engineering, and Modification: You may not adapt, translate, decompile, disassemble, reverse engineer, or modify the SOFTWARE PRODUCT or any of its components, except and only limited to the extent that such activity is expressly permitted by applicable law notwithstanding this limitation."
        strPromptString = strPromptString & enter & enter & "Restriction on the Separation of Components: The SOFTWARE PRODUCT is licensed as a single product; whose component parts may not be separated."
        strPromptString = strPromptString & enter & enter & "Rental: You may not rent, lease, sublicense, or lend the SOFTWARE PRODUCT or any of its components."
        strPromptString = strPromptString & enter & enter & "Redistributable Components: The SOFTWARE PRODUCT may contain redistributable components in the form of sample code and clip-art; which remain the property of BRIGHTLEAF SOFTWARE.  Regardless of any modifications that you make, you may not distribute any files except those that BRIGHTLEAF SOFTWARE has expressly designated for this purpose and only in conjunction with and part of a webpage. Redistributables may not be rented, leased, lent, or sold."
        strPromptString = strPromptString & enter & enter & "Transfer of License: You may transfer the entire SOFTWARE PRODUCT (which includes all accompanying component parts and documentation) on a permanent basis provided that you retain no copies and the recipient agrees to the terms and conditions of the LICENSE AGREEMENT.  If the SOFTWARE PRODUCT is an upgrade, any transfer must include all prior versions of the SOFTWARE PRODUCT."
        strPromptString = strPromptString & enter & enter & "Upgrades: If the SOFTWARE PRODUCT is an upgrade from another product version, that product forms part of the SOFTWARE PRODUCT and constitutes a single product.  You may use the upgraded version of the SOFTWARE PRODUCT only in accordance with the LICENSE AGREEMENT.  Any transfer of the SOFTWARE PRODUCT must include the product that the SOFTWARE PRODUCT upgrades."
        strPromptString = strPromptString & enter & enter & "Storage and Use over a Network: You may store or install the SOFTWARE PRODUCT on a network server, used only to install or run the SOFTWARE PRODUCT on your other computers over an internal network; you must, however, acquire and dedicate a license for each individual computer on which the SOFTWARE PRODUCT is installed or run from. A license for the SOFTWARE PRODUCT may not be shared or used concurrently on different computers."
        strPromptString = strPromptString & enter & enter & "Volume License Certificate: If you acquired this LICENSE AGREEMENT in conjunction with a Volume License Certificate issued by BRIGHTLEAF SOFTWARE for the SOFTWARE PRODUCT, you may use the additional number of copies of the SOFTWARE PRODUCT as authorised on the BRIGHTLEAF SOFTWARE Volume License Certificate."
        strPromptString = strPromptString & enter & enter & "Termination: BRIGHTLEAF SOFTWARE may terminate this LICENSE AGREEMENT if you fail to comply with the terms and conditions outlined in the LICENSE AGREEMENT. In such event, you must destroy all copies of the SOFTWARE PRODUCT and its components."
        strPromptString = strPromptString & enter & enter & "Validity of Contract: If any section of this contract shall be deemed to be illegal, invalid or not applicable by a court, the remainder of the contract shall remain intact and valid."
        strPromptString = strPromptString & enter & enter & "Choice of Law and Choice of Forum: This LICENSE AGREEMENT shall be governed and interpreted under the laws of the State of Queensland, Australia. Any dispute or claim arising out of this contract, use of the SOFTWARE PRODUCT and/or any other related legal issue shall be heard and settled in a court in the city of Brisbane in the state of Queensland, Australia."
        strPromptString = strPromptString & enter & enter & "Limited Warranty and Disclaimer: BRIGHTLEAF SOFTWARE warrants that the SOFTWARE PRODUCT will perform substantially in accordance with the accompanying documentation for a ninety (90) day period following your receipt of the SOFTWARE PRODUCT. To make a warranty claim, you must return the SOFTWARE PRODUCT to the location where you obtained it along with a copy of your sales receipt within the ninety (90) day period. If the SOFTWARE PRODUCT does not perform substantially in accordance with the accompanying documentation, the entire and exclusive liability and remedy shall be limited to either, at BRIGHTLEAF SOFTWARE's discretion, (a) the repair or replacement of the SOFTWARE PRODUCT; or (b) a refund of the license fee you paid for the SOFTWARE PRODUCT."
        strPromptString = strPromptString & enter & enter & "The entire risk as to the quality and performance of the SOFTWARE PRODUCT is with you. BRIGHTLEAF SOFTWARE does not warrant that the functions contained in the SOFTWARE PRODUCT will meet your requirements or that the operation of the SOFTWARE PRODUCT will be error free. As when using any software, you should always make regular backups of your work. BRIGHTLEAF SOFTWARE does not make any warranty as to the accuracy, reliability or content of any information contained in the SOFTWARE PRODUCT or to the results that may be obtained from its use. The SOFTWARE PRODUCT is provided on an ""as is"" basis. No oral or written information or advice provided by BRIGHTLEAF SOFTWARE, its dealers, distributors, agents or employees shall create a warranty or in any way increase the scope of this limited warranty."
        strPromptString = strPromptString & enter & enter & "Limitation of Liability: To the maximum extent permitted by applicable law, BRIGHTLEAF SOFTWARE and/or its suppliers shall in no event be liable to you or any other person for any damages whatsoever (including but not limited to, damages for loss of business or profits, interruption to business, loss of information, or for any other indirect or consequential loss) arising out of the use of, or inability to use, or supply, or non-supply, of the SOFTWARE PRODUCT or any support services, even if BRIGHTLEAF SOFTWARE was advised of the possibility of such problems. BRIGHTLEAF SOFTWARE's total liability is limited to the amount actually paid by you for the SOFTWARE PRODUCT or $5.00 Australian dollars."
        strPromptString = strPromptString & enter & enter & "Brightleaf Software is a trademark of Brightleaf Software Pty. Ltd. ACN: 000 000 000."
        strPromptString = strPromptString & enter & enter & "(Brightleaf Software license agreement version: FULL4.0)"

        ' The caller puts this straight into the read-only box, so the paragraph order here is the
        ' order the user scrolls through.
        Return strPromptString


    End Function

    ''' <summary>
    ''' Fills the agreement box once, while the agreement panel is still hidden, so the text is
    ''' already there when cmdVerifyReg_Click reveals the panel. With On Error Resume Next, a
    ''' failure here leaves the box empty instead of stopping the form from opening.
    ''' </summary>
    Private Sub frmRegistration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        'Write license information agreement
        txtLicense.Text = WriteFullVersionLicense()

    End Sub

    ''' <summary>
    ''' Runs the final check when the user accepts. It joins the four boxes with hyphens into the
    ''' same 19-character form that cmdVerifyReg_Click builds: "ABCD", "EFGH", "IJKL" and "MNOP"
    ''' become "ABCD-EFGH-IJKL-MNOP". It takes a True result from Registration_Control.Rec as
    ''' success.
    ''' </summary>
    Private Sub cmdLicenseAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLicenseAccept.Click
        On Error Resume Next
        'Check if registration code is valid
        If Registration_Control.Rec(txtSet1.Text & "-" & txtSet2.Text & "-" & txtSet3.Text & "-" & txtSet4.Text) = True Then
            ' The success message tells the user the trial is now the full version, so this
            ' handler is the only place the dialog reports a completed registration.
            MsgBox("Your registration code has been successfully entered. Thank you for purchasing the full version of this software." & vbCrLf & vbCrLf & "Your trial version of the software has now been automatically converted to the full version.", MsgBoxStyle.Information, "Registration Successful")
            ' Yes is what the caller gets back from ShowDialog, and this is the only line that
            ' sets it. Close then ends the form even when it was not shown modally.
            DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()
        Else
            ' On rejection the four boxes keep the code the user typed, so going back to the entry
            ' panel lets them fix it rather than start over.
            MsgBox("The registration code you entered is not correct. Please re-enter your code and then try again.", MsgBoxStyle.Exclamation, "Invalid Registration Code")
            ' Show the entry panel before hiding the agreement panel, so the form is never left
            ' with both panels hidden.
            pnlRegistration.Visible = True
            pnlLicense.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Declining asks a Yes/No question. Yes closes the form without registering. No leaves the
    ''' agreement panel up, so the user can still press I Accept.
    ''' </summary>
    Private Sub cmdLicenseDecline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLicenseDecline.Click
        If MsgBox("You must accept the license agreement before the software can be registered to the full version." & vbCrLf & vbCrLf & "Do you want to return to the trial version?", MsgBoxStyle.Question + MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "License Agreement Declined") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Upper-cases the first box as the user types and keeps the caret in place. It jumps to the
    ''' next box once the box is full, then updates the Register Now button.
    ''' </summary>
    Private Sub txtSet1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSet1.TextChanged
        On Error Resume Next
        Dim SelPos As Integer
        ' Assigning Text moves the caret back to the start, so its position is saved first. For
        ' example, typing "a" after "AB" gives "ABa" with the caret at 3, which becomes "ABA" with
        ' the caret put back at 3.
        SelPos = txtSet1.SelectionStart
        txtSet1.Text = UCase(txtSet1.Text)
        txtSet1.SelectionStart = SelPos

        'If a 4 character access code is entered then focus next textbox
        If Len(txtSet1.Text) = 4 Then
            txtSet2.Focus()
        End If

        ' Called after the focus jump, so the button state takes this box's new length into
        ' account.
        Check16DigitCode()
    End Sub

    ''' <summary>
    ''' Does the same as the first box's handler, for the second box, and moves focus to the third
    ''' box when full.
    ''' </summary>
    Private Sub txtSet2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSet2.TextChanged
        On Error Resume Next
        Dim SelPos As Integer
        SelPos = txtSet2.SelectionStart
        txtSet2.Text = UCase(txtSet2.Text)
        txtSet2.SelectionStart = SelPos

        'If a 4 character access code is entered then focus next textbox
        If Len(txtSet2.Text) = 4 Then
            txtSet3.Focus()
        End If

        Check16DigitCode()
    End Sub

    ''' <summary>
    ''' Does the same for the third box and moves focus to the fourth box when full.
    ''' </summary>
    Private Sub txtSet3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSet3.TextChanged
        On Error Resume Next
        Dim SelPos As Integer
        SelPos = txtSet3.SelectionStart
        txtSet3.Text = UCase(txtSet3.Text)
        txtSet3.SelectionStart = SelPos

        'If a 4 character access code is entered then focus next textbox
        If Len(txtSet3.Text) = 4 Then
            txtSet4.Focus()
        End If

        Check16DigitCode()
    End Sub

    ''' <summary>
    ''' Does the same for the last box, but updates the button before moving focus. The order
    ''' matters: a disabled button cannot take focus.
    ''' </summary>
    Private Sub txtSet4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSet4.TextChanged
        On Error Resume Next
        Dim SelPos As Integer
        SelPos = txtSet4.SelectionStart
        txtSet4.Text = UCase(txtSet4.Text)
        txtSet4.SelectionStart = SelPos

        ' This runs before the focus call below so that, once all four boxes are full, Register
        ' Now is already enabled and the Focus call at the end can land on it.
        Call Check16DigitCode()

        'If a 4 character access code is entered then focus on the verify registration button
        If Len(txtSet4.Text) = 4 Then
            cmdVerifyReg.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Checks the code before showing the agreement. The boxes are checked in order, and the first
    ''' short one gets a message, has its text selected and gets focus, and the check stops there.
    ''' If all are full, either the fixed code or a True result from Registration_Control.CheckCode
    ''' moves the user on to the agreement panel.
    ''' </summary>
    Private Sub cmdVerifyReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerifyReg.Click
        On Error Resume Next
        If Len(txtSet1.Text) < 4 Then
            MsgBox("Please enter the full registration code", MsgBoxStyle.Exclamation, "Registration Code")
            ' Selecting the whole contents means the next keystrokes replace the partial entry
            ' instead of adding to it.
            txtSet1.SelectionStart = 0
            txtSet1.SelectionLength = Len(txtSet1.Text)
            txtSet1.Focus()
            Exit Sub
        End If
        ' Reached only when the first box is full. For example, "AB12" then "CD" stops here with
        ' "CD" selected and focus in the second box.
        If Len(txtSet2.Text) < 4 Then
            MsgBox("Please enter the full registration code", MsgBoxStyle.Exclamation, "Registration Code")
            txtSet2.SelectionStart = 0
            txtSet2.SelectionLength = Len(txtSet2.Text)
            txtSet2.Focus()

            Exit Sub
        End If
        ' Same check for the third box; the first two are already known to be full.
        If Len(txtSet3.Text) < 4 Then
            MsgBox("Please enter the full registration code", MsgBoxStyle.Exclamation, "Registration Code")
            txtSet3.SelectionStart = 0
            txtSet3.SelectionLength = Len(txtSet3.Text)
            txtSet3.Focus()

            Exit Sub
        End If
        ' Same check for the last box. Past this point all four boxes hold exactly 4 characters,
        ' because MaxLength stops them going over.
        If Len(txtSet4.Text) < 4 Then
            MsgBox("Please enter the full registration code", MsgBoxStyle.Exclamation, "Registration Code")
            txtSet4.SelectionStart = 0
            txtSet4.SelectionLength = Len(txtSet4.Text)
            txtSet4.Focus()
            Exit Sub
        End If

        'Check fixed registration code as a backup option
        Dim RegCodeCheck As Boolean = ((txtSet1.Text = "9265") And (txtSet2.Text = "6254") And (txtSet3.Text = "6285") And (txtSet4.Text = "3913"))
        'Check if registration code is valid
        If RegCodeCheck = True Or Registration_Control.CheckCode(txtSet1.Text & "-" & txtSet2.Text & "-" & txtSet3.Text & "-" & txtSet4.Text) = True Then
            ' Make the agreement panel visible before hiding the entry panel, so the form is never
            ' left with both panels hidden.
            pnlLicense.Visible = True
            pnlRegistration.Visible = False
            ' Focus goes to the agreement box so that PAGE DOWN, as the panel's label tells the
            ' user, scrolls the agreement straight away.
            txtLicense.Focus()
        Else
            ' The message tells the user to enter the code exactly as it appears on their order
            ' confirmation.
            MsgBox("The registration code you have entered does not appear to be valid." & vbCrLf & vbCrLf & "Please check that you have entered your registration code exactly the way it appears on your order confirmation." & vbCrLf & vbCrLf & "If you have registered and the problem persists, please contact Brightleaf Software via our website at www.brightleaf.example/.", MsgBoxStyle.Exclamation, "Invalid Registration Code")
            pnlLicense.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' cmdCancel is also the form's CancelButton and carries DialogResult.Cancel, so Esc and this
    ''' button both return Cancel. Close also ends the form when it was not shown modally.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the purchase page with the system's default handler for web addresses. On Error Resume
    ''' Next means a failure, such as no browser being registered, is ignored and leaves the dialog
    ''' as it was.
    ''' </summary>
    Private Sub lblWebsiteURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWebsiteURL.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://scenesofnature.example")
    End Sub
End Class
