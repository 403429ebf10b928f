''' <summary>
''' The QID number and expiry of the employee in txtEmpID. frmEmployeeDetails1 sets txtEmpID after
''' Show, so the employee and any saved QID are loaded when its text changes.
''' </summary>
Public Class frmMoreUserDetails

    Private Sub txtEmpID_TextChanged(sender As Object, e As EventArgs) Handles txtEmpID.TextChanged
        ' Any change of the ID, including the one frmEmployeeDetails1 makes, reloads the name and
        ' QID.
        btnReset.PerformClick()
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' Fields are cleared first, so an empty or unknown ID leaves a blank form with the SAVE
        ' caption.
        ErrorProvider1.Clear()
        txtEmployeesName.Text = ""
        txtQIDNumber.Text = ""
        dtpQIDExpiry.Value = Now
        btnSave.Text = "SAVE"
        If txtEmpID.Text = "" Then Exit Sub
        ' The LEFT JOIN returns the employee row even when no qid row exists; the QID columns are
        ' then null.
        dbUtilities.ExecuteSQLQuery("SELECT e.EmployeesName, q.QIDNumber, q.QIDExpiry FROM Employee_Information e" _
            & " LEFT JOIN qid q ON q.EMPLOYEE_ID = e.EMPLOYEE_ID WHERE e.EMPLOYEE_ID = @p0", txtEmpID.Text)
        ' No row means no employee has this ID, and the fields stay blank.
        If dbUtilities.sqlDT.Rows.Count = 0 Then Exit Sub
        Dim row As DataRow = dbUtilities.sqlDT.Rows(0)
        txtEmployeesName.Text = row("EmployeesName").ToString()
        ' The caption switches to UPDATE only when a QID number is already stored.
        If Not IsDBNull(row("QIDNumber")) Then
            txtQIDNumber.Text = row("QIDNumber").ToString()
            If Not IsDBNull(row("QIDExpiry")) Then dtpQIDExpiry.Value = row("QIDExpiry")
            btnSave.Text = "UPDATE"
        End If
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtEmpID.Text = "" Then
            MsgBox("No employee selected. Open the employee from the Employee List first.", vbOKOnly + vbExclamation, "Information")
        ElseIf txtQIDNumber.Text = "" Then
            ErrorProvider1.SetError(txtQIDNumber, "Mandatory field.")
        Else
            ' If the insert hits a duplicate key, the existing row's number and expiry are
            ' overwritten with @p1 and @p2 instead.
            dbUtilities.ExecuteSQLQuery("INSERT INTO qid (EMPLOYEE_ID, QIDNumber, QIDExpiry) VALUES (@p0, @p1, @p2)" _
                & " ON DUPLICATE KEY UPDATE QIDNumber = @p1, QIDExpiry = @p2", txtEmpID.Text, txtQIDNumber.Text, dtpQIDExpiry.Value.Date)
            ' Reset reloads from the database, so after a save the caption shows UPDATE.
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
