''' <summary>
''' Overtime worked in a date range with its earnings (minutes / 60 × rate), and their total.
''' </summary>
Public Class frmListOfOvertimeEarnings1
    Private Sub frmListOfOvertimeEarnings1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only From is moved, to the first of this month; To keeps the value it already has.
        dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
        btnSearch.PerformClick()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' Earnings are rounded per row to 2 places, for example 90 minutes at rate 200 gives 1.5 ×
        ' 200 = 300.00. The "Earnings" column passed with lblTotal therefore holds rounded values.
        dbUtilities.FillDateRangeList("SELECT e.EmployeesName AS Employee, DATE_FORMAT(o.EnrollDate, '%Y-%m-%d') AS `Date`, DATE_FORMAT(o.StartTime, '%H:%i') AS `Start`," &
            " DATE_FORMAT(o.EndTime, '%H:%i') AS `End`, o.Overtime_Mins AS Minutes, o.OvertimeRate AS Rate, ROUND(o.Overtime_Mins / 60 * o.OvertimeRate, 2) AS Earnings" &
            " FROM Overtime o LEFT JOIN Employee_Information e ON e.EMPLOYEE_ID = o.EMPLOYEE_ID WHERE o.EnrollDate BETWEEN @p0 AND @p1 ORDER BY o.EnrollDate",
            "Earnings", dtpFrom, dtpTo, DataGridView1, lblTotal)
    End Sub
End Class
