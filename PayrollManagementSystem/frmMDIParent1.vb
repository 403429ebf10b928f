' Acts as the MDI shell of the payroll application. On load it sets up the database connection
' through dbUtilities. Each toolbar button and menu item then opens a module window as a child
' inside it. Every handler uses the form's VB default instance, so a button and a menu item that
' name the same form share one window rather than opening copies. The About window is the one
' exception and opens as a modal dialog. Closing the shell, from the window frame or from Log Out,
' brings the sign-in form back and hides this window.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Public Class frmMDIParent1

    ''' <summary>
    ''' Counts the generic windows made by ShowNewForm. It only goes up, so numbering carries on
    ''' past windows that have already been closed.
    ''' </summary>
    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' Builds a blank child form titled with the next number and shows it inside this parent. For
    ''' example, the third call gives "Window 3".
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs)
        ' Create a new instance of the form to be created.
        Dim ChildForm As New System.Windows.Forms.Form
        ' Set the Parent Form of the Child window.
        ChildForm.MdiParent = Me

        ' Incremented before use, so the first window is titled "Window 1" rather than "Window 0".
        m_ChildFormNumber += 1
        ChildForm.Text = "Window " & m_ChildFormNumber

        ' Display the new form.
        ChildForm.Show()
    End Sub

    ''' <summary>
    ''' Closes only the windows hosted inside this parent; the parent itself stays open.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ' Each child gets its own Close call. A child that cancels in its own closing handler
            ' stays open while the loop goes on to the rest.
            ChildForm.Close()
        Next
    End Sub

    Private Sub btnEmployee_Click(sender As Object, e As EventArgs) Handles btnEmployee.Click
        ' frmEmployeeDetails1 is the VB default instance, so every click reuses the same window. If
        ' it was closed, the next access creates a fresh one. Setting MdiParent again on an open
        ' window has no further effect.
        frmEmployeeDetails1.MdiParent = Me
        frmEmployeeDetails1.Show()
    End Sub

    Private Sub frmMDIParent1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Runs when the shell first loads, so the connection setup is done before any child window
        ' can be opened from the buttons or menus.
        dbUtilities.InitializeDatabaseConnection()
    End Sub

    Private Sub btnShift_Click(sender As Object, e As EventArgs) Handles btnShift.Click
        ' MdiParent is assigned before Show so that a newly created default instance opens inside
        ' this window rather than as a separate top-level window.
        frmWorkingHours1.MdiParent = Me
        frmWorkingHours1.Show()
    End Sub

    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click
        frmEmployeeList.MdiParent = Me
        frmEmployeeList.Show()
    End Sub

    Private Sub btnCompany_Click(sender As Object, e As EventArgs) Handles btnCompany.Click
        frmCompanyProfile1.MdiParent = Me
        frmCompanyProfile1.Show()
    End Sub

    Private Sub btnOvertime_Click(sender As Object, e As EventArgs) Handles btnOvertime.Click
        frmOvertime1.MdiParent = Me
        frmOvertime1.Show()
    End Sub

    Private Sub btnDeduction_Click(sender As Object, e As EventArgs) Handles btnDeduction.Click
        frmDeductions.MdiParent = Me
        frmDeductions.Show()
    End Sub

    Private Sub btnAllowances_Click(sender As Object, e As EventArgs) Handles btnAllowances.Click
        frmAllowance.MdiParent = Me
        frmAllowance.Show()
    End Sub

    Private Sub btnCash_Click(sender As Object, e As EventArgs) Handles btnCash.Click
        frmCash.MdiParent = Me
        frmCash.Show()
    End Sub

    Private Sub btnLeave_Click(sender As Object, e As EventArgs) Handles btnLeave.Click
        frmLeave1.MdiParent = Me
        frmLeave1.Show()
    End Sub

    ''' <summary>
    ''' Opens the same default instance as btnCompany, so the button and this menu item bring up one
    ''' shared window.
    ''' </summary>
    Private Sub CompanyDetailsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompanyDetailsToolStripMenuItem.Click
        frmCompanyProfile1.MdiParent = Me
        frmCompanyProfile1.Show()
    End Sub

    Private Sub ShiftManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShiftManagementToolStripMenuItem.Click
        frmWorkingHours1.MdiParent = Me
        frmWorkingHours1.Show()
    End Sub

    Private Sub DepartmentInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DepartmentInformationToolStripMenuItem.Click
        frmDepartment1.MdiParent = Me
        frmDepartment1.Show()
    End Sub

    Private Sub DesignationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DesignationToolStripMenuItem.Click
        frmDesignation1.MdiParent = Me
        frmDesignation1.Show()
    End Sub

    Private Sub EmployeeDetailsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeeDetailsToolStripMenuItem.Click
        frmEmployeeDetails1.MdiParent = Me
        frmEmployeeDetails1.Show()
    End Sub

    Private Sub EmployeeListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeeListToolStripMenuItem.Click
        frmEmployeeList.MdiParent = Me
        frmEmployeeList.Show()
    End Sub

    Private Sub LeaveManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LeaveManagementToolStripMenuItem.Click
        frmLeave1.MdiParent = Me
        frmLeave1.Show()
    End Sub

    Private Sub OvertimeEarningsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OvertimeEarningsToolStripMenuItem.Click
        frmOvertime1.MdiParent = Me
        frmOvertime1.Show()
    End Sub

    Private Sub AllowancesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllowancesToolStripMenuItem.Click
        frmAllowance.MdiParent = Me
        frmAllowance.Show()
    End Sub

    Private Sub DeductionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeductionsToolStripMenuItem.Click
        frmDeductions.MdiParent = Me
        frmDeductions.Show()
    End Sub

    Private Sub CashAdvanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CashAdvanceToolStripMenuItem.Click
        frmCash.MdiParent = Me
        frmCash.Show()
    End Sub

    Private Sub ApplicationUserToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApplicationUserToolStripMenuItem.Click
        frmApplicationUser1.MdiParent = Me
        frmApplicationUser1.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' Shown modally and without MdiParent, because a form that is an MDI child cannot be
        ' displayed with ShowDialog. The shell waits on this line until the dialog is closed.
        frmAboutPayrollSystem.ShowDialog()
    End Sub

    Private Sub ListOfAvailedLeaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListOfAvailedLeaveToolStripMenuItem.Click
        frmListOfAvailedLeave1.MdiParent = Me
        frmListOfAvailedLeave1.Show()
    End Sub

    Private Sub ListOfAllowancesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListOfAllowancesToolStripMenuItem.Click
        frmListOfAllowances.MdiParent = Me
        frmListOfAllowances.Show()
    End Sub

    Private Sub ListOfDeductionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListOfDeductionsToolStripMenuItem.Click
        frmListOfDeductions.MdiParent = Me
        frmListOfDeductions.Show()
    End Sub

    ''' <summary>
    ''' Also reached from Log Out through Me.Close. e.Cancel is left unset, so the close still
    ''' completes after the sign-in form has been shown and this window hidden.
    ''' </summary>
    Private Sub frmMDIParent1_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        ' Sign-in is shown before the shell hides, so an application window stays on screen
        ' throughout the switch.
        frmLogIn.Show()
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Closing goes through the Closing handler, which returns to sign-in.
    ''' </summary>
    Private Sub LogOutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogOutToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ListOfOvertimeEarningsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListOfOvertimeEarningsToolStripMenuItem.Click
        frmListOfOvertimeEarnings1.MdiParent = Me
        frmListOfOvertimeEarnings1.Show()
    End Sub

    Private Sub ListOfCashAdvanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListOfCashAdvanceToolStripMenuItem.Click
        frmListOfCashAdvance.MdiParent = Me
        frmListOfCashAdvance.Show()
    End Sub

    Private Sub FingerprintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FingerprintToolStripMenuItem.Click
        frmFingerprintRegistration.MdiParent = Me
        frmFingerprintRegistration.Show()
    End Sub

    Private Sub AttendanceCardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AttendanceCardToolStripMenuItem.Click
        frmAttendanceCard1.MdiParent = Me
        frmAttendanceCard1.Show()
    End Sub

    Private Sub AttendanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AttendanceToolStripMenuItem.Click
        frmManualAttendance1.MdiParent = Me
        frmManualAttendance1.Show()
    End Sub

    Private Sub AttendanceListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AttendanceListToolStripMenuItem.Click
        frmAttendanceList1.MdiParent = Me
        frmAttendanceList1.Show()
    End Sub

    ''' <summary>
    ''' Opens the same manual attendance instance as the Attendance menu item, so both paths lead to
    ''' one window.
    ''' </summary>
    Private Sub btnAttendance_Click(sender As Object, e As EventArgs) Handles btnAttendance.Click
        frmManualAttendance1.MdiParent = Me
        frmManualAttendance1.Show()
    End Sub

    ''' <summary>
    ''' Report windows, like the list windows, are ordinary MDI children and can stay open alongside
    ''' the data-entry windows.
    ''' </summary>
    Private Sub ListOfEmployeesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListOfEmployeesToolStripMenuItem.Click
        frmReportListOfEmployees.MdiParent = Me
        frmReportListOfEmployees.Show()
    End Sub

    Private Sub AttendanceReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AttendanceReportToolStripMenuItem.Click
        frmReportAttendance.MdiParent = Me
        frmReportAttendance.Show()
    End Sub

    Private Sub AllowanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllowanceToolStripMenuItem.Click
        frmReportAllowances.MdiParent = Me
        frmReportAllowances.Show()
    End Sub

    Private Sub OvertimeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OvertimeToolStripMenuItem.Click
        frmReportOvertime.MdiParent = Me
        frmReportOvertime.Show()
    End Sub

    ''' <summary>
    ''' Clicking again while the window is open reuses that instance, so any input already typed
    ''' into it is kept.
    ''' </summary>
    Private Sub btnPayroll_Click(sender As Object, e As EventArgs) Handles btnPayroll.Click
        frmPayroll1.MdiParent = Me
        frmPayroll1.Show()
    End Sub

    Private Sub btnPayslip_Click(sender As Object, e As EventArgs) Handles btnPayslip.Click
        frmPayslip1.MdiParent = Me
        frmPayslip1.Show()
    End Sub

    ''' <summary>
    ''' Change Password is a child like the others, so Close All closes it together with the rest.
    ''' </summary>
    Private Sub ChangePasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        frmChangePassword.MdiParent = Me
        frmChangePassword.Show()
    End Sub

    Private Sub CompanyInformationMenu_Click(sender As Object, e As EventArgs) Handles CompanyInformationMenu.Click

    End Sub

End Class
