''' <summary>
''' The attendance of all employees for a date range (this month so far when opened).
''' </summary>
Public Class frmAttendanceList1
    ''' <summary>
    ''' The range starts on the first of this month: on the 17th, AddDays(1 - 17) goes back 16 days
    ''' to the 1st. The search then runs once straight away.
    ''' </summary>
    Private Sub frmAttendanceList1_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtpFrom.Value = Today.AddDays(1 - Today.Day)
        dtpTo.Value = Today
        btnSearch.PerformClick()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' BETWEEN includes both dates. The inner JOIN drops attendance rows with no matching
        ' employee, while the LEFT JOINs keep employees that lack a department or shift, with
        ' empty cells.
        dbUtilities.ExecuteSQLQuery("SELECT e.EMP_CODE AS `Code`, e.EmployeesName AS `Name`, d.DepartmentName AS `Department`, w.ShiftName AS `Shift`," &
            " DATE_FORMAT(a.AttendanceDate, '%Y-%m-%d') AS `Date`, DATE_FORMAT(a.TimeIn, '%H:%i') AS `Time In`, DATE_FORMAT(a.TimeOut, '%H:%i') AS `Time Out`" &
            " FROM Attendance a JOIN Employee_Information e ON e.EMPLOYEE_ID = a.EMPLOYEE_ID" &
            " LEFT JOIN Department d ON d.DEP_ID = e.DEP_ID LEFT JOIN WorkingHours w ON w.ShiftID = e.ShiftID" &
            " WHERE a.AttendanceDate BETWEEN @p0 AND @p1 ORDER BY a.AttendanceDate, e.EMP_CODE", dtpFrom.Value.Date, dtpTo.Value.Date)
        DataGridView1.DataSource = dbUtilities.sqlDT
    End Sub
End Class
