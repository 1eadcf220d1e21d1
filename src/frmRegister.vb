''' <summary>
''' Takes a name and code and checks them with myRegistrationHandler.myValidateCode, passing the
''' code first. On success it saves both to user settings, hides the Register menu item and closes.
''' </summary>
Public Class frmRegister

    Private Sub ctl_RegFormOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctl_RegFormOK.Click

        ' Both fields must be non-empty; blank input gets the same message as a rejected code.
        If txtRegName.Text <> "" And txtRegCode.Text <> "" Then
            If myRegistrationHandler.myValidateCode(txtRegCode.Text, txtRegName.Text) = True Then
                MsgBox("SUCCESS!!  Registration Code Accepted!" & vbCr & _
                        "Thank you for purchasing " & My.Settings.AppTitle & "!!", vbOKOnly + vbInformation + vbApplicationModal)
                ' Refers to the default instance of frmOptions.
                frmOptions.ctl_RegisterToolStripMenuItem.Visible = False
                My.Settings.RegName = txtRegName.Text
                My.Settings.RegCode = txtRegCode.Text
                ' Without Save, RegName and RegCode would be lost when the app exits.
                My.Settings.Save()
                Me.Close()
            Else
                MsgBox("Invalid Registration Code" & vbCr & _
                        "Please check your registration code and try again", vbOKOnly + vbExclamation + vbApplicationModal)
            End If
        Else
            MsgBox("Invalid Registration Code" & vbCr & _
                        "Please check your registration code and try again", vbOKOnly + vbExclamation + vbApplicationModal)
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctl_RegFormCancel.Click
        Me.Close()
    End Sub

    Private Sub frmRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Settings.AppTitle & " Registration"
    End Sub
End Class
