''' <summary>
''' The database connection settings, kept in My.Settings for the next start.
''' </summary>
Public Class frmSetting
    Private Sub frmSetting_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Loading reuses the Reset handler, so the boxes open showing the stored settings.
        btnReset.PerformClick()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ErrorProvider1.Clear()
        ' Boxes are checked in order and the first empty one stops the save, so at most one error
        ' shows; only the password may be left blank.
        If txtServer.Text = "" Then
            ErrorProvider1.SetError(txtServer, "Mandatory field.")
        ElseIf txtPort.Text = "" Then
            ErrorProvider1.SetError(txtPort, "Mandatory field.")
        ElseIf txtDatabase.Text = "" Then
            ErrorProvider1.SetError(txtDatabase, "Mandatory field.")
        ElseIf txtUserName.Text = "" Then
            ErrorProvider1.SetError(txtUserName, "Mandatory field.")
        Else
            My.Settings.Server = txtServer.Text
            My.Settings.Port = txtPort.Text
            My.Settings.Database = txtDatabase.Text
            My.Settings.UserName = txtUserName.Text
            My.Settings.Password = txtPassword.Text
            My.Settings.Save()
            dbUtilities.InitializeDatabaseConnection()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' Reset throws away unsaved edits by reloading every box from My.Settings, password
        ' included, and clears the error marks.
        txtServer.Text = My.Settings.Server
        txtPort.Text = My.Settings.Port
        txtDatabase.Text = My.Settings.Database
        txtUserName.Text = My.Settings.UserName
        txtPassword.Text = My.Settings.Password
        ErrorProvider1.Clear()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
