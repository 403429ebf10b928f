''' <summary>
''' Records an employee's cash advance (date, amount, remarks) in CashAdvance.
''' </summary>
Public Class frmCash
    ''' <summary>
    ''' btnReset fills the employee list and blanks the fields, so opening the form and finishing a
    ''' save start alike.
    ''' </summary>
    Private Sub frmCash_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnReset.PerformClick()
    End Sub

    ''' <summary>
    ''' Checks stop at the first failure, so one field is flagged at a time. IsNumeric must pass
    ''' before CDbl converts the amount: "250" is stored as 250, and "abc" never reaches the insert.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ErrorProvider1.Clear()
        If cmbEmployee.SelectedIndex = -1 Then
            ErrorProvider1.SetError(cmbEmployee, "Mandatory field.")
        ElseIf Not IsNumeric(txtAmount.Text) Then
            ErrorProvider1.SetError(txtAmount, "Numeric input only!")
        Else
            dbUtilities.ExecuteSQLQuery("INSERT INTO CashAdvance (EMPLOYEE_ID, EnrollDate, Amount, Remarks) VALUES (@p0, @p1, @p2, @p3)",
                cmbEmployee.SelectedValue, dtpDate.Value.Date, CDbl(txtAmount.Text), txtRemarks.Text)
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' FillDataComboBox leaves no employee selected, which the SelectedIndex check on save
        ' relies on.
        dbUtilities.FillDataComboBox("SELECT EMPLOYEE_ID, EmployeesName FROM Employee_Information ORDER BY EmployeesName", "EMPLOYEE_ID", "EmployeesName", cmbEmployee)
        dtpDate.Value = Today
        txtAmount.Text = ""
        txtRemarks.Text = ""
        ErrorProvider1.Clear()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
