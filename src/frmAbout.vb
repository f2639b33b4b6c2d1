Imports System.Diagnostics
''' <summary>
''' Fills the dialog at load with the running assembly's version and a trial suffix when
''' registration is absent, closes it on OK, and opens a web address on clicking the link label,
''' with each handler ignoring errors through On Error Resume Next.
''' </summary>
Public Class frmAbout
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' Set product version
        lblProductVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)

        If Not CBool(Registration_Control.RegUser()) Then
            ' Appends to the designer text, so each load adds the suffix once.
            lblApplicationName.Text = String.Concat(lblApplicationName.Text, " (Trial Version)")
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        On Error Resume Next

        Me.Close()
    End Sub

    Private Sub lblAuroraSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAuroraSite.Click
        On Error Resume Next

        ' The shell opens the address in the default browser.
        Process.Start("http://www.medicapura.example")

    End Sub
End Class
