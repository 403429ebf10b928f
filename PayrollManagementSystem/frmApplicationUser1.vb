''' <summary>
''' Maintains application users. The grid lists them, a double-click loads one into the fields and
''' switches btnSave to UPDATE, and btnReset returns to SAVE mode for a new user. The caption of
''' btnSave is the only mode flag, and txtUserID holds the USER_ID that an update targets. Passwords
''' are passed through HashPassword before they are written.
''' </summary>
Public Class frmApplicationUser1
    Private Sub frmApplicationUser1_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnReset.PerformClick()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ErrorProvider1.Clear()
        If txtFullName.Text = "" Then
            ErrorProvider1.SetError(txtFullName, "Mandatory field.")
        ElseIf txtUserName.Text = "" Then
            ErrorProvider1.SetError(txtUserName, "Mandatory field.")
        ElseIf txtPassword.Text = "" Then
            ErrorProvider1.SetError(txtPassword, "Mandatory field.")
        ElseIf cmbUserType.Text = "" Then
            ErrorProvider1.SetError(cmbUserType, "Mandatory field.")
        Else
            ' "SAVE" inserts a new row with the password hashed; any other caption updates the row
            ' whose USER_ID is in txtUserID.
            If btnSave.Text = "SAVE" Then
                dbUtilities.ExecuteSQLQuery("INSERT INTO ApplicationUser (Full_Name, User_Name, Password, Email, UserType) VALUES (@p0, @p1, @p2, @p3, @p4)",
                                            txtFullName.Text, txtUserName.Text, dbUtilities.HashPassword(txtPassword.Text), txtEmail.Text, cmbUserType.Text)
            Else
                ' A loaded user's text box holds the stored password value. If it is left
                ' unchanged, @p2 equals Password and the column keeps its value, so a hashed
                ' password is not hashed twice. Edited text is replaced by @p6, its new hash.
                dbUtilities.ExecuteSQLQuery("UPDATE ApplicationUser SET Full_Name = @p0, User_Name = @p1, Password = IF(Password = @p2, Password, @p6), Email = @p3, UserType = @p4 WHERE USER_ID = @p5",
                                            txtFullName.Text, txtUserName.Text, txtPassword.Text, txtEmail.Text, cmbUserType.Text, txtUserID.Text, dbUtilities.HashPassword(txtPassword.Text))
            End If
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        txtUserID.Text = ""
        txtFullName.Text = ""
        txtUserName.Text = ""
        txtPassword.Text = ""
        txtEmail.Text = ""
        cmbUserType.SelectedIndex = -1
        btnSave.Text = "SAVE"
        ErrorProvider1.Clear()
        dbUtilities.ExecuteSQLQuery("SELECT USER_ID, Full_Name, User_Name, Email, UserType FROM ApplicationUser ORDER BY USER_ID")
        DataGridView1.DataSource = dbUtilities.sqlDT
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' This lookup replaces sqlDT with a new table, but the grid keeps the table bound in
        ' btnReset_Click.
        dbUtilities.ExecuteSQLQuery("SELECT * FROM ApplicationUser WHERE USER_ID = @p0", DataGridView1.Rows(e.RowIndex).Cells("USER_ID").Value)
        Dim user As DataRow = dbUtilities.sqlDT.Rows(0)
        txtUserID.Text = user("USER_ID").ToString()
        txtFullName.Text = user("Full_Name").ToString()
        txtUserName.Text = user("User_Name").ToString()
        txtPassword.Text = user("Password").ToString()
        txtEmail.Text = user("Email").ToString()
        ' IndexOf gives -1 when the stored type is not among the combo's items. That leaves no
        ' type selected, so a save is refused until one is chosen.
        cmbUserType.SelectedIndex = cmbUserType.Items.IndexOf(user("UserType").ToString())
        btnSave.Text = "UPDATE"
        ErrorProvider1.Clear()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
