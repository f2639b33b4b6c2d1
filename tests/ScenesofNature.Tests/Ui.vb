Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's Settings key, the forms opened as the program opens them,
''' the protected event raisers that a click, a key or a timer would call, and a timer that hands
''' each modal window (message boxes included) to the test while the code that opened it waits.
''' </summary>
Public Module Ui
    Public Const SettingsKey As String = "HKEY_CURRENT_USER\Software\TorreRa\Scenes of Nature\Settings"

    Public Sub ResetSettings()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\TorreRa\Scenes of Nature\Settings", False)
    End Sub

    Public Function Setting(ByVal name As String) As Object
        Return Microsoft.Win32.Registry.GetValue(SettingsKey, name, Nothing)
    End Function

    Public Sub Store(ByVal name As String, ByVal value As String)
        Microsoft.Win32.Registry.SetValue(SettingsKey, name, value)
    End Sub

    Public Function OpenMain() As frmMain
        Dim main As New frmMain
        main.Show()
        Return main
    End Function

    Public Function OpenShow() As frmShow
        Dim show As New frmShow
        show.Show()
        Return show
    End Function

    ''' <summary>Types the parts of a registration code into the dialog's boxes, one part a box.</summary>
    Public Sub EnterCode(ByVal registration As frmRegistration, ByVal ParamArray parts() As String)
        Dim boxes = {registration.txtSet1, registration.txtSet2, registration.txtSet3, registration.txtSet4}
        For i = 0 To parts.Length - 1
            boxes(i).Text = parts(i)
        Next
    End Sub

    ''' <summary>Calls a protected On... or Process... method, as the user's input would.</summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal ParamArray args() As Object)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    ''' <summary>
    ''' Runs action; each window that it opens on top goes in turn to the next of steps, which must
    ''' close it. A window past the last step, or a step that fails, closes the window and fails the
    ''' test. A window is handed on at the second tick that finds it, so that a Load which pumps
    ''' messages (frmShow's does) has ended by then.
    ''' </summary>
    Public Sub WithDialogs(ByVal action As Action, ByVal ParamArray steps() As Action(Of Form))
        Dim pending As New Queue(Of Action(Of Form))(steps)
        Dim seen As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        Dim candidate As Form = Nothing
        Dim failure As Exception = Nothing
        Dim watch As New Timer With {.Interval = 100}
        AddHandler watch.Tick, Sub()
                                   Dim top = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso Not seen.Contains(f))
                                   If top Is Nothing OrElse top IsNot candidate Then
                                       candidate = top
                                       Return
                                   End If
                                   seen.Add(top)
                                   watch.Stop()
                                   Try
                                       If pending.Count = 0 Then Throw New Xunit.Sdk.XunitException("Unexpected window: " & top.Text)
                                       pending.Dequeue()(top)
                                   Catch ex As Exception
                                       If failure Is Nothing Then failure = ex
                                       If Not top.IsDisposed Then top.Close()
                                   End Try
                                   watch.Start()
                               End Sub
        watch.Start()
        Try
            action()
        Finally
            watch.Dispose()
        End Try
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Assert.Empty(pending)
    End Sub

    ''' <summary>A step that notes a message box's caption and text in log, then answers it.</summary>
    Public Function Reply(ByVal answer As DialogResult, Optional ByVal log As List(Of String) = Nothing) As Action(Of Form)
        Return Sub(box)
                   ' Mono's message box keeps its text in this field; its caption is the form's Text.
                   Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                   Assert.NotNull(text)
                   If log IsNot Nothing Then log.Add(box.Text & ": " & CStr(text.GetValue(box)))
                   box.DialogResult = answer
               End Sub
    End Function

    Public Sub CloseShow(ByVal form As Form)
        Assert.IsType(Of frmShow)(form)
        Assert.True(form.Modal)
        form.Close()
    End Sub
End Module
