''' <summary>
''' Deductions recorded in a date range, and their total.
''' </summary>
Public Class frmListOfDeductions
    Private Sub frmListOfDeductions_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only From is moved, to the first of this month; To keeps the value it already has.
        dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
        btnSearch.PerformClick()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' The LEFT JOIN keeps deductions whose employee row is missing, with a blank name;
        ' "Amount" is the column passed with lblTotal.
        dbUtilities.FillDateRangeList("SELECT e.EmployeesName AS Employee, DATE_FORMAT(d.EnrollDate, '%Y-%m-%d') AS `Date`, d.DeductionName AS Deduction, d.DeductionAmount AS Amount" &
            " FROM Deduction d LEFT JOIN Employee_Information e ON e.EMPLOYEE_ID = d.EMPLOYEE_ID WHERE d.EnrollDate BETWEEN @p0 AND @p1 ORDER BY d.EnrollDate",
            "Amount", dtpFrom, dtpTo, DataGridView1, lblTotal)
    End Sub
End Class
