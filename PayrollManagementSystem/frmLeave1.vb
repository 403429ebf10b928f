''' <summary>
''' Records an employee's leave: from, to, the number of days (both ends counted) and a reason.
''' </summary>
Public Class frmLeave1
    ''' <summary>
    ''' Reset loads the employee list and sets both dates to today, so a newly opened form shows 1
    ''' day and no reason.
    ''' </summary>
    Private Sub frmLeave1_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnReset.PerformClick()
    End Sub

    Private Sub Dates_ValueChanged(sender As Object, e As EventArgs) Handles dtpFrom.ValueChanged, dtpTo.ValueChanged
        ' Both ends count: 1 March to 3 March is a difference of 2 days, plus 1 gives 3. A To date
        ' one day before From gives 0.
        txtTotalDays.Text = ((dtpTo.Value.Date - dtpFrom.Value.Date).Days + 1).ToString()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ErrorProvider1.Clear()
        If cmbEmployee.SelectedIndex = -1 Then
            ErrorProvider1.SetError(cmbEmployee, "Mandatory field.")
        Else
            ' TotalDays is read back from the text box, so it is whatever the last date change
            ' computed.
            dbUtilities.ExecuteSQLQuery("INSERT INTO EmployeeLeave (EMPLOYEE_ID, DateFrom, DateTo, TotalDays, Reason) VALUES (@p0, @p1, @p2, @p3, @p4)",
                cmbEmployee.SelectedValue, dtpFrom.Value.Date, dtpTo.Value.Date, dbUtilities.num_fltr(txtTotalDays.Text), txtReason.Text)
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        dbUtilities.FillDataComboBox("SELECT EMPLOYEE_ID, CONCAT_WS(' - ', EMP_CODE, EmployeesName) AS EmployeeName FROM Employee_Information ORDER BY EmployeesName", "EMPLOYEE_ID", "EmployeeName", cmbEmployee)
        dtpFrom.Value = Now
        dtpTo.Value = Now
        ' Called directly because setting a picker to a value it already holds raises no
        ' ValueChanged, which would leave the count stale.
        Dates_ValueChanged(Nothing, Nothing)
        txtReason.Text = ""
        ErrorProvider1.Clear()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
