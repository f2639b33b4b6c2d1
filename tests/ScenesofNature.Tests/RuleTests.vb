''' <summary>The rules, branches and error paths that the jobs rest on, each from a clean Settings key.</summary>
Public Class RuleTests
    ''' <summary>
    ''' A fresh Settings key for each test, as in the job tests.
    ''' </summary>
    Public Sub New()
        ResetSettings()
    End Sub

    <Fact>
    Public Sub StartTip_ShowsOnOddTicks_AndStaysShownFromTheSeventh()
        Using main = OpenMain()
            ' Odd ticks show the tip and even ticks hide it. The seventh tick stops the timer, and
            ' because 7 is odd the tip is left shown.
            For tick = 1 To 7
                Assert.True(main.tmrStartPresentation.Enabled)
                Raise(main.tmrStartPresentation, "OnTick", EventArgs.Empty)
                Assert.Equal(tick Mod 2 = 1, main.pnlStartPresentationTip.Visible)
            Next
            Assert.False(main.tmrStartPresentation.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Show_OpensOnSceneOne_UnlessAStoredSceneBelowFortyIsResumed()
        ' Each row gives ResumeOnLastImage, LastImageID and the expected scene. Resuming from 7
        ' opens on 8, the scene after the stored one; 40 or a non-numeric value falls back to 1.
        For Each stored In {({"false", "7", 1}), ({"true", "7", 8}), ({"true", "40", 1}), ({"true", "seven", 1})}
            Store("ResumeOnLastImage", stored(0))
            Store("LastImageID", stored(1))
            Using show = OpenShow()
                Assert.Equal(stored(2), show.CurrentImageID)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ChangeImageScene_WrapsBothWays()
        Using show = OpenShow()
            ' 40 is the last scene: forward wraps to 1 and back wraps to 40, and the picture is
            ' reloaded each time.
            show.CurrentImageID = 40
            show.ChangeImageScene(True)
            Assert.Equal(1, show.CurrentImageID)
            show.ChangeImageScene(False)
            Assert.Equal(40, show.CurrentImageID)
            Assert.NotNull(show.picPhotograph.Image)
        End Using
    End Sub

    <Fact>
    Public Sub SetDisplayImageSize_FillsTheWidthAtFourByThree_OrCentresUnscaled()
        Store("DisplayFormat", "auto")
        Using show = OpenShow()
            Dim picture = show.picPhotograph, label = show.lblUnregisteredMessage
            ' In auto format the picture is as wide as the form and three quarters as tall, within
            ' 1 for integer rounding; a 1024-wide form gives 768. The picture is centred
            ' vertically, and the label is centred on the picture.
            Assert.Equal(show.Width, picture.Width)
            Assert.InRange(picture.Height, show.Width * 3 \ 4 - 1, show.Width * 3 \ 4 + 1)
            Assert.InRange(picture.Top, (show.Height - picture.Height) \ 2 - 1, (show.Height - picture.Height) \ 2 + 1)
            Assert.InRange(label.Top, picture.Top + (picture.Height - label.Height) \ 2 - 1, picture.Top + (picture.Height - label.Height) \ 2 + 1)
            ' SetDisplayImageSize rereads the format from the registry, so storing crop and
            ' calling it again switches the layout without reopening the show.
            Store("DisplayFormat", "crop")
            show.SetDisplayImageSize()
            Assert.Equal(DockStyle.Fill, picture.Dock)
            Assert.Equal(PictureBoxSizeMode.CenterImage, picture.SizeMode)
            Assert.InRange(label.Left, (show.Width - label.Width) \ 2 - 1, (show.Width - label.Width) \ 2 + 1)
        End Using
    End Sub

    <Fact>
    Public Sub Show_ClosesOnAClickAnywhere_SavingTheScene()
        Dim closers As New List(Of Action(Of frmShow)) From {
            Sub(show) Raise(show, "OnClick", EventArgs.Empty),
            Sub(show) Raise(show.picPhotograph, "OnClick", EventArgs.Empty),
            Sub(show) Raise(show.lblUnregisteredMessage, "OnClick", EventArgs.Empty)}
        For Each close In closers
            ' Resume is ticked by default, so a stored 9 opens the show on 10. Closing at once
            ' must write 10 back.
            Store("LastImageID", "9")
            Dim show = OpenShow()
            close(show)
            Assert.True(show.IsDisposed)
            Assert.Equal("10", CStr(Setting("LastImageID")))
        Next
    End Sub

    <Fact>
    Public Sub PauseStopsTheTimerThroughSteps_AndPlayRestartsIt()
        Using show = OpenShow()
            show.PausePresentation()
            Assert.True(show.btnPause.Checked)
            ' A step taken while paused must leave the timer stopped; only play starts it again.
            show.ChangeImageScene(False)
            Assert.False(show.tmrSlideControl.Enabled)
            show.PlayResumePresentation()
            Assert.False(show.btnPause.Checked)
            Assert.True(show.tmrSlideControl.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Check16DigitCode_EnablesRegisterNowOnlyWithAllFourBoxesFull()
        Using registration As New frmRegistration
            registration.Show()
            ' Lower case is turned to upper, and a three-character fourth box keeps the button
            ' off.
            EnterCode(registration, "AB12", "CD34", "EF56", "gh7")
            Assert.Equal("GH7", registration.txtSet4.Text)
            Assert.False(registration.cmdVerifyReg.Enabled)
            registration.txtSet4.Text = "GH78"
            Assert.True(registration.cmdVerifyReg.Enabled)
            ' Shortening any one box turns the button off again.
            registration.txtSet2.Text = "CD3"
            Assert.False(registration.cmdVerifyReg.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub VerifyReg_StopsAtTheFirstShortBox_SelectingAndFocusingIt()
        For shortBox = 0 To 3
            Dim messages As New List(Of String)
            Using registration As New frmRegistration
                registration.Show()
                Dim boxes = {registration.txtSet1, registration.txtSet2, registration.txtSet3, registration.txtSet4}
                ' One box gets two characters. The button is forced on so that the check inside
                ' Register Now is tested rather than the gate on the boxes.
                EnterCode(registration, Enumerable.Range(0, 4).Select(Function(i) If(i = shortBox, "AB", "AB12")).ToArray())
                registration.cmdVerifyReg.Enabled = True
                WithDialogs(Sub() registration.cmdVerifyReg.PerformClick(), Reply(DialogResult.OK, messages))
                Assert.True(boxes(shortBox).Focused)
                ' The two characters of the short box are selected, ready to be typed over.
                Assert.Equal(2, boxes(shortBox).SelectionLength)
                Assert.True(registration.pnlRegistration.Visible)
            End Using
            Assert.Equal("Registration Code: Please enter the full registration code", Assert.Single(messages))
        Next
    End Sub

    <Fact>
    Public Sub VerifyReg_RejectsAnUnacceptedCode_LeavingTheEntryPanelAlone()
        Dim messages As New List(Of String)
        Using registration As New frmRegistration
            registration.Show()
            ' Unlike the digit code used elsewhere, four full boxes of letters are refused at
            ' Register Now itself, before the licence panel shows.
            EnterCode(registration, "ABCD", "ABCD", "ABCD", "ABCD")
            WithDialogs(Sub() registration.cmdVerifyReg.PerformClick(), Reply(DialogResult.OK, messages))
            Assert.True(registration.pnlRegistration.Visible)
            Assert.False(registration.pnlLicense.Visible)
        End Using
        Assert.StartsWith("Invalid Registration Code: ", Assert.Single(messages))
    End Sub

    <Fact>
    Public Sub Registration_DeclineAsksFirst_AndEscapeClosesWithCancel()
        Using registration As New frmRegistration
            registration.Show()
            EnterCode(registration, "9265", "6254", "6285", "3913")
            registration.cmdVerifyReg.PerformClick()
            ' Decline asks first: No keeps the dialog open and Yes closes it.
            WithDialogs(Sub() registration.cmdLicenseDecline.PerformClick(), Reply(DialogResult.No))
            Assert.True(registration.Visible)
            WithDialogs(Sub() registration.cmdLicenseDecline.PerformClick(), Reply(DialogResult.Yes))
            Assert.False(registration.Visible)
        End Using
        Using registration As New frmRegistration
            registration.Show()
            ' Esc is sent through ProcessDialogKey, as a real key press would be, and must close
            ' the dialog with Cancel.
            Raise(registration, "ProcessDialogKey", Keys.Escape)
            Assert.Equal(DialogResult.Cancel, registration.DialogResult)
            Assert.False(registration.Visible)
        End Using
    End Sub
End Class
