''' <summary>
''' Changes the password of the signed-in user: the one whose user name stays in the hidden sign-in window.
''' </summary>
Public Class frmChangePassword
    ''' <summary>
    ''' All three fields must be filled. The current password is then checked before the new one is
    ''' compared with its confirmation.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ErrorProvider1.Clear()
        If txtCurrentPassword.Text = "" Then
            ErrorProvider1.SetError(txtCurrentPassword, "Mandatory field.")
        ElseIf txtNewPassword.Text = "" Then
            ErrorProvider1.SetError(txtNewPassword, "Mandatory field.")
        ElseIf txtConfirmPassword.Text = "" Then
            ErrorProvider1.SetError(txtConfirmPassword, "Mandatory field.")
        Else
            ' The user name comes from the sign-in window's text box. FindUser gives Nothing when
            ' no row of that name has this password, whether it is stored hashed or as plain text.
            Dim user As DataRow = dbUtilities.FindUser(frmLogIn.txtUserName.Text, txtCurrentPassword.Text)
            If user Is Nothing Then
                MsgBox("The current password is not correct.", vbOKOnly + vbExclamation, "Change Password")
            ElseIf txtNewPassword.Text <> txtConfirmPassword.Text Then
                MsgBox("The new password and its confirmation differ.", vbOKOnly + vbExclamation, "Change Password")
            Else
                ' The update targets the USER_ID of the matched row and always stores the new
                ' password hashed.
                dbUtilities.ExecuteSQLQuery("UPDATE ApplicationUser SET Password = @p0 WHERE USER_ID = @p1", dbUtilities.HashPassword(txtNewPassword.Text), user("USER_ID"))
                btnReset.PerformClick()
                MsgBox("Password has been changed successfully.", vbOKOnly + vbInformation, "Information")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the text boxes and error marks are cleared; nothing is read from the database.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        txtCurrentPassword.Text = ""
        txtNewPassword.Text = ""
        txtConfirmPassword.Text = ""
        ErrorProvider1.Clear()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
