''' <summary>
''' The leave taken in a date range: every leave that has a day in the range (this month when opened).
''' </summary>
Public Class frmListOfAvailedLeave1
    Private Sub frmListOfAvailedLeave1_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtpFrom.Value = Today.AddDays(1 - Today.Day)
        dtpTo.Value = dtpFrom.Value.AddMonths(1).AddDays(-1)
        btnSearch.PerformClick()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        dbUtilities.ExecuteSQLQuery("SELECT e.EMP_CODE AS `Code`, e.EmployeesName AS `Name`, DATE_FORMAT(l.DateFrom, '%Y-%m-%d') AS `From`," &
            " DATE_FORMAT(l.DateTo, '%Y-%m-%d') AS `To`, l.TotalDays AS `Days`, l.Reason AS `Reason`" &
            " FROM EmployeeLeave l JOIN Employee_Information e ON e.EMPLOYEE_ID = l.EMPLOYEE_ID" &
            " WHERE l.DateFrom <= @p1 AND l.DateTo >= @p0 ORDER BY l.DateFrom, e.EMP_CODE", dtpFrom.Value.Date, dtpTo.Value.Date)
        DataGridView1.DataSource = dbUtilities.sqlDT
    End Sub
End Class
