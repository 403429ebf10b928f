''' <summary>
''' Shows one saved payroll record as a salary slip. On load the combo lists every Payroll row,
''' newest ID first, labelled with its ID, employee code, name and period. The grid is bound to the
''' SalarySlip table of the form's own dsPayroll. Show empties that table and refills it with the
''' chosen payroll row joined to its employee.
''' </summary>
Public Class frmPayslip1
    ''' <summary>
    ''' The form keeps one dataset for its lifetime, so the grid stays bound to the same table while
    ''' its rows change.
    ''' </summary>
    Dim ds As New dsPayroll()

    Private Sub frmPayslip1_Load(sender As Object, e As EventArgs) Handles Me.Load
        dbUtilities.FillDataComboBox("SELECT p.PAYROLL_ID, CONCAT('#', p.PAYROLL_ID, ' ', e.EMP_CODE, ' - ', e.EmployeesName, ' (', p.SalaryDateFrom, ' to ', p.SalaryDateTo, ')') AS Payslip" _
            & " FROM Payroll p JOIN Employee_Information e ON e.EMPLOYEE_ID = p.EMPLOYEE_ID ORDER BY p.PAYROLL_ID DESC", "PAYROLL_ID", "Payslip", cmbPayroll)
        DataGridView1.DataSource = ds.SalarySlip
    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        ' A missing selection sets the error and stops before any query runs.
        If cmbPayroll.SelectedIndex = -1 Then
            ErrorProvider1.SetError(cmbPayroll, "Mandatory field.")
            Return
        End If
        ErrorProvider1.Clear()
        ' Emptying the table first leaves exactly one slip in the grid after each Show.
        ds.SalarySlip.Clear()
        dbUtilities.FillDataTable(ds.SalarySlip, "SELECT p.PAYROLL_ID, e.EMP_CODE, e.EmployeesName, e.FathersName, e.MobileNumber, p.SalaryDate, p.BasicSalary, p.Overtime," _
            & " p.Allowances, p.Bonus, p.GrossPay, p.Deduction, p.CashAdvance, p.IncomeTAX, p.FinalSalary, p.TotalPresentDays, p.SalaryDateFrom, p.SalaryDateTo" _
            & " FROM Payroll p JOIN Employee_Information e ON e.EMPLOYEE_ID = p.EMPLOYEE_ID WHERE p.PAYROLL_ID = @p0", cmbPayroll.SelectedValue)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
