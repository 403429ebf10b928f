''' <summary>Manual attendance, the attendance list, leave and the list of availed leave.</summary>
Public Class AttendanceLeaveTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test starts from a freshly reset
    ''' database.
    ''' </summary>
    Public Sub New()
        ResetDatabase()
    End Sub

    Private Function GridRows(grid As DataGridView) As List(Of String)
        ' Each row becomes one string of its cell values joined by "|", e.g. "E1|Ann Lee|Dept
        ' E1|…", so whole rows compare at once.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value.ToString()))).ToList()
    End Function

    <Fact>
    Public Sub ManualAttendanceRecordsTimeInAndOutOnTheDate()
        Dim id As Long = AddEmployee("E1", "Ann Lee")
        SignIn("admin", "admin")
        Forms.frmMDIParent.ManualAttendance.PerformClick()
        Dim form = OpenForm(Of frmManualAttendance1)()
        Assert.Same(Forms.frmMDIParent, form.MdiParent)
        form.cmbEmployee.SelectedValue = id
        form.dtpAttendanceDate.Value = #3/5/2024#
        ' The pickers' own date, 1 Jan 2000, is expected to be dropped: the saved TimeIn is
        ' 2024-03-05 08:30:00, so only their time of day is kept and the day comes from
        ' dtpAttendanceDate.
        form.dtpTimeIn.Value = #1/1/2000 8:30:00 AM#
        form.dtpTimeOut.Value = #1/1/2000 5:15:00 PM#
        ' The test compares what AnswerMsgBox returns for the click with the success text;
        ' elsewhere Nothing is expected when no box appears.
        Assert.Equal("Record has been saved successfully.", AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal(id & "|2024-03-05|2024-03-05 08:30:00|2024-03-05 17:15:00",
                     Query("SELECT CONCAT_WS('|', EMPLOYEE_ID, AttendanceDate, TimeIn, TimeOut) FROM Attendance").Rows(0)(0))
        ' After a save the form is expected to clear its selection, leaving no employee chosen.
        Assert.Equal(-1, form.cmbEmployee.SelectedIndex)
    End Sub

    <Fact>
    Public Sub AttendanceListShowsEveryEmployeeInTheRange()
        Dim ann As Long = AddEmployee("E1", "Ann Lee")
        Dim bob As Long = AddEmployee("E2", "Bob Ray")
        Query("INSERT INTO Attendance (EMPLOYEE_ID, AttendanceDate, TimeIn, TimeOut) VALUES (@p0, @p1, @p2, @p3), (@p4, @p5, @p6, @p7), (@p8, @p9, @p10, @p11)",
              ann, #3/5/2024#, #3/5/2024 8:00:00 AM#, #3/5/2024 4:00:00 PM#,
              bob, #3/6/2024#, #3/6/2024 9:00:00 AM#, #3/6/2024 5:30:00 PM#,
              bob, #4/1/2024#, #4/1/2024 9:00:00 AM#, #4/1/2024 5:00:00 PM#)
        ' Today's row, with TimeIn and TimeOut also today at midnight, must be the only one listed
        ' on opening, so the default range covers today and none of the 2024 rows.
        Query("INSERT INTO Attendance (EMPLOYEE_ID, AttendanceDate, TimeIn, TimeOut) VALUES (@p0, @p1, @p1, @p1)", ann, Today)
        ' With Program.Classic set, signing in is expected to bring up frmMDIParent1 instead of
        ' frmMDIParent.
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.AttendanceListToolStripMenuItem.PerformClick()
        Dim form = OpenForm(Of frmAttendanceList1)()
        Assert.Same(Forms.frmMDIParent1, form.MdiParent)
        Assert.Single(GridRows(form.DataGridView1))
        form.dtpFrom.Value = #3/1/2024#
        form.dtpTo.Value = #3/31/2024#
        form.btnSearch.PerformClick()
        ' Bob's 1 April row and today's row fall outside 1–31 March, leaving two rows in date
        ' order; times read as HH:mm, so 4:00 PM shows as 16:00.
        Assert.Equal({"E1|Ann Lee|Dept E1|Shift E1|2024-03-05|08:00|16:00", "E2|Bob Ray|Dept E2|Shift E2|2024-03-06|09:00|17:30"}, GridRows(form.DataGridView1))
    End Sub

    <Fact>
    Public Sub LeaveRecordsTheDaysCountingBothEnds()
        Dim id As Long = AddEmployee("E1", "Ann Lee")
        SignIn("admin", "admin")
        Forms.frmMDIParent.LeaveManagement.PerformClick()
        Dim form = OpenForm(Of frmLeave1)()
        Assert.Same(Forms.frmMDIParent, form.MdiParent)
        form.cmbEmployee.SelectedValue = id
        form.dtpFrom.Value = #5/1/2024#
        form.dtpTo.Value = #5/3/2024#
        ' Both ends count: 1 to 3 May gives 3 − 1 + 1 = 3 days, filled in as soon as the dates
        ' change, before saving.
        Assert.Equal("3", form.txtTotalDays.Text)
        form.txtReason.Text = "Family visit"
        Assert.Equal("Record has been saved successfully.", AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal(id & "|2024-05-01|2024-05-03|3|Family visit",
                     Query("SELECT CONCAT_WS('|', EMPLOYEE_ID, DateFrom, DateTo, TotalDays, Reason) FROM EmployeeLeave").Rows(0)(0))
        Assert.Equal(-1, form.cmbEmployee.SelectedIndex)
        Assert.Equal("", form.txtReason.Text)
    End Sub

    <Fact>
    Public Sub ListOfAvailedLeaveShowsLeaveTakenInTheRange()
        Dim ann As Long = AddEmployee("E1", "Ann Lee")
        Dim bob As Long = AddEmployee("E2", "Bob Ray")
        Query("INSERT INTO EmployeeLeave (EMPLOYEE_ID, DateFrom, DateTo, TotalDays, Reason) VALUES (@p0, '2024-04-29', '2024-05-02', 4, 'Sick'), (@p1, '2024-05-10', '2024-05-10', 1, 'Errand'), (@p1, '2024-06-03', '2024-06-04', 2, 'Trip')", ann, bob)
        SignIn("admin", "admin")
        Forms.frmMDIParent.ListOfAvailedLeave.PerformClick()
        Dim form = OpenForm(Of frmListOfAvailedLeave1)()
        Assert.Same(Forms.frmMDIParent, form.MdiParent)
        form.dtpFrom.Value = #5/1/2024#
        form.dtpTo.Value = #5/31/2024#
        form.btnSearch.PerformClick()
        ' Ann's leave starts on 29 April yet is listed, so leave reaching into 1–31 May counts,
        ' not only leave starting in it; Bob's June trip is left out.
        Assert.Equal({"E1|Ann Lee|2024-04-29|2024-05-02|4|Sick", "E2|Bob Ray|2024-05-10|2024-05-10|1|Errand"}, GridRows(form.DataGridView1))
    End Sub

    <Fact>
    Public Sub AMissingEmployeeIsFlaggedAndNothingIsSaved()
        AddEmployee("E1", "Ann Lee")
        SignIn("admin", "admin")
        Forms.frmMDIParent.ManualAttendance.PerformClick()
        Dim attendance = OpenForm(Of frmManualAttendance1)()
        ' Nothing means no message box appeared: the missing employee is only marked by the
        ' ErrorProvider.
        Assert.Null(AnswerMsgBox(Sub() attendance.btnSave.PerformClick()))
        Assert.Equal("Mandatory field.", attendance.ErrorProvider1.GetError(attendance.cmbEmployee))
        attendance.btnReset.PerformClick()
        Assert.Equal("", attendance.ErrorProvider1.GetError(attendance.cmbEmployee))
        Forms.frmMDIParent.LeaveManagement.PerformClick()
        Dim leave = OpenForm(Of frmLeave1)()
        ' A reason alone is not enough; the leave form still flags the empty employee box.
        leave.txtReason.Text = "Sick"
        Assert.Null(AnswerMsgBox(Sub() leave.btnSave.PerformClick()))
        Assert.Equal("Mandatory field.", leave.ErrorProvider1.GetError(leave.cmbEmployee))
        Assert.Equal(0, Query("SELECT * FROM Attendance").Rows.Count)
        Assert.Equal(0, Query("SELECT * FROM EmployeeLeave").Rows.Count)
    End Sub

    <Fact>
    Public Sub EveryOtherButtonAndMenuItemOpensTheScreens()
        SignIn("admin", "admin")
        Forms.frmMDIParent.AttendanceList.PerformClick()
        Assert.Same(Forms.frmMDIParent, OpenForm(Of frmAttendanceList1)().MdiParent)
        ' Closing the main form lets the next sign-in, with Classic set, bring up frmMDIParent1.
        Forms.frmMDIParent.Close()
        Program.Classic = True
        SignIn("admin", "admin")
        Dim menu = Forms.frmMDIParent1
        ' Each lambda is cast to Action so the array holds one tuple type pairing a click with the
        ' form it should open.
        Dim opens = {(CType(Sub() menu.AttendanceToolStripMenuItem.PerformClick(), Action), GetType(frmManualAttendance1)),
                     (CType(Sub() menu.btnAttendance.PerformClick(), Action), GetType(frmManualAttendance1)),
                     (CType(Sub() menu.LeaveManagementToolStripMenuItem.PerformClick(), Action), GetType(frmLeave1)),
                     (CType(Sub() menu.btnLeave.PerformClick(), Action), GetType(frmLeave1)),
                     (CType(Sub() menu.ListOfAvailedLeaveToolStripMenuItem.PerformClick(), Action), GetType(frmListOfAvailedLeave1))}
        For Each item In opens
            ' Closing all children first lets Assert.Single check that each click opened exactly
            ' one form of the expected type.
            menu.CloseAllToolStripMenuItem.PerformClick()
            item.Item1()
            Assert.Equal(item.Item2, Assert.Single(menu.MdiChildren).GetType())
        Next
    End Sub
End Class
