''' <summary>
''' Lists attendance dated between the two pickers, inclusive, with employee code, names, shift and
''' department, sorted by date then name. LEFT JOINs keep employees with no shift or department,
''' leaving those columns empty. Loading sets From to the month's first day and searches at once;
''' each search clears old rows first.
''' </summary>
Public Class frmReportAttendance
    Dim ds As New dsPayroll()

    Private Sub frmReportAttendance_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
        DataGridView1.DataSource = ds.AttendanceSummary
        btnSearch.PerformClick()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ds.AttendanceSummary.Clear()
        dbUtilities.FillDataTable(ds.AttendanceSummary, "SELECT e.EMP_CODE, e.EmployeesName, e.FathersName, w.ShiftName, d.DepartmentName, a.EMPLOYEE_ID, a.TimeIn, a.TimeOut, a.AttendanceDate" _
            & " FROM Attendance a JOIN Employee_Information e ON e.EMPLOYEE_ID = a.EMPLOYEE_ID" _
            & " LEFT JOIN WorkingHours w ON w.ShiftID = e.ShiftID LEFT JOIN Department d ON d.DEP_ID = e.DEP_ID WHERE a.AttendanceDate BETWEEN @p0 AND @p1 ORDER BY a.AttendanceDate, e.EmployeesName",
            dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub
End Class
