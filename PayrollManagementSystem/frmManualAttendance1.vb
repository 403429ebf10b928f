''' <summary>
''' Records an employee's time in and time out for a date. Both times are stored on the chosen date.
''' </summary>
Public Class frmManualAttendance1
    Private Sub frmManualAttendance1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Reset fills the employee list and puts today and the current time in all three pickers.
        btnReset.PerformClick()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ErrorProvider1.Clear()
        If cmbEmployee.SelectedIndex = -1 Then
            ErrorProvider1.SetError(cmbEmployee, "Mandatory field.")
        Else
            ' Only the date part is kept, so both times are placed on this day whatever date their
            ' own pickers hold.
            Dim day As Date = dtpAttendanceDate.Value.Date
            ' Seconds are dropped: a 5 May date with time in 08:30 gives 5 May 08:30. A time out
            ' earlier than the time in is stored as given.
            dbUtilities.ExecuteSQLQuery("INSERT INTO Attendance (EMPLOYEE_ID, AttendanceDate, TimeIn, TimeOut) VALUES (@p0, @p1, @p2, @p3)",
                cmbEmployee.SelectedValue, day,
                day.AddHours(dtpTimeIn.Value.Hour).AddMinutes(dtpTimeIn.Value.Minute),
                day.AddHours(dtpTimeOut.Value.Hour).AddMinutes(dtpTimeOut.Value.Minute))
            ' Resetting before the message leaves the form empty and ready for the next entry.
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        dbUtilities.FillDataComboBox("SELECT EMPLOYEE_ID, CONCAT_WS(' - ', EMP_CODE, EmployeesName) AS EmployeeName FROM Employee_Information ORDER BY EmployeesName", "EMPLOYEE_ID", "EmployeeName", cmbEmployee)
        dtpAttendanceDate.Value = Now
        dtpTimeIn.Value = Now
        dtpTimeOut.Value = Now
        ErrorProvider1.Clear()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
