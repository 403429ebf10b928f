''' <summary>
''' Lists allowances whose EnrollDate lies between the two pickers, inclusive, with each employee's
''' code, name and mobile, sorted by date then name. Loading sets From to the month's first day and
''' searches at once; each search clears the table first.
''' </summary>
Public Class frmReportAllowances
    Dim ds As New dsPayroll()

    Private Sub frmReportAllowances_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
        DataGridView1.DataSource = ds.Allowance
        btnSearch.PerformClick()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ds.Allowance.Clear()
        dbUtilities.FillDataTable(ds.Allowance, "SELECT a.EMPLOYEE_ID, e.EMP_CODE, e.EmployeesName, e.MobileNumber, a.EnrollDate, a.AllowanceName, a.AllowanceAmount" _
            & " FROM Allowance a JOIN Employee_Information e ON e.EMPLOYEE_ID = a.EMPLOYEE_ID WHERE a.EnrollDate BETWEEN @p0 AND @p1 ORDER BY a.EnrollDate, e.EmployeesName",
            dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub
End Class
