''' <summary>
''' Lists overtime entries whose EnrollDate lies between the two pickers, inclusive, with times,
''' minutes and rate plus the employee's code, name and mobile, sorted by date then name. Loading
''' sets From to the month's first day and searches at once; each search clears the table first.
''' </summary>
Public Class frmReportOvertime
    Dim ds As New dsPayroll()

    Private Sub frmReportOvertime_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
        DataGridView1.DataSource = ds.Overtime
        btnSearch.PerformClick()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ds.Overtime.Clear()
        dbUtilities.FillDataTable(ds.Overtime, "SELECT o.EMPLOYEE_ID, e.EMP_CODE, e.EmployeesName, e.MobileNumber, o.EnrollDate, o.StartTime, o.EndTime, o.Overtime_Mins, o.OvertimeRate" _
            & " FROM Overtime o JOIN Employee_Information e ON e.EMPLOYEE_ID = o.EMPLOYEE_ID WHERE o.EnrollDate BETWEEN @p0 AND @p1 ORDER BY o.EnrollDate, e.EmployeesName",
            dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub
End Class
