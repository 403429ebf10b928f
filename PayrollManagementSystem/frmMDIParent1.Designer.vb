<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIParent1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMDIParent1))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyInformationMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShiftManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.DepartmentInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.DesignationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageEmployeeMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttendanceCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FingerprintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.AttendanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttendanceListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.LeaveManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListOfAvailedLeaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.OvertimeEarningsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListOfOvertimeEarningsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AllowancesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListOfAllowancesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeductionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListOfDeductionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CashAdvanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListOfCashAdvanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListOfEmployeesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.AttendanceReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.AllowanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.OvertimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserInformationMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplicationUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnAttendance = New System.Windows.Forms.Button()
        Me.btnAllowances = New System.Windows.Forms.Button()
        Me.btnCash = New System.Windows.Forms.Button()
        Me.btnDeduction = New System.Windows.Forms.Button()
        Me.btnOvertime = New System.Windows.Forms.Button()
        Me.btnLeave = New System.Windows.Forms.Button()
        Me.btnPayslip = New System.Windows.Forms.Button()
        Me.btnPayroll = New System.Windows.Forms.Button()
        Me.btnShift = New System.Windows.Forms.Button()
        Me.btnList = New System.Windows.Forms.Button()
        Me.btnEmployee = New System.Windows.Forms.Button()
        Me.btnCompany = New System.Windows.Forms.Button()
        Me.LogOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsslUserFullName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.MenuStrip.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.CompanyInformationMenu, Me.ManageEmployeeMenu, Me.ReportsToolStripMenuItem, Me.UserInformationMenu, Me.WindowsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(860, 25)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogOutToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(39, 21)
        Me.FileMenu.Text = "&File"
        '
        'CompanyInformationMenu
        '
        Me.CompanyInformationMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompanyDetailsToolStripMenuItem, Me.ToolStripMenuItem6, Me.ShiftManagementToolStripMenuItem, Me.ToolStripMenuItem7, Me.DepartmentInformationToolStripMenuItem, Me.ToolStripMenuItem8, Me.DesignationToolStripMenuItem})
        Me.CompanyInformationMenu.Name = "CompanyInformationMenu"
        Me.CompanyInformationMenu.Size = New System.Drawing.Size(146, 21)
        Me.CompanyInformationMenu.Text = "Company Information"
        '
        'CompanyDetailsToolStripMenuItem
        '
        Me.CompanyDetailsToolStripMenuItem.Name = "CompanyDetailsToolStripMenuItem"
        Me.CompanyDetailsToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.CompanyDetailsToolStripMenuItem.Text = "Company Details"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(213, 6)
        '
        'ShiftManagementToolStripMenuItem
        '
        Me.ShiftManagementToolStripMenuItem.Name = "ShiftManagementToolStripMenuItem"
        Me.ShiftManagementToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.ShiftManagementToolStripMenuItem.Text = "Shift Management"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(213, 6)
        '
        'DepartmentInformationToolStripMenuItem
        '
        Me.DepartmentInformationToolStripMenuItem.Name = "DepartmentInformationToolStripMenuItem"
        Me.DepartmentInformationToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.DepartmentInformationToolStripMenuItem.Text = "Department Information"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(213, 6)
        '
        'DesignationToolStripMenuItem
        '
        Me.DesignationToolStripMenuItem.Name = "DesignationToolStripMenuItem"
        Me.DesignationToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.DesignationToolStripMenuItem.Text = "Designation Information"
        '
        'ManageEmployeeMenu
        '
        Me.ManageEmployeeMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmployeeDetailsToolStripMenuItem, Me.AttendanceCardToolStripMenuItem, Me.FingerprintToolStripMenuItem, Me.EmployeeListToolStripMenuItem, Me.ToolStripMenuItem10, Me.AttendanceToolStripMenuItem, Me.AttendanceListToolStripMenuItem, Me.ToolStripMenuItem1, Me.LeaveManagementToolStripMenuItem, Me.ListOfAvailedLeaveToolStripMenuItem, Me.ToolStripMenuItem2, Me.OvertimeEarningsToolStripMenuItem, Me.ListOfOvertimeEarningsToolStripMenuItem, Me.ToolStripMenuItem3, Me.AllowancesToolStripMenuItem, Me.ListOfAllowancesToolStripMenuItem, Me.ToolStripMenuItem4, Me.DeductionsToolStripMenuItem, Me.ListOfDeductionsToolStripMenuItem, Me.ToolStripMenuItem5, Me.CashAdvanceToolStripMenuItem, Me.ListOfCashAdvanceToolStripMenuItem})
        Me.ManageEmployeeMenu.Name = "ManageEmployeeMenu"
        Me.ManageEmployeeMenu.Size = New System.Drawing.Size(129, 21)
        Me.ManageEmployeeMenu.Text = "Manage Employee"
        '
        'EmployeeDetailsToolStripMenuItem
        '
        Me.EmployeeDetailsToolStripMenuItem.Name = "EmployeeDetailsToolStripMenuItem"
        Me.EmployeeDetailsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.EmployeeDetailsToolStripMenuItem.Text = "Employee Details"
        '
        'AttendanceCardToolStripMenuItem
        '
        Me.AttendanceCardToolStripMenuItem.Name = "AttendanceCardToolStripMenuItem"
        Me.AttendanceCardToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.AttendanceCardToolStripMenuItem.Text = "Attendance Card"
        '
        'FingerprintToolStripMenuItem
        '
        Me.FingerprintToolStripMenuItem.Name = "FingerprintToolStripMenuItem"
        Me.FingerprintToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.FingerprintToolStripMenuItem.Text = "Fingerprint Registration"
        '
        'EmployeeListToolStripMenuItem
        '
        Me.EmployeeListToolStripMenuItem.Name = "EmployeeListToolStripMenuItem"
        Me.EmployeeListToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.EmployeeListToolStripMenuItem.Text = "Employee List"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(219, 6)
        '
        'AttendanceToolStripMenuItem
        '
        Me.AttendanceToolStripMenuItem.Name = "AttendanceToolStripMenuItem"
        Me.AttendanceToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.AttendanceToolStripMenuItem.Text = "Attendance"
        '
        'AttendanceListToolStripMenuItem
        '
        Me.AttendanceListToolStripMenuItem.Name = "AttendanceListToolStripMenuItem"
        Me.AttendanceListToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.AttendanceListToolStripMenuItem.Text = "Attendance List"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(219, 6)
        '
        'LeaveManagementToolStripMenuItem
        '
        Me.LeaveManagementToolStripMenuItem.Name = "LeaveManagementToolStripMenuItem"
        Me.LeaveManagementToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.LeaveManagementToolStripMenuItem.Text = "Leave Management"
        '
        'ListOfAvailedLeaveToolStripMenuItem
        '
        Me.ListOfAvailedLeaveToolStripMenuItem.Name = "ListOfAvailedLeaveToolStripMenuItem"
        Me.ListOfAvailedLeaveToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ListOfAvailedLeaveToolStripMenuItem.Text = "List of Availed Leave"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(219, 6)
        '
        'OvertimeEarningsToolStripMenuItem
        '
        Me.OvertimeEarningsToolStripMenuItem.Name = "OvertimeEarningsToolStripMenuItem"
        Me.OvertimeEarningsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.OvertimeEarningsToolStripMenuItem.Text = "Overtime Earnings"
        '
        'ListOfOvertimeEarningsToolStripMenuItem
        '
        Me.ListOfOvertimeEarningsToolStripMenuItem.Name = "ListOfOvertimeEarningsToolStripMenuItem"
        Me.ListOfOvertimeEarningsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ListOfOvertimeEarningsToolStripMenuItem.Text = "List of Overtime Earnings"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(219, 6)
        '
        'AllowancesToolStripMenuItem
        '
        Me.AllowancesToolStripMenuItem.Name = "AllowancesToolStripMenuItem"
        Me.AllowancesToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.AllowancesToolStripMenuItem.Text = "Allowances"
        '
        'ListOfAllowancesToolStripMenuItem
        '
        Me.ListOfAllowancesToolStripMenuItem.Name = "ListOfAllowancesToolStripMenuItem"
        Me.ListOfAllowancesToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ListOfAllowancesToolStripMenuItem.Text = "List of Allowances"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(219, 6)
        '
        'DeductionsToolStripMenuItem
        '
        Me.DeductionsToolStripMenuItem.Name = "DeductionsToolStripMenuItem"
        Me.DeductionsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.DeductionsToolStripMenuItem.Text = "Deduction"
        '
        'ListOfDeductionsToolStripMenuItem
        '
        Me.ListOfDeductionsToolStripMenuItem.Name = "ListOfDeductionsToolStripMenuItem"
        Me.ListOfDeductionsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ListOfDeductionsToolStripMenuItem.Text = "List of Deductions"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(219, 6)
        '
        'CashAdvanceToolStripMenuItem
        '
        Me.CashAdvanceToolStripMenuItem.Name = "CashAdvanceToolStripMenuItem"
        Me.CashAdvanceToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.CashAdvanceToolStripMenuItem.Text = "Cash Advance"
        '
        'ListOfCashAdvanceToolStripMenuItem
        '
        Me.ListOfCashAdvanceToolStripMenuItem.Name = "ListOfCashAdvanceToolStripMenuItem"
        Me.ListOfCashAdvanceToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ListOfCashAdvanceToolStripMenuItem.Text = "List of Cash Advance"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListOfEmployeesToolStripMenuItem, Me.ToolStripMenuItem11, Me.AttendanceReportToolStripMenuItem, Me.ToolStripMenuItem12, Me.AllowanceToolStripMenuItem, Me.ToolStripMenuItem13, Me.OvertimeToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(66, 21)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'ListOfEmployeesToolStripMenuItem
        '
        Me.ListOfEmployeesToolStripMenuItem.Name = "ListOfEmployeesToolStripMenuItem"
        Me.ListOfEmployeesToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ListOfEmployeesToolStripMenuItem.Text = "List of Employees"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(175, 6)
        '
        'AttendanceReportToolStripMenuItem
        '
        Me.AttendanceReportToolStripMenuItem.Name = "AttendanceReportToolStripMenuItem"
        Me.AttendanceReportToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.AttendanceReportToolStripMenuItem.Text = "Attendance"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(175, 6)
        '
        'AllowanceToolStripMenuItem
        '
        Me.AllowanceToolStripMenuItem.Name = "AllowanceToolStripMenuItem"
        Me.AllowanceToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.AllowanceToolStripMenuItem.Text = "Allowances"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(175, 6)
        '
        'OvertimeToolStripMenuItem
        '
        Me.OvertimeToolStripMenuItem.Name = "OvertimeToolStripMenuItem"
        Me.OvertimeToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.OvertimeToolStripMenuItem.Text = "Overtime"
        '
        'UserInformationMenu
        '
        Me.UserInformationMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApplicationUserToolStripMenuItem, Me.ChangePasswordToolStripMenuItem})
        Me.UserInformationMenu.Name = "UserInformationMenu"
        Me.UserInformationMenu.Size = New System.Drawing.Size(118, 21)
        Me.UserInformationMenu.Text = "User Information"
        '
        'ApplicationUserToolStripMenuItem
        '
        Me.ApplicationUserToolStripMenuItem.Name = "ApplicationUserToolStripMenuItem"
        Me.ApplicationUserToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ApplicationUserToolStripMenuItem.Text = "Application User"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "Change Password"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseAllToolStripMenuItem, Me.ToolStripMenuItem9})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(73, 21)
        Me.WindowsMenu.Text = "&Windows"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&lose All"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(123, 6)
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(47, 21)
        Me.HelpMenu.Text = "&Help"
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.StatusStrip.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsslUserFullName})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 489)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(860, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnPayslip)
        Me.Panel1.Controls.Add(Me.btnPayroll)
        Me.Panel1.Controls.Add(Me.btnShift)
        Me.Panel1.Controls.Add(Me.btnList)
        Me.Panel1.Controls.Add(Me.btnEmployee)
        Me.Panel1.Controls.Add(Me.btnCompany)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(860, 70)
        Me.Panel1.TabIndex = 9
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "dhb_mnu_Receipt-WF.png")
        Me.ImageList1.Images.SetKeyName(1, "dhb_mnu_Identity-WF.png")
        Me.ImageList1.Images.SetKeyName(2, "dhb_mnu_Appointment-WF.png")
        Me.ImageList1.Images.SetKeyName(3, "dhb_mnu_Black List.png")
        Me.ImageList1.Images.SetKeyName(4, "dhb_mnu_Employee.png")
        Me.ImageList1.Images.SetKeyName(5, "dhb_mnu_Office.png")
        Me.ImageList1.Images.SetKeyName(6, "dhb_mnu_Date-WF.png")
        Me.ImageList1.Images.SetKeyName(7, "dhb_mnu_Reminder clock-WF.png")
        Me.ImageList1.Images.SetKeyName(8, "dhb_mnu_Note-02.png")
        Me.ImageList1.Images.SetKeyName(9, "dhb_mnu_Clock.png")
        Me.ImageList1.Images.SetKeyName(10, "dhb_mnu_Cash.png")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btnAttendance)
        Me.Panel2.Controls.Add(Me.btnAllowances)
        Me.Panel2.Controls.Add(Me.btnCash)
        Me.Panel2.Controls.Add(Me.btnDeduction)
        Me.Panel2.Controls.Add(Me.btnOvertime)
        Me.Panel2.Controls.Add(Me.btnLeave)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 95)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(104, 394)
        Me.Panel2.TabIndex = 10
        '
        'btnAttendance
        '
        Me.btnAttendance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnAttendance.FlatAppearance.BorderSize = 0
        Me.btnAttendance.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnAttendance.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnAttendance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAttendance.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnAttendance.ForeColor = System.Drawing.Color.White
        Me.btnAttendance.ImageIndex = 9
        Me.btnAttendance.ImageList = Me.ImageList1
        Me.btnAttendance.Location = New System.Drawing.Point(4, 315)
        Me.btnAttendance.Name = "btnAttendance"
        Me.btnAttendance.Size = New System.Drawing.Size(96, 60)
        Me.btnAttendance.TabIndex = 17
        Me.btnAttendance.Text = "Attendance"
        Me.btnAttendance.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnAttendance.UseVisualStyleBackColor = False
        '
        'btnAllowances
        '
        Me.btnAllowances.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnAllowances.FlatAppearance.BorderSize = 0
        Me.btnAllowances.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnAllowances.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnAllowances.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAllowances.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnAllowances.ForeColor = System.Drawing.Color.White
        Me.btnAllowances.ImageIndex = 8
        Me.btnAllowances.ImageList = Me.ImageList1
        Me.btnAllowances.Location = New System.Drawing.Point(4, 189)
        Me.btnAllowances.Name = "btnAllowances"
        Me.btnAllowances.Size = New System.Drawing.Size(96, 60)
        Me.btnAllowances.TabIndex = 17
        Me.btnAllowances.Text = "Allowances"
        Me.btnAllowances.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnAllowances.UseVisualStyleBackColor = False
        '
        'btnCash
        '
        Me.btnCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnCash.FlatAppearance.BorderSize = 0
        Me.btnCash.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnCash.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnCash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCash.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnCash.ForeColor = System.Drawing.Color.White
        Me.btnCash.ImageIndex = 10
        Me.btnCash.ImageList = Me.ImageList1
        Me.btnCash.Location = New System.Drawing.Point(4, 252)
        Me.btnCash.Name = "btnCash"
        Me.btnCash.Size = New System.Drawing.Size(96, 60)
        Me.btnCash.TabIndex = 16
        Me.btnCash.Text = "Cash Adv."
        Me.btnCash.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCash.UseVisualStyleBackColor = False
        '
        'btnDeduction
        '
        Me.btnDeduction.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnDeduction.FlatAppearance.BorderSize = 0
        Me.btnDeduction.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnDeduction.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnDeduction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeduction.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnDeduction.ForeColor = System.Drawing.Color.White
        Me.btnDeduction.ImageIndex = 8
        Me.btnDeduction.ImageList = Me.ImageList1
        Me.btnDeduction.Location = New System.Drawing.Point(4, 126)
        Me.btnDeduction.Name = "btnDeduction"
        Me.btnDeduction.Size = New System.Drawing.Size(96, 60)
        Me.btnDeduction.TabIndex = 15
        Me.btnDeduction.Text = "Deduction"
        Me.btnDeduction.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDeduction.UseVisualStyleBackColor = False
        '
        'btnOvertime
        '
        Me.btnOvertime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnOvertime.FlatAppearance.BorderSize = 0
        Me.btnOvertime.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnOvertime.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnOvertime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOvertime.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnOvertime.ForeColor = System.Drawing.Color.White
        Me.btnOvertime.ImageIndex = 7
        Me.btnOvertime.ImageList = Me.ImageList1
        Me.btnOvertime.Location = New System.Drawing.Point(4, 63)
        Me.btnOvertime.Name = "btnOvertime"
        Me.btnOvertime.Size = New System.Drawing.Size(96, 60)
        Me.btnOvertime.TabIndex = 15
        Me.btnOvertime.Text = "Overtime"
        Me.btnOvertime.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOvertime.UseVisualStyleBackColor = False
        '
        'btnLeave
        '
        Me.btnLeave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnLeave.FlatAppearance.BorderSize = 0
        Me.btnLeave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnLeave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnLeave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLeave.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnLeave.ForeColor = System.Drawing.Color.White
        Me.btnLeave.ImageIndex = 6
        Me.btnLeave.ImageList = Me.ImageList1
        Me.btnLeave.Location = New System.Drawing.Point(4, 0)
        Me.btnLeave.Name = "btnLeave"
        Me.btnLeave.Size = New System.Drawing.Size(96, 60)
        Me.btnLeave.TabIndex = 15
        Me.btnLeave.Text = "Leave"
        Me.btnLeave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnLeave.UseVisualStyleBackColor = False
        '
        'btnPayslip
        '
        Me.btnPayslip.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnPayslip.FlatAppearance.BorderSize = 0
        Me.btnPayslip.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnPayslip.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnPayslip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayslip.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnPayslip.ForeColor = System.Drawing.Color.White
        Me.btnPayslip.ImageIndex = 0
        Me.btnPayslip.ImageList = Me.ImageList1
        Me.btnPayslip.Location = New System.Drawing.Point(499, 6)
        Me.btnPayslip.Name = "btnPayslip"
        Me.btnPayslip.Size = New System.Drawing.Size(96, 60)
        Me.btnPayslip.TabIndex = 17
        Me.btnPayslip.Text = "Payslip"
        Me.btnPayslip.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPayslip.UseVisualStyleBackColor = False
        '
        'btnPayroll
        '
        Me.btnPayroll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnPayroll.FlatAppearance.BorderSize = 0
        Me.btnPayroll.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnPayroll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnPayroll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayroll.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnPayroll.ForeColor = System.Drawing.Color.White
        Me.btnPayroll.ImageIndex = 1
        Me.btnPayroll.ImageList = Me.ImageList1
        Me.btnPayroll.Location = New System.Drawing.Point(400, 6)
        Me.btnPayroll.Name = "btnPayroll"
        Me.btnPayroll.Size = New System.Drawing.Size(96, 60)
        Me.btnPayroll.TabIndex = 16
        Me.btnPayroll.Text = "Payroll"
        Me.btnPayroll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPayroll.UseVisualStyleBackColor = False
        '
        'btnShift
        '
        Me.btnShift.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnShift.FlatAppearance.BorderSize = 0
        Me.btnShift.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnShift.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnShift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShift.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnShift.ForeColor = System.Drawing.Color.White
        Me.btnShift.ImageIndex = 2
        Me.btnShift.ImageList = Me.ImageList1
        Me.btnShift.Location = New System.Drawing.Point(301, 6)
        Me.btnShift.Name = "btnShift"
        Me.btnShift.Size = New System.Drawing.Size(96, 60)
        Me.btnShift.TabIndex = 16
        Me.btnShift.Text = "Shift"
        Me.btnShift.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnShift.UseVisualStyleBackColor = False
        '
        'btnList
        '
        Me.btnList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnList.FlatAppearance.BorderSize = 0
        Me.btnList.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnList.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnList.ForeColor = System.Drawing.Color.White
        Me.btnList.ImageIndex = 3
        Me.btnList.ImageList = Me.ImageList1
        Me.btnList.Location = New System.Drawing.Point(202, 6)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(96, 60)
        Me.btnList.TabIndex = 15
        Me.btnList.Text = "List View"
        Me.btnList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnList.UseVisualStyleBackColor = False
        '
        'btnEmployee
        '
        Me.btnEmployee.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnEmployee.FlatAppearance.BorderSize = 0
        Me.btnEmployee.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnEmployee.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnEmployee.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEmployee.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnEmployee.ForeColor = System.Drawing.Color.White
        Me.btnEmployee.ImageIndex = 4
        Me.btnEmployee.ImageList = Me.ImageList1
        Me.btnEmployee.Location = New System.Drawing.Point(103, 6)
        Me.btnEmployee.Name = "btnEmployee"
        Me.btnEmployee.Size = New System.Drawing.Size(96, 60)
        Me.btnEmployee.TabIndex = 15
        Me.btnEmployee.Text = "Employee"
        Me.btnEmployee.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnEmployee.UseVisualStyleBackColor = False
        '
        'btnCompany
        '
        Me.btnCompany.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnCompany.FlatAppearance.BorderSize = 0
        Me.btnCompany.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnCompany.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnCompany.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCompany.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.btnCompany.ForeColor = System.Drawing.Color.White
        Me.btnCompany.ImageIndex = 5
        Me.btnCompany.ImageList = Me.ImageList1
        Me.btnCompany.Location = New System.Drawing.Point(4, 6)
        Me.btnCompany.Name = "btnCompany"
        Me.btnCompany.Size = New System.Drawing.Size(96, 60)
        Me.btnCompany.TabIndex = 14
        Me.btnCompany.Text = "Company"
        Me.btnCompany.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCompany.UseVisualStyleBackColor = False
        '
        'LogOutToolStripMenuItem
        '
        Me.LogOutToolStripMenuItem.Image = My.Resources.Resources._10233_Logout_WF
        Me.LogOutToolStripMenuItem.Name = "LogOutToolStripMenuItem"
        Me.LogOutToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.LogOutToolStripMenuItem.Text = "LogOut"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.Help___02
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'tsslUserFullName
        '
        Me.tsslUserFullName.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsslUserFullName.Image = My.Resources.Resources.cc_sce_User
        Me.tsslUserFullName.Name = "tsslUserFullName"
        Me.tsslUserFullName.Size = New System.Drawing.Size(95, 16)
        Me.tsslUserFullName.Text = "UserFullname"
        '
        'frmMDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 511)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "frmMDIParent1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payroll Integrated With Attendance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApplicationUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsslUserFullName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ManageEmployeeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyInformationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserInformationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnCompany As System.Windows.Forms.Button
    Friend WithEvents btnList As System.Windows.Forms.Button
    Friend WithEvents btnEmployee As System.Windows.Forms.Button
    Friend WithEvents btnDeduction As System.Windows.Forms.Button
    Friend WithEvents btnOvertime As System.Windows.Forms.Button
    Friend WithEvents btnLeave As System.Windows.Forms.Button
    Friend WithEvents btnPayroll As System.Windows.Forms.Button
    Friend WithEvents btnShift As System.Windows.Forms.Button
    Friend WithEvents btnCash As System.Windows.Forms.Button
    Friend WithEvents btnPayslip As System.Windows.Forms.Button
    Friend WithEvents btnAllowances As System.Windows.Forms.Button
    Friend WithEvents EmployeeDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeeListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LeaveManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListOfAvailedLeaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OvertimeEarningsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListOfOvertimeEarningsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AllowancesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListOfAllowancesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeductionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListOfDeductionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CashAdvanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShiftManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DepartmentInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DesignationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListOfCashAdvanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FingerprintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttendanceCardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AttendanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttendanceListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnAttendance As System.Windows.Forms.Button
    Friend WithEvents ReportsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ListOfEmployeesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As ToolStripSeparator
    Friend WithEvents AttendanceReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As ToolStripSeparator
    Friend WithEvents AllowanceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As ToolStripSeparator
    Friend WithEvents OvertimeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents ChangePasswordToolStripMenuItem As ToolStripMenuItem
End Class
