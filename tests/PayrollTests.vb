''' <summary>Payroll, payslip and the four reports.</summary>
Public Class PayrollTests
    Public Sub New()
        ResetDatabase()
    End Sub

    <Fact>
    Public Sub PayrollComputesEveryFigureOfThePeriodAndSavesIt()
        Dim ann As Long = AddEmployee("E1", "Ann Lee", "3000")
        Dim bob As Long = AddEmployee("E2", "Bob Roe", "9999")
        ' Only Ann's two January rows count: 90/60 × 20 = 30 plus 30/60 × 10 = 5 gives 35. The
        ' February row is outside the range, and Bob's row belongs to another employee.
        Query("INSERT INTO Overtime (EMPLOYEE_ID, EnrollDate, Overtime_Mins, OvertimeRate) VALUES (@p0, '2024-01-10', 90, 20), (@p0, '2024-01-20', 30, 10), (@p0, '2024-02-01', 60, 100), (@p1, '2024-01-10', 60, 50)", ann, bob)
        ' Allowances of 200 and 50 fall in the range, the 31st included, giving 250. The 999 on
        ' 2023-12-31 is outside it.
        Query("INSERT INTO Allowance (EMPLOYEE_ID, EnrollDate, AllowanceAmount) VALUES (@p0, '2024-01-05', 200), (@p0, '2024-01-31', 50), (@p0, '2023-12-31', 999), (@p1, '2024-01-05', 70)", ann, bob)
        ' The deduction on the 1st counts, so the range includes its first day.
        Query("INSERT INTO Deduction (EMPLOYEE_ID, EnrollDate, DeductionAmount) VALUES (@p0, '2024-01-01', 100), (@p1, '2024-01-15', 70)", ann, bob)
        ' Only the 300 advance falls in January; the 400 on 2024-02-02 is excluded.
        Query("INSERT INTO CashAdvance (EMPLOYEE_ID, EnrollDate, Amount) VALUES (@p0, '2024-01-15', 300), (@p0, '2024-02-02', 400)", ann)
        ' Two attendance rows on 01-02 count as one day, so present days are 3. The 02-01 row and
        ' Bob's row don't count.
        Query("INSERT INTO Attendance (EMPLOYEE_ID, AttendanceDate) VALUES (@p0, '2024-01-02'), (@p0, '2024-01-02'), (@p0, '2024-01-03'), (@p0, '2024-01-04'), (@p0, '2024-02-01'), (@p1, '2024-01-05')", ann, bob)
        SignIn("admin", "admin")
        Forms.frmMDIParent.Payroll.PerformClick()
        Dim form = OpenForm(Of frmPayroll1)()
        form.cmbEmployee.SelectedValue = ann
        form.dtpFrom.Value = #1/1/2024#
        form.dtpTo.Value = #1/31/2024#
        form.dtpSalaryDate.Value = #2/5/2024#
        ' Bonus and income tax come only from these fields; Calculate fills the other figures from
        ' the tables.
        form.txtBonus.Text = "150"
        form.txtIncomeTax.Text = "80"
        form.btnCalculate.PerformClick()
        ' gross = 3000 + (90/60*20 + 30/60*10) + 250 + 150; final = gross - 100 - 300 - 80
        Assert.Equal("3000|35|250|3435|100|300|3|2955", String.Join("|", form.txtBasicSalary.Text, form.txtOvertime.Text, form.txtAllowances.Text,
            form.txtGrossPay.Text, form.txtDeduction.Text, form.txtCashAdvance.Text, form.txtPresentDays.Text, form.txtFinalSalary.Text))
        ' Saving stores the figures that Calculate produced along with the three dates.
        Assert.Equal("Record has been saved successfully.", AnswerMsgBox(Sub() form.btnSave.PerformClick()))

        Dim saved = Query("SELECT * FROM Payroll")
        Assert.Equal(1, saved.Rows.Count)
        Dim p = saved.Rows(0)
        Assert.Equal(ann, CLng(p("EMPLOYEE_ID")))
        Assert.Equal({#2/5/2024#, #1/1/2024#, #1/31/2024#}, {CDate(p("SalaryDate")), CDate(p("SalaryDateFrom")), CDate(p("SalaryDateTo"))})
        ' Bonus 150 and tax 80 are stored as well, although they are not among the computed fields
        ' checked above.
        Assert.Equal("3000|35|250|150|3435|100|300|80|2955|3", String.Join("|", p("BasicSalary"), p("Overtime"), p("Allowances"), p("Bonus"), p("GrossPay"),
            p("Deduction"), p("CashAdvance"), p("IncomeTAX"), p("FinalSalary"), p("TotalPresentDays")))
        ' The form is cleared after saving.
        Assert.Equal(-1, form.cmbEmployee.SelectedIndex)
    End Sub

    <Fact>
    Public Sub PayrollFlagsMissingEmployeeAndNonNumericBonusOrTax()
        AddEmployee("E1", "Ann Lee")
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.btnPayroll.PerformClick()
        Dim form = OpenForm(Of frmPayroll1)()
        Assert.Same(Forms.frmMDIParent1, form.MdiParent)
        ' Saving with no employee stops without a message and flags the combo.
        Assert.Null(AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal("Mandatory field.", form.ErrorProvider1.GetError(form.cmbEmployee))
        form.cmbEmployee.SelectedIndex = 0
        form.txtBonus.Text = "much"
        ' A non-numeric bonus is flagged, and the same save clears the employee flag.
        Assert.Null(AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal("Numeric input only!", form.ErrorProvider1.GetError(form.txtBonus))
        Assert.Equal("", form.ErrorProvider1.GetError(form.cmbEmployee))
        form.txtBonus.Text = "0"
        form.txtIncomeTax.Text = "x"
        ' Calculate checks the tax too and leaves the final salary empty instead of computing it.
        ' A save afterwards stores nothing either.
        form.btnCalculate.PerformClick()
        Assert.Equal("Numeric input only!", form.ErrorProvider1.GetError(form.txtIncomeTax))
        Assert.Equal("", form.txtFinalSalary.Text)
        Assert.Null(AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal(0, Query("SELECT * FROM Payroll").Rows.Count)
    End Sub

    <Fact>
    Public Sub PayslipShowsTheChosenPayrollAsItsSalarySlipRow()
        Dim ann As Long = AddEmployee("E1", "Ann Lee")
        Dim bob As Long = AddEmployee("E2", "Bob Roe")
        ' Ann's row is inserted first, so its PAYROLL_ID is 1 after the reset. Bob's row holds
        ' ones, so any mix-up would show in the figures.
        Query("INSERT INTO Payroll (EMPLOYEE_ID, SalaryDate, SalaryDateFrom, SalaryDateTo, BasicSalary, Overtime, Allowances, Bonus, GrossPay, Deduction, CashAdvance, IncomeTAX, FinalSalary, TotalPresentDays)" &
              " VALUES (@p0, '2024-02-05', '2024-01-01', '2024-01-31', 3000, 35, 250, 150, 3435, 100, 300, 80, 2955, 3), (@p1, '2024-02-05', '2024-01-01', '2024-01-31', 1, 1, 1, 1, 1, 1, 1, 1, 1, 1)", ann, bob)
        SignIn("admin", "admin")
        Forms.frmMDIParent.Payslip.PerformClick()
        Dim form = OpenForm(Of frmPayslip1)()
        ' Selecting the value 1 picks Ann's payroll.
        form.cmbPayroll.SelectedValue = 1
        form.btnShow.PerformClick()
        ' The grid is bound to the SalarySlip table of a dsPayroll set, and that table holds only
        ' the chosen payroll.
        Dim slip As DataTable = form.DataGridView1.DataSource
        Assert.IsType(Of dsPayroll)(slip.DataSet)
        Assert.Equal("SalarySlip", slip.TableName)
        Assert.Equal(1, form.DataGridView1.Rows.Count)
        Dim s = slip.Rows(0)
        ' The slip adds the employee's code, name and mobile number (555, from AddEmployee) to the
        ' payroll figures.
        Assert.Equal("1|E1|Ann Lee|555", String.Join("|", s("PAYROLL_ID"), s("EMP_CODE"), s("EmployeesName"), s("MobileNumber")))
        Assert.Equal({#2/5/2024#, #1/1/2024#, #1/31/2024#}, {s("SalaryDate"), s("SalaryDateFrom"), s("SalaryDateTo")})
        Assert.Equal("3000|35|250|150|3435|100|300|80|2955|3", String.Join("|", s("BasicSalary"), s("Overtime"), s("Allowances"), s("Bonus"), s("GrossPay"),
            s("Deduction"), s("CashAdvance"), s("IncomeTAX"), s("FinalSalary"), s("TotalPresentDays")))
    End Sub

    <Fact>
    Public Sub PayslipFlagsAMissingPayroll()
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.btnPayslip.PerformClick()
        Dim form = OpenForm(Of frmPayslip1)()
        Assert.Same(Forms.frmMDIParent1, form.MdiParent)
        form.btnShow.PerformClick()
        ' Show with no payroll chosen flags the combo and leaves the grid empty.
        Assert.Equal("Mandatory field.", form.ErrorProvider1.GetError(form.cmbPayroll))
        Assert.Equal(0, form.DataGridView1.Rows.Count)
    End Sub

    ''' <summary>Opens a report from the menu window (with a range, searches January 2024) and returns the rows of the dsPayroll table it shows.</summary>
    Private Function OpenReport(Of T As Form)(item As ToolStripMenuItem, tableName As String, Optional ranged As Boolean = True) As DataRow()
        ' The item belongs to frmMDIParent1, so callers must sign in with Classic set first.
        item.PerformClick()
        Dim form As Form = OpenForm(Of T)()
        Assert.Same(Forms.frmMDIParent1, form.MdiParent)
        If ranged Then
            ' Controls(name) searches only the form's direct children, so dtpFrom, dtpTo,
            ' btnSearch and DataGridView1 must sit on the form itself. A missing one makes the
            ' cast give Nothing, and the next member access then throws.
            DirectCast(form.Controls("dtpFrom"), DateTimePicker).Value = #1/1/2024#
            DirectCast(form.Controls("dtpTo"), DateTimePicker).Value = #1/31/2024#
            DirectCast(form.Controls("btnSearch"), Button).PerformClick()
        End If
        Dim grid = DirectCast(form.Controls("DataGridView1"), DataGridView)
        Dim table As DataTable = grid.DataSource
        Assert.IsType(Of dsPayroll)(table.DataSet)
        Assert.Equal(tableName, table.TableName)
        ' The grid and table row counts must match, so the grid shows no extra blank row for new
        ' entries.
        Assert.Equal(table.Rows.Count, grid.Rows.Count)
        Return table.Rows.Cast(Of DataRow)().ToArray()
    End Function

    Private Sub SignInClassic()
        Program.Classic = True
        SignIn("admin", "admin")
    End Sub

    <Fact>
    Public Sub ReportListOfEmployeesShowsEveryEmployeeWithReadableSalary()
        AddEmployee("E2", "Bob Roe", "2000")
        AddEmployee("E1", "Ann Lee", "3000")
        SignInClassic()
        ' E2 is added first, yet the report lists E1 first. BasicSalary reads as the plain 3000,
        ' although Employee_Information stores it encoded.
        Dim rows = OpenReport(Of frmReportListOfEmployees)(Forms.frmMDIParent1.ListOfEmployeesToolStripMenuItem, "Employee_Information", False)
        Assert.Equal("E1 Ann Lee 3000|E2 Bob Roe 2000", String.Join("|", rows.Select(Function(r) r("EMP_CODE") & " " & r("EmployeesName") & " " & r("BasicSalary"))))
    End Sub

    <Fact>
    Public Sub ReportAttendanceShowsTheRangeWithShiftAndDepartment()
        Dim ann As Long = AddEmployee("E1", "Ann Lee")
        Query("INSERT INTO Attendance (EMPLOYEE_ID, AttendanceDate, TimeIn, TimeOut) VALUES (@p0, '2024-01-02', '2024-01-02 08:00', '2024-01-02 16:30'), (@p0, '2024-02-01', '2024-02-01 08:00', NULL)", ann)
        SignInClassic()
        ' The February row is outside the range, so exactly one row remains; it carries the shift
        ' and department of its employee.
        Dim r = OpenReport(Of frmReportAttendance)(Forms.frmMDIParent1.AttendanceReportToolStripMenuItem, "AttendanceSummary").Single()
        Assert.Equal("E1|Ann Lee|Shift E1|Dept E1", String.Join("|", r("EMP_CODE"), r("EmployeesName"), r("ShiftName"), r("DepartmentName")))
        Assert.Equal({#1/2/2024#, #1/2/2024 8:00:00 AM#, #1/2/2024 4:30:00 PM#}, {r("AttendanceDate"), r("TimeIn"), r("TimeOut")})
    End Sub

    <Fact>
    Public Sub ReportAllowancesShowsTheRange()
        Dim ann As Long = AddEmployee("E1", "Ann Lee")
        Query("INSERT INTO Allowance (EMPLOYEE_ID, EnrollDate, AllowanceName, AllowanceAmount) VALUES (@p0, '2024-01-31', 'Housing', 250), (@p0, '2024-01-05', 'Food', 40), (@p0, '2024-02-01', 'Late', 9)", ann)
        SignInClassic()
        Dim rows = OpenReport(Of frmReportAllowances)(Forms.frmMDIParent1.AllowanceToolStripMenuItem, "Allowance")
        ' The February 'Late' allowance is dropped, and the January rows come oldest first even
        ' though Housing was inserted first.
        Assert.Equal("E1 2024-01-05 Food 40|E1 2024-01-31 Housing 250", String.Join("|", rows.Select(Function(r) r("EMP_CODE") & " " & Format(r("EnrollDate"), "yyyy-MM-dd") & " " & r("AllowanceName") & " " & r("AllowanceAmount"))))
    End Sub

    <Fact>
    Public Sub ReportOvertimeShowsTheRange()
        Dim ann As Long = AddEmployee("E1", "Ann Lee")
        Query("INSERT INTO Overtime (EMPLOYEE_ID, EnrollDate, StartTime, EndTime, Overtime_Mins, OvertimeRate) VALUES (@p0, '2024-01-10', '2024-01-10 17:00', '2024-01-10 18:30', 90, 20), (@p0, '2023-12-31', NULL, NULL, 60, 5)", ann)
        SignInClassic()
        ' The 2023-12-31 row falls before the range, leaving one row with the employee's code,
        ' name and mobile number.
        Dim r = OpenReport(Of frmReportOvertime)(Forms.frmMDIParent1.OvertimeToolStripMenuItem, "Overtime").Single()
        Assert.Equal("E1|Ann Lee|555|90|20", String.Join("|", r("EMP_CODE"), r("EmployeesName"), r("MobileNumber"), r("Overtime_Mins"), r("OvertimeRate")))
        Assert.Equal({#1/10/2024#, #1/10/2024 5:00:00 PM#, #1/10/2024 6:30:00 PM#}, {r("EnrollDate"), r("StartTime"), r("EndTime")})
    End Sub
End Class
