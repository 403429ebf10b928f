''' <summary>
''' Records an employee's overtime on a date: start and end time, the minutes between them
''' (computed and shown) and the hourly rate, in Overtime.
''' </summary>
Public Class frmOvertime1
    Private Sub frmOvertime1_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnReset.PerformClick()
    End Sub

    ''' <summary>The picker's hour and minute on the overtime date.</summary>
    Private Function OnDate(time As DateTimePicker) As Date
        ' Combines the overtime date with the picker's hour and minute. For example, 5 May with a
        ' picker at 18:45 gives 5 May 18:45; seconds and the picker's own date are ignored.
        Return dtpDate.Value.Date.Add(New TimeSpan(time.Value.Hour, time.Value.Minute, 0))
    End Function

    Private Function OvertimeMinutes() As Double
        ' For example, 17:00 to 19:30 gives 150. Both times share one date, so an end earlier than
        ' the start gives a negative count.
        Return (OnDate(dtpEndTime) - OnDate(dtpStartTime)).TotalMinutes
    End Function

    Private Sub Times_ValueChanged(sender As Object, e As EventArgs) Handles dtpStartTime.ValueChanged, dtpEndTime.ValueChanged
        ' Changing dtpDate needs no refresh here, because both times move with it and their
        ' difference stays the same.
        txtOvertimeMins.Text = OvertimeMinutes().ToString()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ErrorProvider1.Clear()
        If cmbEmployee.SelectedIndex = -1 Then
            ErrorProvider1.SetError(cmbEmployee, "Mandatory field.")
        ElseIf Not IsNumeric(txtOvertimeRate.Text) Then
            ErrorProvider1.SetError(txtOvertimeRate, "Numeric input only!")
        Else
            ' The minutes are computed again from the pickers rather than read from
            ' txtOvertimeMins.
            dbUtilities.ExecuteSQLQuery("INSERT INTO Overtime (EMPLOYEE_ID, EnrollDate, StartTime, EndTime, Overtime_Mins, OvertimeRate) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                cmbEmployee.SelectedValue, dtpDate.Value.Date, OnDate(dtpStartTime), OnDate(dtpEndTime), OvertimeMinutes(), CDbl(txtOvertimeRate.Text))
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        dbUtilities.FillDataComboBox("SELECT EMPLOYEE_ID, EmployeesName FROM Employee_Information ORDER BY EmployeesName", "EMPLOYEE_ID", "EmployeesName", cmbEmployee)
        dtpDate.Value = Today
        dtpStartTime.Value = Now
        ' End equals start, so the shown minutes start at 0.
        dtpEndTime.Value = dtpStartTime.Value
        ' Set directly, because the picker assignments above may raise no ValueChanged when the
        ' value is unchanged.
        txtOvertimeMins.Text = OvertimeMinutes().ToString()
        ' The rate starts blank, so it must be typed before Save passes the numeric check.
        txtOvertimeRate.Text = ""
        ErrorProvider1.Clear()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
