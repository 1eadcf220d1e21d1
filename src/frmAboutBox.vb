''' <summary>
''' Shows My.Settings.AppTitle in both the caption and the title label, and the assembly version as
''' four dot-separated numbers; OK just closes the form.
''' </summary>
Public Class frmAboutBox

    Private Sub ctl_AboutOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctl_AboutOK.Click
        Me.Close()
    End Sub

    Private Sub frmAboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Settings.AppTitle
        lblTitle.Text = My.Settings.AppTitle
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub
End Class
