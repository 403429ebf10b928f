''' <summary>
''' Checks a user name and password against the database and opens the main window. The connection
''' is initialized before FindUser runs. On success the user's type goes into My.Settings.userlevel
''' and this form hides. Then, depending on Program.Classic, either frmMDIParent1 opens with the
''' full name in its status label, or frmMDIParent opens and this form reappears when it closes.
''' </summary>
Public Class frmLogIn
    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        ErrorProvider1.Clear()
        If txtUserName.Text = "" Then
            ErrorProvider1.SetError(txtUserName, "Mandatory field.")
            Exit Sub
        End If
        dbUtilities.InitializeDatabaseConnection()
        Dim user As DataRow = dbUtilities.FindUser(txtUserName.Text, txtPassword.Text)
        If user Is Nothing Then
            MsgBox("Invalid user name or password.", vbOKOnly + vbExclamation, "Sign in")
            Exit Sub
        End If
        My.Settings.userlevel = user("UserType").ToString()
        Dim fullName As String = user("Full_Name").ToString()
        ' Cleared so that the password is empty when this form is shown again.
        txtPassword.Text = ""
        Me.Hide()
        If Program.Classic Then
            frmMDIParent1.tsslUserFullName.Text = fullName
            frmMDIParent1.Show()
        Else
            AddHandler frmMDIParent.FormClosed, Sub() Me.Show()
            frmMDIParent.Show()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
