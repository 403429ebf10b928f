''' <summary>Shifts: name, time in and time out; double-click a row of the grid to change it.</summary>
Public Class frmWorkingHours1
    ''' <summary>
    ''' Key of the row loaded by double-click, 0 after Reset; btnSave's text, SAVE or UPDATE,
    ''' decides whether saving inserts or updates that row.
    ''' </summary>
    Dim ShiftID As Integer

    Private Sub frmWorkingHours1_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnReset.PerformClick()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtShiftName.Text = "" Then
            ErrorProvider1.SetError(txtShiftName, "Mandatory field.")
        Else
            ' Only the time of day is sent, so 22:00 on any date becomes "22:00:00" and the
            ' pickers' date part never reaches the table.
            Dim TimeIn As String = Format(dtpTimeIn.Value, "HH:mm:ss")
            Dim TimeOut As String = Format(dtpTimeOut.Value, "HH:mm:ss")
            If btnSave.Text = "SAVE" Then
                dbUtilities.ExecuteSQLQuery("INSERT INTO WorkingHours (ShiftName, TimeIn, TimeOut) VALUES (@p0, @p1, @p2)", txtShiftName.Text, TimeIn, TimeOut)
            Else
                dbUtilities.ExecuteSQLQuery("UPDATE WorkingHours SET ShiftName = @p0, TimeIn = @p1, TimeOut = @p2 WHERE ShiftID = @p3", txtShiftName.Text, TimeIn, TimeOut, ShiftID)
            End If
            ' Reset runs before the message, so the grid already shows the saved row and the form
            ' is back in SAVE mode with ShiftID 0.
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ShiftID = 0
        txtShiftName.Text = ""
        dtpTimeIn.Value = Today
        dtpTimeOut.Value = Today
        btnSave.Text = "SAVE"
        ErrorProvider1.Clear()
        dbUtilities.ExecuteSQLQuery("SELECT ShiftID, ShiftName, TimeIn, TimeOut FROM WorkingHours ORDER BY ShiftID")
        DataGridView1.DataSource = dbUtilities.sqlDT
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A double-click on the header row gives RowIndex -1 and is ignored.
        If e.RowIndex >= 0 Then
            With DataGridView1.Rows(e.RowIndex)
                ShiftID = .Cells("ShiftID").Value
                txtShiftName.Text = .Cells("ShiftName").Value.ToString()
                ' The time cells hold durations added to today's midnight, so a stored 14:00 shows
                ' as today at 14:00.
                dtpTimeIn.Value = Today.Add(.Cells("TimeIn").Value)
                dtpTimeOut.Value = Today.Add(.Cells("TimeOut").Value)
            End With
            btnSave.Text = "UPDATE"
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
