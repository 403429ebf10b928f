''' <summary>
''' One employee's attendance over a date range: each day's date, time in and time out, and the
''' number of days present (distinct attendance dates in the range).
''' </summary>
Public Class frmAttendanceCard1

    Private Sub frmAttendanceCard1_Load(sender As Object, e As EventArgs) Handles Me.Load
        dbUtilities.FillDataComboBox("SELECT EMPLOYEE_ID, CONCAT_WS(' - ', EMP_CODE, EmployeesName) AS EmployeeName FROM Employee_Information ORDER BY EmployeesName", "EMPLOYEE_ID", "EmployeeName", cmbEmployee)
        dtpFrom.Value = Today.AddDays(1 - Today.Day)
        dtpTo.Value = Today
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ErrorProvider1.Clear()
        If cmbEmployee.SelectedIndex = -1 Then
            ErrorProvider1.SetError(cmbEmployee, "Mandatory field.")
        Else
            dbUtilities.ExecuteSQLQuery("SELECT DATE_FORMAT(AttendanceDate, '%Y-%m-%d') AS `Date`, TIME(TimeIn) AS `Time In`, TIME(TimeOut) AS `Time Out`" _
                & " FROM Attendance WHERE EMPLOYEE_ID = @p0 AND AttendanceDate BETWEEN @p1 AND @p2 ORDER BY AttendanceDate, TimeIn",
                cmbEmployee.SelectedValue, dtpFrom.Value.Date, dtpTo.Value.Date)
            DataGridView1.DataSource = dbUtilities.sqlDT
            lblDaysPresent.Text = "Days present: " & dbUtilities.sqlDT.DefaultView.ToTable(True, "Date").Rows.Count
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
