''' <summary>Overtime, allowances, deductions and cash advances: the entry screens and their lists.</summary>
Public Class EarningsTests
    Private Const Saved As String = "Record has been saved successfully."
    ''' <summary>
    ''' A fixed day for every entry, so stored dates and list ranges can be asserted exactly. The
    ''' list tests rely on this day, five days later and a month later all lying outside the current
    ''' month, because each list opens on a total of 7 from today's row alone.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2024, 3, 10)

    Public Sub New()
        ' Each test starts from a freshly reset database, so the ids, row counts and single saved
        ' rows asserted below come only from that test.
        ResetDatabase()
    End Sub

    ''' <summary>The rows of a query, columns joined by "|" and rows by ";".</summary>
    Private Function Rows(sql As String) As String
        ' String.Join over ItemArray turns every cell into text, so a NULL column shows as an
        ' empty field and numbers appear in their default string form. Tests compare the whole
        ' result as one string.
        Return String.Join(";", Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
    End Function

    ''' <summary>
    ''' Runs the menu or button action first, then fetches the open screen of type T and checks that
    ''' it is a child of the given window. Each test so also proves which window's item opens which
    ''' screen.
    ''' </summary>
    Private Function Opened(Of T As Form)(click As Action, parent As Form) As T
        click()
        Dim form = OpenForm(Of T)()
        Assert.Same(parent, form.MdiParent)
        Return form
    End Function

    ''' <summary>Two employees, Ann and Bob; returns Bob's EMPLOYEE_ID.</summary>
    Private Function AddTwoEmployees() As Long
        ' Ann is added first, so a save made with Bob selected shows that the screen stores the
        ' chosen employee rather than the first one added.
        AddEmployee("E1", "Ann")
        Return AddEmployee("E2", "Bob")
    End Function

    <Fact>
    Public Sub OvertimeIsSavedWithMinutesComputedFromStartAndEnd()
        Dim bob = AddTwoEmployees()
        SignIn("admin", "admin")
        Dim form = Opened(Of frmOvertime1)(Sub() Forms.frmMDIParent.OvertimeEarnings.PerformClick(), Forms.frmMDIParent)
        form.cmbEmployee.SelectedValue = bob
        form.dtpDate.Value = Day
        ' The pickers hold today's date plus a time. 17:00 to 19:30 gives 150 minutes, which the
        ' screen fills in itself once both times are set.
        form.dtpStartTime.Value = Today.AddHours(17)
        form.dtpEndTime.Value = Today.AddHours(19.5)
        Assert.Equal("150", form.txtOvertimeMins.Text)
        form.txtOvertimeRate.Text = "12"
        Assert.Equal(Saved, AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        ' StartTime and EndTime are stored on 2024-03-10, the dtpDate day, although the time
        ' pickers carry today's date. The screen therefore joins the chosen day with each picker's
        ' time.
        Assert.Equal(bob & "|2024-03-10 17:00|2024-03-10 19:30|150|12",
                     Rows("SELECT EMPLOYEE_ID, DATE_FORMAT(StartTime, '%Y-%m-%d %H:%i'), DATE_FORMAT(EndTime, '%Y-%m-%d %H:%i'), Overtime_Mins, OvertimeRate FROM Overtime WHERE EnrollDate = '2024-03-10'"))
        ' A successful save clears the screen: no employee is selected and the rate is empty.
        Assert.Equal(-1, form.cmbEmployee.SelectedIndex)
        Assert.Equal("", form.txtOvertimeRate.Text)
    End Sub

    <Fact>
    Public Sub OvertimeListShowsEarningsInTheRangeAndTheirTotal()
        Dim ann = AddEmployee("E1", "Ann")
        ' @p0 to @p4 take the arguments in order: 150 min at 12 on Day, 30 min at 20 five days
        ' later, 60 min at 50 a month later and 60 min at 7 today.
        Query("INSERT INTO Overtime (EMPLOYEE_ID, EnrollDate, Overtime_Mins, OvertimeRate) VALUES (@p0, @p1, 150, 12), (@p0, @p2, 30, 20), (@p0, @p3, 60, 50), (@p0, @p4, 60, 7)",
              ann, Day, Day.AddDays(5), Day.AddMonths(1), Today)
        SignIn("admin", "admin")
        Dim form = Opened(Of frmListOfOvertimeEarnings1)(Sub() Forms.frmMDIParent.OvertimeList.PerformClick(), Forms.frmMDIParent)
        ' On opening only today's row falls in the shown range: 60/60 × 7 gives 7.00.
        Assert.Equal("Total: 7.00", form.lblTotal.Text)
        ' Day to five days later takes the first two rows: 150/60 × 12 = 30 and 30/60 × 20 = 10,
        ' so the total is 40.00.
        form.dtpFrom.Value = Day
        form.dtpTo.Value = Day.AddDays(5)
        form.btnSearch.PerformClick()
        Assert.Equal(2, form.DataGridView1.Rows.Count)
        ' Row 0 is the earlier day's 30, so the earlier entry comes first.
        Assert.Equal("Ann|2024-03-10|30", form.DataGridView1.Rows(0).Cells("Employee").Value & "|" & form.DataGridView1.Rows(0).Cells("Date").Value & "|" & form.DataGridView1.Rows(0).Cells("Earnings").Value)
        Assert.Equal("Total: 40.00", form.lblTotal.Text)
    End Sub

    <Fact>
    Public Sub AllowanceIsSaved()
        Dim bob = AddTwoEmployees()
        ' With Classic set, the screens are reached from frmMDIParent1 rather than frmMDIParent.
        Program.Classic = True
        SignIn("admin", "admin")
        Dim form = Opened(Of frmAllowance)(Sub() Forms.frmMDIParent1.AllowancesToolStripMenuItem.PerformClick(), Forms.frmMDIParent1)
        form.cmbEmployee.SelectedValue = bob
        form.dtpDate.Value = Day
        form.txtAllowanceName.Text = "Food"
        form.txtAmount.Text = "120.5"
        Assert.Equal(Saved, AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        ' 120.5 comes back as 120.5, so the amount keeps its decimal part.
        Assert.Equal(bob & "|2024-03-10|Food|120.5", Rows("SELECT EMPLOYEE_ID, DATE_FORMAT(EnrollDate, '%Y-%m-%d'), AllowanceName, AllowanceAmount FROM Allowance"))
        ' After saving, the amount field is emptied for the next entry; the deduction and cash
        ' screens below do the same.
        Assert.Equal("", form.txtAmount.Text)
    End Sub

    <Fact>
    Public Sub DeductionIsSaved()
        Dim bob = AddTwoEmployees()
        Program.Classic = True
        SignIn("admin", "admin")
        Dim form = Opened(Of frmDeductions)(Sub() Forms.frmMDIParent1.btnDeduction.PerformClick(), Forms.frmMDIParent1)
        form.cmbEmployee.SelectedValue = bob
        form.dtpDate.Value = Day
        form.txtDeductionName.Text = "Loan"
        form.txtAmount.Text = "75"
        Assert.Equal(Saved, AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal(bob & "|2024-03-10|Loan|75", Rows("SELECT EMPLOYEE_ID, DATE_FORMAT(EnrollDate, '%Y-%m-%d'), DeductionName, DeductionAmount FROM Deduction"))
        Assert.Equal("", form.txtAmount.Text)
    End Sub

    <Fact>
    Public Sub CashAdvanceIsSaved()
        Dim bob = AddTwoEmployees()
        Program.Classic = True
        SignIn("admin", "admin")
        Dim form = Opened(Of frmCash)(Sub() Forms.frmMDIParent1.btnCash.PerformClick(), Forms.frmMDIParent1)
        form.cmbEmployee.SelectedValue = bob
        form.dtpDate.Value = Day
        form.txtAmount.Text = "300"
        form.txtRemarks.Text = "Rent"
        Assert.Equal(Saved, AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal(bob & "|2024-03-10|300|Rent", Rows("SELECT EMPLOYEE_ID, DATE_FORMAT(EnrollDate, '%Y-%m-%d'), Amount, Remarks FROM CashAdvance"))
        Assert.Equal("", form.txtRemarks.Text)
    End Sub

    ''' <summary>
    ''' Seeds Ann's amounts (sql takes the employee, date and amount): 100 on Day, 50.5 five days
    ''' later, 999 a month later and 7 today; signs in to the menu window.
    ''' </summary>
    Private Sub SeedAmounts(sql As String)
        Dim ann = AddEmployee("E1", "Ann")
        ' Ann's four rows differ only in date and amount, so the range check in
        ' AssertRangeAndTotal depends on EnrollDate alone.
        Query(sql, ann, Day, 100)
        Query(sql, ann, Day.AddDays(5), 50.5)
        Query(sql, ann, Day.AddMonths(1), 999)
        Query(sql, ann, Today, 7)
        Program.Classic = True
        SignIn("admin", "admin")
    End Sub

    ''' <summary>On opening the list shows this month (7); from Day to five days later, two rows totalling 150.50.</summary>
    Private Sub AssertRangeAndTotal(dtpFrom As DateTimePicker, dtpTo As DateTimePicker, btnSearch As Button, grid As DataGridView, lblTotal As Label)
        Assert.Equal("Total: 7.00", lblTotal.Text)
        dtpFrom.Value = Day
        dtpTo.Value = Day.AddDays(5)
        ' 2024-03-10 to 2024-03-15 takes 100 and 50.5 but not the 999 on 2024-04-10. 100 + 50.5
        ' prints with two decimals as 150.50.
        btnSearch.PerformClick()
        Assert.Equal(2, grid.Rows.Count)
        ' Row 0 is the 100 on Day, so the earlier date is listed first.
        Assert.Equal("Ann|2024-03-10|100", grid.Rows(0).Cells("Employee").Value & "|" & grid.Rows(0).Cells("Date").Value & "|" & grid.Rows(0).Cells("Amount").Value)
        Assert.Equal("Total: 150.50", lblTotal.Text)
    End Sub

    <Fact>
    Public Sub AllowanceListShowsTheRangeAndItsTotal()
        SeedAmounts("INSERT INTO Allowance (EMPLOYEE_ID, EnrollDate, AllowanceName, AllowanceAmount) VALUES (@p0, @p1, 'Food', @p2)")
        Dim form = Opened(Of frmListOfAllowances)(Sub() Forms.frmMDIParent1.ListOfAllowancesToolStripMenuItem.PerformClick(), Forms.frmMDIParent1)
        AssertRangeAndTotal(form.dtpFrom, form.dtpTo, form.btnSearch, form.DataGridView1, form.lblTotal)
        ' Each list also has its own column for the name or remarks that the seeding insert wrote.
        Assert.Equal("Food", form.DataGridView1.Rows(0).Cells("Allowance").Value)
    End Sub

    <Fact>
    Public Sub DeductionListShowsTheRangeAndItsTotal()
        SeedAmounts("INSERT INTO Deduction (EMPLOYEE_ID, EnrollDate, DeductionName, DeductionAmount) VALUES (@p0, @p1, 'Loan', @p2)")
        Dim form = Opened(Of frmListOfDeductions)(Sub() Forms.frmMDIParent1.ListOfDeductionsToolStripMenuItem.PerformClick(), Forms.frmMDIParent1)
        AssertRangeAndTotal(form.dtpFrom, form.dtpTo, form.btnSearch, form.DataGridView1, form.lblTotal)
        Assert.Equal("Loan", form.DataGridView1.Rows(0).Cells("Deduction").Value)
    End Sub

    <Fact>
    Public Sub CashAdvanceListShowsTheRangeAndItsTotal()
        SeedAmounts("INSERT INTO CashAdvance (EMPLOYEE_ID, EnrollDate, Remarks, Amount) VALUES (@p0, @p1, 'Rent', @p2)")
        Dim form = Opened(Of frmListOfCashAdvance)(Sub() Forms.frmMDIParent1.ListOfCashAdvanceToolStripMenuItem.PerformClick(), Forms.frmMDIParent1)
        AssertRangeAndTotal(form.dtpFrom, form.dtpTo, form.btnSearch, form.DataGridView1, form.lblTotal)
        Assert.Equal("Rent", form.DataGridView1.Rows(0).Cells("Remarks").Value)
    End Sub

    ''' <summary>Saving without an employee, then with a non-numeric amount, shows no message and flags the field.</summary>
    Private Sub AssertFlagged(save As Button, employee As ComboBox, amount As TextBox, errors As ErrorProvider)
        ' A valid amount comes first, so the only failing check is the missing employee.
        amount.Text = "5"
        Assert.Null(AnswerMsgBox(Sub() save.PerformClick()))
        Assert.Equal("Mandatory field.", errors.GetError(employee))
        ' Index 0 is Ann, the only employee, so the next save no longer flags the employee.
        employee.SelectedIndex = 0
        amount.Text = "five"
        ' The non-numeric amount now fails while the employee flag is gone, so each save re-checks
        ' the employee and clears its earlier flag.
        Assert.Null(AnswerMsgBox(Sub() save.PerformClick()))
        Assert.Equal("", errors.GetError(employee))
        Assert.Equal("Numeric input only!", errors.GetError(amount))
    End Sub

    <Fact>
    Public Sub EntryScreensFlagAMissingEmployeeAndANonNumericAmountOrRate()
        AddEmployee("E1", "Ann")
        Program.Classic = True
        SignIn("admin", "admin")
        Dim main = Forms.frmMDIParent1
        ' The same four screens also open from frmMDIParent1's buttons and menu items, and each
        ' one flags its rate or amount field in the same way.
        Dim overtime = Opened(Of frmOvertime1)(Sub() main.btnOvertime.PerformClick(), main)
        AssertFlagged(overtime.btnSave, overtime.cmbEmployee, overtime.txtOvertimeRate, overtime.ErrorProvider1)
        Dim allowance = Opened(Of frmAllowance)(Sub() main.btnAllowances.PerformClick(), main)
        AssertFlagged(allowance.btnSave, allowance.cmbEmployee, allowance.txtAmount, allowance.ErrorProvider1)
        Dim deduction = Opened(Of frmDeductions)(Sub() main.DeductionsToolStripMenuItem.PerformClick(), main)
        AssertFlagged(deduction.btnSave, deduction.cmbEmployee, deduction.txtAmount, deduction.ErrorProvider1)
        Dim cash = Opened(Of frmCash)(Sub() main.CashAdvanceToolStripMenuItem.PerformClick(), main)
        AssertFlagged(cash.btnSave, cash.cmbEmployee, cash.txtAmount, cash.ErrorProvider1)
        ' None of the eight failed saves wrote a row in any of the four tables.
        Assert.Equal("0|0|0|0", Rows("SELECT (SELECT COUNT(*) FROM Overtime), (SELECT COUNT(*) FROM Allowance), (SELECT COUNT(*) FROM Deduction), (SELECT COUNT(*) FROM CashAdvance)"))
    End Sub

    <Fact>
    Public Sub TheOtherMenuItemsOpenTheScreensAndCloseClosesThem()
        Program.Classic = True
        SignIn("admin", "admin")
        Dim main = Forms.frmMDIParent1
        ' Each entry screen is closed with its own Close button. The overtime list is left open,
        ' so the final check can tell closed screens from open ones.
        Opened(Of frmOvertime1)(Sub() main.OvertimeEarningsToolStripMenuItem.PerformClick(), main).btnClose.PerformClick()
        Opened(Of frmListOfOvertimeEarnings1)(Sub() main.ListOfOvertimeEarningsToolStripMenuItem.PerformClick(), main)
        Opened(Of frmAllowance)(Sub() main.btnAllowances.PerformClick(), main).btnClose.PerformClick()
        Opened(Of frmDeductions)(Sub() main.DeductionsToolStripMenuItem.PerformClick(), main).btnClose.PerformClick()
        Opened(Of frmCash)(Sub() main.CashAdvanceToolStripMenuItem.PerformClick(), main).btnClose.PerformClick()
        ' Only the list remains among the window's MDI children, which shows that each Close
        ' button removed its screen.
        Assert.Equal({"frmListOfOvertimeEarnings1"}, main.MdiChildren.Select(Function(f) f.Name))
    End Sub
End Class
