Public Class frmShow

    ''' <summary>
    ''' Index of the photo on screen, kept in 1 to 40 by ChangeImageScene. FormClosing saves it to
    ''' the registry, and Load reads it back. Load advances it once before showing anything, so a
    ''' saved 7 resumes on photo 8.
    ''' </summary>
    Public CurrentImageID As Integer
    ''' <summary>
    ''' When True, ChangeImageScene leaves the timer off, so manual stepping does not restart the
    ''' slideshow.
    ''' </summary>
    Public IsPaused As Boolean

    ''' <summary>
    ''' Checks btnPause so the toolbar shows the paused state even when pausing comes from Back or
    ''' Next rather than from the button itself.
    ''' </summary>
    Public Sub PausePresentation()
        IsPaused = True
        tmrSlideControl.Enabled = False
        btnPause.Checked = True
    End Sub

    ''' <summary>
    ''' Clearing IsPaused matters as much as enabling the timer, because each later ChangeImageScene
    ''' re-enables the timer only while IsPaused is False.
    ''' </summary>
    Public Sub PlayResumePresentation()
        IsPaused = False
        tmrSlideControl.Enabled = True
        btnPause.Checked = False
    End Sub

    ''' <summary>
    ''' The "auto" setting stretches the photo to the full form width at the 2048x1536 (4:3) ratio
    ''' and centres it vertically. Any other value shows the image unscaled in the middle of a
    ''' form-filling box. In both cases the trial label is recentred over the picture area. If the
    ''' Settings key is absent, GetValue returns Nothing, which does not equal "auto", so the
    ''' centred branch runs.
    ''' </summary>
    Public Sub SetDisplayImageSize()
        On Error GoTo CentreUnscaled
        Dim ImageWidth As Integer = 2048
        Dim ImageHeight As Integer = 1536
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "DisplayFormat", "auto") = "auto" Then
            picPhotograph.Left = 0
            picPhotograph.Width = Me.Width
            picPhotograph.Height = ImageHeight / (ImageWidth / picPhotograph.Width)
            picPhotograph.Top = (Me.Height - picPhotograph.Height) / 2
            lblUnregisteredMessage.Top = picPhotograph.Top + ((picPhotograph.Height - lblUnregisteredMessage.Height) / 2)
            lblUnregisteredMessage.Left = picPhotograph.Left + ((picPhotograph.Width - lblUnregisteredMessage.Width) / 2)
        Else
            ' Dock Fill overrides the bounds set by the auto branch, so switching back to auto on
            ' a later call would not undock the box.
            picPhotograph.SizeMode = PictureBoxSizeMode.CenterImage
            picPhotograph.Dock = DockStyle.Fill
            lblUnregisteredMessage.Top = (Me.Height - lblUnregisteredMessage.Height) / 2
            lblUnregisteredMessage.Left = (Me.Width - lblUnregisteredMessage.Width) / 2
        End If
        Exit Sub
' Any error, such as an unreadable registry value, falls back to the unscaled, centred layout.
CentreUnscaled:
        picPhotograph.SizeMode = PictureBoxSizeMode.CenterImage
        picPhotograph.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Steps one photo forward or back, wrapping 40 to 1 going forward and 1 to 40 going back. It
    ''' then loads the matching resource and restarts the timer unless paused. Only the value 0 is
    ''' caught as the low end when stepping back.
    ''' </summary>
    Public Sub ChangeImageScene(ByVal Forwards As Boolean)
        Dim MaximumImages As Integer = 40
        If Forwards = True Then
            CurrentImageID = CurrentImageID + 1
            If CurrentImageID > MaximumImages Then CurrentImageID = 1
        Else
            CurrentImageID = CurrentImageID - 1
            If CurrentImageID = 0 Then CurrentImageID = MaximumImages
        End If
        If CurrentImageID = 1 Then
            picPhotograph.Image = My.Resources.Graphics._001
        ElseIf CurrentImageID = 2 Then
            picPhotograph.Image = My.Resources.Graphics._002
        ElseIf CurrentImageID = 3 Then
            picPhotograph.Image = My.Resources.Graphics._003
        ElseIf CurrentImageID = 4 Then
            picPhotograph.Image = My.Resources.Graphics._004
        ElseIf CurrentImageID = 5 Then
            picPhotograph.Image = My.Resources.Graphics._005
        ElseIf CurrentImageID = 6 Then
            picPhotograph.Image = My.Resources.Graphics._006
        ElseIf CurrentImageID = 7 Then
            picPhotograph.Image = My.Resources.Graphics._007
        ElseIf CurrentImageID = 8 Then
            picPhotograph.Image = My.Resources.Graphics._008
        ElseIf CurrentImageID = 9 Then
            picPhotograph.Image = My.Resources.Graphics._009
        ElseIf CurrentImageID = 10 Then
            picPhotograph.Image = My.Resources.Graphics._010
        ElseIf CurrentImageID = 11 Then
            picPhotograph.Image = My.Resources.Graphics._011
        ElseIf CurrentImageID = 12 Then
            picPhotograph.Image = My.Resources.Graphics._012
        ElseIf CurrentImageID = 13 Then
            picPhotograph.Image = My.Resources.Graphics._013
        ElseIf CurrentImageID = 14 Then
            picPhotograph.Image = My.Resources.Graphics._014
        ElseIf CurrentImageID = 15 Then
            picPhotograph.Image = My.Resources.Graphics._015
        ElseIf CurrentImageID = 16 Then
            picPhotograph.Image = My.Resources.Graphics._016
        ElseIf CurrentImageID = 17 Then
            picPhotograph.Image = My.Resources.Graphics._017
        ElseIf CurrentImageID = 18 Then
            picPhotograph.Image = My.Resources.Graphics._018
        ElseIf CurrentImageID = 19 Then
            picPhotograph.Image = My.Resources.Graphics._019
        ElseIf CurrentImageID = 20 Then
            picPhotograph.Image = My.Resources.Graphics._020
        ElseIf CurrentImageID = 21 Then
            picPhotograph.Image = My.Resources.Graphics._021
        ElseIf CurrentImageID = 22 Then
            picPhotograph.Image = My.Resources.Graphics._022
        ElseIf CurrentImageID = 23 Then
            picPhotograph.Image = My.Resources.Graphics._023
        ElseIf CurrentImageID = 24 Then
            picPhotograph.Image = My.Resources.Graphics._024
        ElseIf CurrentImageID = 25 Then
            picPhotograph.Image = My.Resources.Graphics._025
        ElseIf CurrentImageID = 26 Then
            picPhotograph.Image = My.Resources.Graphics._026
        ElseIf CurrentImageID = 27 Then
            picPhotograph.Image = My.Resources.Graphics._027
        ElseIf CurrentImageID = 28 Then
            picPhotograph.Image = My.Resources.Graphics._028
        ElseIf CurrentImageID = 29 Then
            picPhotograph.Image = My.Resources.Graphics._029
        ElseIf CurrentImageID = 30 Then
            picPhotograph.Image = My.Resources.Graphics._030
        ElseIf CurrentImageID = 31 Then
            picPhotograph.Image = My.Resources.Graphics._031
        ElseIf CurrentImageID = 32 Then
            picPhotograph.Image = My.Resources.Graphics._032
        ElseIf CurrentImageID = 33 Then
            picPhotograph.Image = My.Resources.Graphics._033
        ElseIf CurrentImageID = 34 Then
            picPhotograph.Image = My.Resources.Graphics._034
        ElseIf CurrentImageID = 35 Then
            picPhotograph.Image = My.Resources.Graphics._035
        ElseIf CurrentImageID = 36 Then
            picPhotograph.Image = My.Resources.Graphics._036
        ElseIf CurrentImageID = 37 Then
            picPhotograph.Image = My.Resources.Graphics._037
        ElseIf CurrentImageID = 38 Then
            picPhotograph.Image = My.Resources.Graphics._038
        ElseIf CurrentImageID = 39 Then
            picPhotograph.Image = My.Resources.Graphics._039
        ElseIf CurrentImageID = 40 Then
            picPhotograph.Image = My.Resources.Graphics._040
        End If
        ' Pumps pending window messages so the new image paints at once. Queued clicks or keys can
        ' also be handled here, which may close the form mid-call.
        Application.DoEvents()
        ' The Tick handler switches the timer off before calling here, so re-enabling it starts a
        ' full interval for the new photo.
        If IsPaused = False Then tmrSlideControl.Enabled = True
    End Sub

    Private Sub frmShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        On Error Resume Next
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close path (click, key, label or picture click), so the resume position is
    ''' always attempted. Registry errors are ignored.
    ''' </summary>
    Private Sub frmShow_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "LastImageID", CurrentImageID)
    End Sub

    ''' <summary>
    ''' Any key at all closes the show; keys are not told apart.
    ''' </summary>
    Private Sub frmShow_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Me.Close()
    End Sub

    Private Sub picPhotograph_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPhotograph.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Under Resume Next each failing statement is skipped and the next one runs. For example, a
    ''' non-numeric Rate makes CInt fail, so the interval stays at the designer's 1000 ms. A Rate of
    ''' "5" gives 5000 ms.
    ''' </summary>
    Private Sub frmShow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The trial label and the toolbar keep their designer states (visible and hidden) unless
        ' RegUser returns True.
        If RegUser() = True Then
            lblUnregisteredMessage.Visible = False
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "ShowManualController", "true") = "true" Then
                tbrManualControl.Visible = True
            Else
                tbrManualControl.Visible = False
            End If
        End If

        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "ResumeOnLastImage", "true") = "true" Then
            ' The registry value is converted to Integer implicitly. If that fails, CurrentImageID
            ' stays 0. The next line sets anything outside 1 to 39 to 0, so the show opens on photo 1.
            CurrentImageID = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "LastImageID", "0")
            If CurrentImageID < 1 Or CurrentImageID > 39 Then CurrentImageID = 0
        Else
            CurrentImageID = 0
        End If
        ' Layout is set before the first image loads so the first photo appears at its final size.
        SetDisplayImageSize()
        ' Advances from the resumed or default index, so with resume off the first photo shown is
        ' number 1.
        ChangeImageScene(True)
        tmrSlideControl.Interval = CInt(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings", "Rate", "5")) * 1000
        tmrSlideControl.Enabled = True
    End Sub

    ''' <summary>
    ''' Disabling first means ChangeImageScene alone decides whether the timer runs again, based on
    ''' IsPaused.
    ''' </summary>
    Private Sub tmrSlideControl_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSlideControl.Tick
        tmrSlideControl.Enabled = False
        ChangeImageScene(True)
    End Sub

    ''' <summary>
    ''' ResizeEnd fires only at the end of a user drag-resize, not on maximize, so the layout set
    ''' during Load otherwise stays.
    ''' </summary>
    Private Sub frmShow_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        SetDisplayImageSize()
    End Sub

    Private Sub lblUnregisteredMessage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUnregisteredMessage.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Pausing first leaves IsPaused True, so the step back does not restart the timer.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        PausePresentation()
        ChangeImageScene(False)
    End Sub

    Private Sub btnForwards_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnForwards.Click
        PausePresentation()
        ChangeImageScene(True)
    End Sub

    ''' <summary>
    ''' CheckOnClick would toggle the button off on a second click, but this handler always pauses.
    ''' Only Play resumes the show.
    ''' </summary>
    Private Sub btnPause_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPause.Click
        PausePresentation()
    End Sub

    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        PlayResumePresentation()
    End Sub
End Class
