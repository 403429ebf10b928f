''' <summary>
''' Cash advances given in a date range, and their total.
''' </summary>
Public Class frmListOfCashAdvance
    Private Sub frmListOfCashAdvance_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only From is moved, to the first of this month; To keeps the value it already has.
        dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
        btnSearch.PerformClick()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' The LEFT JOIN keeps advances whose employee row is missing, with a blank name; "Amount"
        ' is the column passed with lblTotal.
        dbUtilities.FillDateRangeList("SELECT e.EmployeesName AS Employee, DATE_FORMAT(c.EnrollDate, '%Y-%m-%d') AS `Date`, c.Amount, c.Remarks" &
            " FROM CashAdvance c LEFT JOIN Employee_Information e ON e.EMPLOYEE_ID = c.EMPLOYEE_ID WHERE c.EnrollDate BETWEEN @p0 AND @p1 ORDER BY c.EnrollDate",
            "Amount", dtpFrom, dtpTo, DataGridView1, lblTotal)
    End Sub
End Class
