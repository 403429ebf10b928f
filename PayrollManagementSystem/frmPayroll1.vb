''' <summary>
''' Computes an employee's pay for a period from stored records and saves it to Payroll. Calculate
''' validates the inputs and runs one query that sums overtime, allowances, deductions and cash
''' advances dated From..To and counts attendance days. It fills the text boxes and derives gross
''' and final pay from them. Save calls Calculate first, so the stored figures always come from the
''' current selection, then inserts the text box values and resets. Reset sets the period to the
''' first of this month through today, and sets bonus and tax to 0.
''' </summary>
Public Class frmPayroll1
    Private Sub frmPayroll1_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnReset.PerformClick()
    End Sub

    ''' <summary>
    ''' Fills the figures of the chosen employee and period; False (with the error shown) when an input is wrong.
    ''' </summary>
    Private Function Calculate() As Boolean
        ' Cleared first, so an input that has since been corrected loses its old error.
        ErrorProvider1.Clear()
        ' The checks stop at the first failure, so only one error is shown at a time.
        If cmbEmployee.SelectedIndex = -1 Then
            ErrorProvider1.SetError(cmbEmployee, "Mandatory field.")
        ElseIf Not IsNumeric(txtBonus.Text) Then
            ErrorProvider1.SetError(txtBonus, "Numeric input only!")
        ElseIf Not IsNumeric(txtIncomeTax.Text) Then
            ErrorProvider1.SetError(txtIncomeTax, "Numeric input only!")
        Else
            ' One WHERE clause is shared by the four sums, each reusing @p0 to @p2.
            Dim period As String = " WHERE EMPLOYEE_ID = @p0 AND EnrollDate BETWEEN @p1 AND @p2"
            ' IFNULL turns an empty period into 0 rather than null, which keeps the CDbl calls
            ' below working. Overtime is not rounded per row here. COUNT DISTINCT makes two
            ' attendance records on one day count as one day.
            dbUtilities.ExecuteSQLQuery("SELECT (SELECT BasicSalary FROM Employee_Information WHERE EMPLOYEE_ID = @p0) AS BasicSalary," _
                & " (SELECT IFNULL(SUM(Overtime_Mins / 60 * OvertimeRate), 0) FROM Overtime" & period & ") AS Overtime," _
                & " (SELECT IFNULL(SUM(AllowanceAmount), 0) FROM Allowance" & period & ") AS Allowances," _
                & " (SELECT IFNULL(SUM(DeductionAmount), 0) FROM Deduction" & period & ") AS Deduction," _
                & " (SELECT IFNULL(SUM(Amount), 0) FROM CashAdvance" & period & ") AS CashAdvance," _
                & " (SELECT COUNT(DISTINCT AttendanceDate) FROM Attendance WHERE EMPLOYEE_ID = @p0 AND AttendanceDate BETWEEN @p1 AND @p2) AS PresentDays",
                cmbEmployee.SelectedValue, dtpFrom.Value.Date, dtpTo.Value.Date)
            ' The outer SELECT has no FROM clause, so it returns exactly one row and Rows(0)
            ' exists.
            Dim row As DataRow = dbUtilities.sqlDT.Rows(0)
            ' The stored salary goes through Base64Decode and then Decrypt, in that order, before
            ' it is shown.
            txtBasicSalary.Text = dbUtilities.Decrypt(dbUtilities.Base64Decode(row("BasicSalary")))
            txtOvertime.Text = row("Overtime")
            txtAllowances.Text = row("Allowances")
            txtDeduction.Text = row("Deduction")
            txtCashAdvance.Text = row("CashAdvance")
            txtPresentDays.Text = row("PresentDays")
            ' For example, 30000 + 300 + 2000 + bonus 500 gives a gross of 32800. Deducting 1000,
            ' 2000 and tax 800 then gives a final salary of 29000.
            txtGrossPay.Text = CDbl(txtBasicSalary.Text) + CDbl(txtOvertime.Text) + CDbl(txtAllowances.Text) + CDbl(txtBonus.Text)
            txtFinalSalary.Text = CDbl(txtGrossPay.Text) - CDbl(txtDeduction.Text) - CDbl(txtCashAdvance.Text) - CDbl(txtIncomeTax.Text)
            Return True
        End If
        Return False
    End Function

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        Calculate()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Calculating again before the insert means the saved figures always match the current
        ' employee, period and inputs.
        If Not Calculate() Then Return
        ' Every figure is read back from its text box, so the insert stores exactly what Calculate
        ' displayed.
        dbUtilities.ExecuteSQLQuery("INSERT INTO Payroll (EMPLOYEE_ID, SalaryDate, SalaryDateFrom, SalaryDateTo, BasicSalary, Overtime, Allowances, Bonus, GrossPay," _
            & " Deduction, CashAdvance, IncomeTAX, FinalSalary, TotalPresentDays) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13)",
            cmbEmployee.SelectedValue, dtpSalaryDate.Value.Date, dtpFrom.Value.Date, dtpTo.Value.Date, CDbl(txtBasicSalary.Text), CDbl(txtOvertime.Text),
            CDbl(txtAllowances.Text), CDbl(txtBonus.Text), CDbl(txtGrossPay.Text), CDbl(txtDeduction.Text), CDbl(txtCashAdvance.Text),
            CDbl(txtIncomeTax.Text), CDbl(txtFinalSalary.Text), CDbl(txtPresentDays.Text))
        btnReset.PerformClick()
        MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        dbUtilities.FillDataComboBox("SELECT EMPLOYEE_ID, CONCAT(EMP_CODE, ' - ', EmployeesName) AS Employee FROM Employee_Information ORDER BY EmployeesName", "EMPLOYEE_ID", "Employee", cmbEmployee)
        dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
        dtpTo.Value = Today
        dtpSalaryDate.Value = Today
        For Each box As TextBox In {txtBasicSalary, txtOvertime, txtAllowances, txtGrossPay, txtDeduction, txtCashAdvance, txtFinalSalary, txtPresentDays}
            box.Text = ""
        Next
        ' Bonus and tax start at "0", so Calculate passes its numeric checks without any typing.
        txtBonus.Text = "0"
        txtIncomeTax.Text = "0"
        ErrorProvider1.Clear()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
