''' <summary>
''' Allowances recorded in a date range, and their total.
''' </summary>
Public Class frmListOfAllowances
    Private Sub frmListOfAllowances_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
        btnSearch.PerformClick()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        DateRangeList.Fill("SELECT e.EmployeesName AS Employee, DATE_FORMAT(a.EnrollDate, '%Y-%m-%d') AS `Date`, a.AllowanceName AS Allowance, a.AllowanceAmount AS Amount" &
            " FROM Allowance a LEFT JOIN Employee_Information e ON e.EMPLOYEE_ID = a.EMPLOYEE_ID WHERE a.EnrollDate BETWEEN @p0 AND @p1 ORDER BY a.EnrollDate",
            "Amount", dtpFrom, dtpTo, DataGridView1, lblTotal)
    End Sub
End Class

''' <summary>
''' Shared by the lists of overtime earnings, allowances, deductions and cash advances.
''' </summary>
Friend Module DateRangeList
    ''' <summary>
    ''' Shows in the grid the rows of a query whose @p0 and @p1 are the From and To dates, and
    ''' the sum of one of its columns in the total label.
    ''' </summary>
    Friend Sub Fill(sql As String, totalColumn As String, dtpFrom As DateTimePicker, dtpTo As DateTimePicker, grid As DataGridView, lblTotal As Label)
        dbUtilities.ExecuteSQLQuery(sql, dtpFrom.Value.Date, dtpTo.Value.Date)
        grid.DataSource = dbUtilities.sqlDT
        lblTotal.Text = "Total: " & Format(dbUtilities.num_fltr(dbUtilities.sqlDT.Compute("SUM(" & totalColumn & ")", "")), "0.00")
    End Sub
End Module
