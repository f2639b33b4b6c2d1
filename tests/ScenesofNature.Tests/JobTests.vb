''' <summary>One test a job of the program, each from a clean Settings key.</summary>
Public Class JobTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this wipe runs before every test and each one
    ''' starts from the program's defaults: no FirstRun value, a 5-second rate and auto format.
    ''' </summary>
    Public Sub New()
        ResetSettings()
    End Sub

    <Fact>
    Public Sub Start_OpensTheMainWindowWithTrialPanelAndDefaults()
        ' CheckCode refuses this stored code when RegUser reads it back, so the window must still
        ' open as the trial.
        Store("RegistrationCode", "9265-6254-6285-3913")
        ' This is the My.Forms default instance, not the fresh form that OpenMain makes; the
        ' Finally clears it so the next access builds a new one instead of reusing this shown
        ' window.
        Dim main = Scenes_of_Nature.My.MyProject.Forms.frmMain
        main.Show()
        Try
            Assert.True(main.pnlTrial.Visible)
            ' 40 scenes at the default 5 seconds is 200 seconds, shown as 3 whole minutes.
            Assert.Contains("3 minutes per loop", main.lblSeconds.Text)
            Assert.True(main.optFormatAuto.Checked)
            Assert.True(main.chkResumeOnLastImage.Checked)
        Finally
            Scenes_of_Nature.My.MyProject.Forms.frmMain = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' The test needs an X display and xdotool, and drives the real executable rather than forms
    ''' created in the test process.
    ''' </summary>
    <Fact>
    Public Sub Program_StartsFromItsExe_AndFileExitEndsIt()
        ' The exe beside the tests, not the shadow copy that the test runner loads.
        Dim program = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ScenesofNature.exe") & """")
        ' Clicks File, then its Exit item, in the program's own window.
        Dim clicks = Process.Start(New ProcessStartInfo("xdotool", "search --sync --onlyvisible --name ""^Scenes of Nature$"" sleep 1 mousemove --window %1 29 14 click 1 sleep 0.5 mousemove --window %1 62 68 click 1") With {.UseShellExecute = False})
        Try
            ' xdotool's --sync waits for the window, and the two clicks hit fixed pixel positions
            ' inside it. Exit code 0 after File, Exit means a normal shutdown rather than a kill.
            Assert.True(clicks.WaitForExit(30000))
            Assert.True(program.WaitForExit(10000))
            Assert.Equal(0, program.ExitCode)
        Finally
            ' Leftover processes are killed so that a later search by window name cannot find a
            ' stale window.
            If Not clicks.HasExited Then clicks.Kill()
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub DisplayFormat_IsSavedAndSelectedAgainAfterRestart()
        ' The setting is read only after disposal, so it passes whether the form writes it on the
        ' click or on closing.
        Using main = OpenMain()
            ' A click on the picture beside the option must select crop as well.
            Raise(main.picFormatCrop, "OnClick", EventArgs.Empty)
            Assert.True(main.optFormatCrop.Checked)
        End Using
        Assert.Equal("crop", Setting("DisplayFormat"))
        Using main = OpenMain()
            Assert.True(main.optFormatCrop.Checked)
            ' Switching back in a second instance shows that auto is written too, in lower case.
            main.optFormatAuto.PerformClick()
        End Using
        Assert.Equal("auto", Setting("DisplayFormat"))
    End Sub

    <Fact>
    Public Sub TimePerScene_IsSavedOnLeavingTheBoxAndReadBack()
        Using main = OpenMain()
            ' Setting Value does not save it; the save happens on leaving the box, which the test
            ' must raise by hand because focus never moves.
            main.updTimePerScene.Value = 10
            Raise(main.updTimePerScene, "OnLostFocus", EventArgs.Empty)
            ' 40 scenes at 10 seconds is 400 seconds, shown as 6 minutes.
            Assert.Contains("6 minutes per loop", main.lblSeconds.Text)
        End Using
        Assert.Equal("10", Setting("Rate"))
        Using main = OpenMain()
            Assert.Equal(10D, main.updTimePerScene.Value)
        End Using
        ' A stored rate of 121 is not taken up; the box falls back to 5, the same rate a clean key
        ' gives.
        Store("Rate", "121")
        Using main = OpenMain()
            Assert.Equal(5D, main.updTimePerScene.Value)
        End Using
    End Sub

    <Fact>
    Public Sub ResumeTick_IsSavedAndAsLeftAfterRestart()
        Using main = OpenMain()
            ' Unlike the time box, changing the tick in code is enough for it to be stored, as
            ' "false".
            main.chkResumeOnLastImage.Checked = False
        End Using
        Using main = OpenMain()
            Assert.False(main.chkResumeOnLastImage.Checked)
        End Using
        Assert.Equal("false", Setting("ResumeOnLastImage"))
    End Sub

    <Fact>
    Public Sub StartTip_FlashesOnlyWhileFirstRun()
        Using main = OpenMain()
            Assert.True(main.tmrStartPresentation.Enabled)
        End Using
        ' "false" is the form in which the start button writes this value too.
        Store("FirstRun", "false")
        Using main = OpenMain()
            Assert.False(main.tmrStartPresentation.Enabled)
            Assert.False(main.pnlStartPresentationTip.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub StartButton_ShowsTheNoticeOnceThenTheShowAsADialog()
        Dim notices As New List(Of String)
        Using main = OpenMain()
            ' The first click opens the notice, answered with OK, and then the modal show, which
            ' CloseShow closes; the steps must match that order.
            WithDialogs(Sub() main.cmdStart.PerformClick(), Reply(DialogResult.OK, notices), AddressOf CloseShow)
            ' Because the first click cleared FirstRun, the second click gets only the show. A
            ' second notice would fail as an unexpected window.
            Assert.Equal("false", Setting("FirstRun"))
            WithDialogs(Sub() main.cmdStart.PerformClick(), AddressOf CloseShow)
        End Using
        ' The notice quotes the default 5-second rate.
        Assert.Contains("every 5 seconds", Assert.Single(notices))
    End Sub

    <Fact>
    Public Sub FileStartPresentation_OpensTheShowAtOnce()
        Using main = OpenMain()
            ' With a clean key this is still a first run, yet the menu item goes straight to the
            ' show with no notice.
            WithDialogs(Sub() main.mnuStart.PerformClick(), AddressOf CloseShow)
        End Using
    End Sub

    <Fact>
    Public Sub Show_StepsThroughScenesAtTheRateAndSavesTheSceneOnAKey()
        ' The interval is the rate in seconds times 1000, so 3 gives 3000 ms.
        Store("Rate", "3")
        Dim show = OpenShow()
        Assert.Equal(1, show.CurrentImageID)
        Assert.NotNull(show.picPhotograph.Image)
        Assert.Equal(3000, show.tmrSlideControl.Interval)
        ' The label shows because CheckCode refuses every code.
        Assert.True(show.lblUnregisteredMessage.Visible)
        Raise(show.tmrSlideControl, "OnTick", EventArgs.Empty)
        Assert.Equal(2, show.CurrentImageID)
        ' Space closes the show and stores the scene it was on, 2. CStr is used because Setting
        ' returns an Object.
        Raise(show, "OnKeyDown", New KeyEventArgs(Keys.Space))
        Assert.True(show.IsDisposed)
        Assert.Equal("2", CStr(Setting("LastImageID")))
    End Sub

    <Fact>
    Public Sub ManualController_StaysHiddenAndDisabledInTheTrial()
        ' Even with the wish stored as true, the trial keeps the tick disabled and the toolbar
        ' hidden.
        Store("ShowManualController", "true")
        Using main = OpenMain()
            Assert.False(main.chkManualController.Enabled)
        End Using
        Using show = OpenShow()
            Assert.False(show.tbrManualControl.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub About_ShowsVersionAndTrialSuffix_AndOkCloses()
        Using main = OpenMain()
            WithDialogs(Sub() main.mnuAbout.PerformClick(),
                        Sub(form)
                            Dim about = DirectCast(form, frmAbout)
                            ' The version must be four dotted numbers.
                            Assert.Matches("^Version \d+\.\d+\.\d+\.\d+$", about.lblProductVersion.Text)
                            Assert.EndsWith(" (Trial Version)", about.lblApplicationName.Text)
                            about.cmdOK.PerformClick()
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub WebLinks_IgnoreAHostThatCannotOpenThem()
        Using main = OpenMain()
            ' Nothing here catches exceptions, so any error raised while opening a link fails the
            ' test; the forms must also stay open.
            main.cmdBuyNow.PerformClick()
            main.mnuVisitWebsite.PerformClick()
        End Using
        Using about As New frmAbout, registration As New frmRegistration
            about.Show()
            registration.Show()
            Raise(about.lblAuroraSite, "OnClick", EventArgs.Empty)
            Raise(registration.lblWebsiteURL, "OnClick", EventArgs.Empty)
            Assert.True(about.Visible And registration.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub RegistrationDialog_TakesTheCode_ButRecRefusesIt()
        Dim messages As New List(Of String)
        Using main = OpenMain()
            ' The inner WithDialogs runs inside this step while the registration dialog is still
            ' open, so message boxes are taken in turn.
            WithDialogs(Sub() main.cmdRegistrationCode.PerformClick(),
                        Sub(form)
                            Dim registration = DirectCast(form, frmRegistration)
                            registration.txtSet1.Text = "9265"
                            ' Filling the first box with four characters moves focus to the next
                            ' box.
                            Assert.True(registration.txtSet2.Focused)
                            registration.txtSet2.Text = "6254"
                            registration.txtSet3.Text = "6285"
                            Assert.False(registration.cmdVerifyReg.Enabled)
                            registration.txtSet4.Text = "3913"
                            registration.cmdVerifyReg.PerformClick()
                            ' This code gets past Register Now to the licence panel; the code is
                            ' only refused after the licence is accepted.
                            Assert.True(registration.pnlLicense.Visible)
                            Assert.False(registration.pnlRegistration.Visible)
                            Assert.Contains("LICENSE AGREEMENT", registration.txtLicense.Text)
                            ' Accepting calls the check, which refuses the code. One "not correct"
                            ' message follows, and the entry panel comes back.
                            WithDialogs(Sub() registration.cmdLicenseAccept.PerformClick(), Reply(DialogResult.OK, messages))
                            Assert.True(registration.pnlRegistration.Visible)
                            Assert.False(registration.pnlLicense.Visible)
                            registration.cmdCancel.PerformClick()
                            ' Cancel ends the modal dialog, which lets the outer step return.
                            Assert.Equal(DialogResult.Cancel, registration.DialogResult)
                        End Sub)
            Assert.True(main.pnlTrial.Visible)
        End Using
        Assert.Contains("not correct", Assert.Single(messages))
    End Sub

    <Fact>
    Public Sub LicenceCheck_AcceptsNoCodeAndRecordsNone()
        ' The check refuses the code, Rec records nothing, and the same value written in by hand
        ' does not register the user either.
        Assert.False(Registration_Control.CheckCode("9265-6254-6285-3913"))
        Assert.False(Registration_Control.Rec("9265-6254-6285-3913"))
        Assert.Null(Setting("RegistrationCode"))
        Store("RegistrationCode", "9265-6254-6285-3913")
        Assert.False(Registration_Control.RegUser())
    End Sub
End Class
