''' <summary>
''' Allowances recorded in a date range, and their total.
''' </summary>
Public Class frmListOfAllowances
    Private Sub frmListOfAllowances_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only From is moved, to the first of this month; To keeps the value it already has.
        dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
        btnSearch.PerformClick()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' The LEFT JOIN keeps allowances whose employee row is missing, with a blank name;
        ' "Amount" names the column passed along with lblTotal.
        dbUtilities.FillDateRangeList("SELECT e.EmployeesName AS Employee, DATE_FORMAT(a.EnrollDate, '%Y-%m-%d') AS `Date`, a.AllowanceName AS Allowance, a.AllowanceAmount AS Amount" &
            " FROM Allowance a LEFT JOIN Employee_Information e ON e.EMPLOYEE_ID = a.EMPLOYEE_ID WHERE a.EnrollDate BETWEEN @p0 AND @p1 ORDER BY a.EnrollDate",
            "Amount", dtpFrom, dtpTo, DataGridView1, lblTotal)
    End Sub
End Class
