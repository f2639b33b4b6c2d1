Imports System.Windows.Forms

''' <summary>
''' Loads the saved slideshow settings from the current user's registry key when the window opens,
''' and writes each choice back as soon as its control changes. RegUserSetup runs first on load and
''' again after a successful registration dialog. It hides the trial panel and unlocks the manual
''' controller option. On a first run a timer flashes a start tip, and the Start button shows a
''' one-time notice before clearing the FirstRun flag. Both start paths open the show as a modal
''' dialog, which blocks this window until the show closes.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Counts tip-flash ticks. It is never reset, so the flash runs only once per form instance.
    ''' </summary>
    Public InfoTipFlashTimes As Integer

    Sub RegUserSetup()
        If RegUser() Then
            'If the user is registered...
            pnlTrial.Visible = False
            ' Moves the settings panel up into the space the trial panel used, so the form can be
            ' made shorter.
            pnlMainWindow.Top = 24
            Me.Height = 405
            chkManualController.Enabled = True
            chkManualController.Text = "Show Manual Controller"
        End If
    End Sub

    Sub EstimateRuntime()
        On Error Resume Next
        ' Multiplies seconds per scene by 40 and integer-divides by 60, dropping any remainder.
        ' For example, 5 gives 200 \ 60 = 3 minutes, and the maximum of 120 gives 4800 \ 60 = 80.
        lblSeconds.Text = "seconds. (Approximate presentation runtime: " & CStr(CLng(updTimePerScene.Value * 40) \ 60) & " minutes per loop)."
    End Sub

    Sub StartSlideshow()
        Dim newshow As New frmShow
        newshow.ShowDialog()
    End Sub

    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        ' A missing FirstRun value defaults to "true", so the notice appears on the first start.
        ' The line below then writes "false" every time. Only this button path shows the notice;
        ' mnuStart goes straight to the show.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "FirstRun", "true") = "true" Then
            MsgBox("The presentation is about to start. When you want to end it, click anywhere on the screen, or press any key." & vbCrLf & vbCrLf & "Scenes will change automatically every " & updTimePerScene.Value & " seconds. You can change this automatic change-over at any time on the 'Welcome' screen that is displayed before you run the presentation." & vbCrLf & vbCrLf & "This is a once-off information message. It will not be displayed again.", MsgBoxStyle.Information, "Welcome to Scenes of Nature")
        End If
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "FirstRun", "false")
        Call StartSlideshow()
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With errors ignored, a failing step is skipped and loading continues. For example, a
        ' stored Rate outside 2–120 makes the Value assignment throw, so the control keeps its
        ' value of 5.
        On Error Resume Next
        ' On a first run the key is made here, so the reads below get their defaults, not Nothing.
        My.Computer.Registry.CurrentUser.CreateSubKey("Software\TorreRa\Scenes of Nature\Settings")
        ' Runs before the stored manual-controller choice is applied, so the checkbox is already
        ' enabled for registered users.
        Call RegUserSetup()
        ' Any stored value other than "auto" selects crop. Setting Checked here fires the
        ' CheckedChanged handlers, which write the same value back.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "DisplayFormat", "auto") = "auto" Then
            optFormatAuto.Checked = True
        Else
            optFormatCrop.Checked = True
        End If
        ' The saved Rate is written as the control's Decimal value, which the registry stores as
        ' text, so CInt parses it back here.
        updTimePerScene.Value = CInt(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "Rate", "5"))
        Call EstimateRuntime()
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "FirstRun", "true") = "true" Then
            tmrStartPresentation.Enabled = True
        Else
            pnlStartPresentationTip.Visible = False
        End If
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "ResumeOnLastImage", "true") = "true" Then
            chkResumeOnLastImage.Checked = True
        End If
        ' The box can be ticked even while it is disabled for unregistered users.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "ShowManualController", "false") = "true" Then
            chkManualController.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Switching options fires both handlers. Only the one that becomes checked writes, so each
    ''' switch makes a single registry write.
    ''' </summary>
    Private Sub optFormatAuto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFormatAuto.CheckedChanged
        On Error Resume Next
        If optFormatAuto.Checked = True Then My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "DisplayFormat", "auto")
    End Sub

    Private Sub optFormatCrop_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFormatCrop.CheckedChanged
        On Error Resume Next
        If optFormatCrop.Checked = True Then My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "DisplayFormat", "crop")
    End Sub

    ''' <summary>
    ''' The runtime label and the stored Rate update only when focus leaves the control, not on each
    ''' arrow click.
    ''' </summary>
    Private Sub updTimePerScene_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles updTimePerScene.LostFocus
        On Error Resume Next
        Call EstimateRuntime()
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "Rate", updTimePerScene.Value)
    End Sub

    Private Sub chkResumeOnLastImage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkResumeOnLastImage.CheckedChanged
        On Error Resume Next
        If chkResumeOnLastImage.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "ResumeOnLastImage", "true")
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "ResumeOnLastImage", "false")
        End If
    End Sub

    Private Sub mnuStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStart.Click
        Call StartSlideshow()
    End Sub

    ''' <summary>
    ''' End stops the program at once, without the usual form closing events.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        End
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        On Error Resume Next
        Dim newfrmAbout As New frmAbout
        newfrmAbout.ShowDialog()
    End Sub

    Private Sub cmdBuyNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuyNow.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://store.vendor.example")
    End Sub

    Private Sub cmdRegistrationCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRegistrationCode.Click
        On Error Resume Next
        Dim newfrmRegistration As New frmRegistration
        Dim dlgRegistration As DialogResult
        dlgRegistration = newfrmRegistration.ShowDialog
        ' Only a Yes result counts as a registration. RegUser is checked again before the layout
        ' changes.
        If dlgRegistration = Windows.Forms.DialogResult.Yes Then
            'Registered...
            If RegUser() Then Call RegUserSetup()
        End If
    End Sub

    Private Sub mnuVisitWebsite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuVisitWebsite.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    ''' <summary>
    ''' Clicking a preview image checks its radio button, whose handler then saves the format.
    ''' </summary>
    Private Sub picFormatAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picFormatAuto.Click
        optFormatAuto.Checked = True
    End Sub

    Private Sub picFormatCrop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picFormatCrop.Click
        optFormatCrop.Checked = True
    End Sub

    ''' <summary>
    ''' The tip starts hidden, so tick 1 shows it, tick 2 hides it, and so on. At tick 7, about
    ''' seven seconds at the 1000 ms interval, it stays shown and the timer stops.
    ''' </summary>
    Private Sub tmrStartPresentation_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStartPresentation.Tick
        On Error Resume Next
        If pnlStartPresentationTip.Visible = True Then
            pnlStartPresentationTip.Visible = False
        Else
            pnlStartPresentationTip.Visible = True
        End If
        InfoTipFlashTimes = InfoTipFlashTimes + 1
        If InfoTipFlashTimes >= 7 Then
            pnlStartPresentationTip.Visible = True
            tmrStartPresentation.Enabled = False
        End If
    End Sub

    Private Sub chkManualController_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkManualController.CheckedChanged
        On Error Resume Next
        If chkManualController.Checked = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "ShowManualController", "true")
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "ShowManualController", "false")
        End If
    End Sub
End Class
