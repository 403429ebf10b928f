<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDIParent
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMDIParent))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.LogOut = New DevExpress.XtraBars.BarButtonItem()
        Me.CaptionBarCloseAllWindows = New DevExpress.XtraBars.BarButtonItem()
        Me.CompanyDetails = New DevExpress.XtraBars.BarButtonItem()
        Me.ShiftManagement = New DevExpress.XtraBars.BarButtonItem()
        Me.DepartmentInformation = New DevExpress.XtraBars.BarButtonItem()
        Me.DesignationInformation = New DevExpress.XtraBars.BarButtonItem()
        Me.SkinDropDownButtonItem1 = New DevExpress.XtraBars.SkinDropDownButtonItem()
        Me.SkinPaletteDropDownButtonItem1 = New DevExpress.XtraBars.SkinPaletteDropDownButtonItem()
        Me.EmployeeDetails = New DevExpress.XtraBars.BarButtonItem()
        Me.EmployeeList = New DevExpress.XtraBars.BarButtonItem()
        Me.CloseAllWindows = New DevExpress.XtraBars.BarButtonItem()
        Me.WelcomeStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.ApplicationSetting = New DevExpress.XtraBars.BarButtonItem()
        Me.AttendanceCard = New DevExpress.XtraBars.BarButtonItem()
        Me.AttendanceList = New DevExpress.XtraBars.BarButtonItem()
        Me.LeaveManagement = New DevExpress.XtraBars.BarButtonItem()
        Me.ListOfAvailedLeave = New DevExpress.XtraBars.BarButtonItem()
        Me.OvertimeEarnings = New DevExpress.XtraBars.BarButtonItem()
        Me.OvertimeList = New DevExpress.XtraBars.BarButtonItem()
        Me.Payroll = New DevExpress.XtraBars.BarButtonItem()
        Me.Payslip = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.ManualAttendance = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemHypertextLabel1 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel()
        Me.RepositoryItemHypertextLabel2 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel()
        Me.RepositoryItemHypertextLabel3 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.ToastNotificationsManager1 = New DevExpress.XtraBars.ToastNotifications.ToastNotificationsManager(Me.components)
        Me.UserSetting = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHypertextLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHypertextLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToastNotificationsManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.CaptionBarItemLinks.Add(Me.LogOut)
        Me.RibbonControl.CaptionBarItemLinks.Add(Me.CaptionBarCloseAllWindows)
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.LogOut, Me.CaptionBarCloseAllWindows, Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.CompanyDetails, Me.ShiftManagement, Me.DepartmentInformation, Me.DesignationInformation, Me.SkinDropDownButtonItem1, Me.SkinPaletteDropDownButtonItem1, Me.EmployeeDetails, Me.EmployeeList, Me.CloseAllWindows, Me.WelcomeStatus, Me.ApplicationSetting, Me.AttendanceCard, Me.AttendanceList, Me.LeaveManagement, Me.ListOfAvailedLeave, Me.OvertimeEarnings, Me.OvertimeList, Me.Payroll, Me.Payslip, Me.BarStaticItem2, Me.ManualAttendance, Me.UserSetting})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 33
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage3, Me.RibbonPage4, Me.RibbonPage2})
        Me.RibbonControl.QuickToolbarItemLinks.Add(Me.DepartmentInformation)
        Me.RibbonControl.QuickToolbarItemLinks.Add(Me.DesignationInformation)
        Me.RibbonControl.QuickToolbarItemLinks.Add(Me.ShiftManagement)
        Me.RibbonControl.QuickToolbarItemLinks.Add(Me.LogOut)
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHypertextLabel1, Me.RepositoryItemHypertextLabel2, Me.RepositoryItemHypertextLabel3, Me.RepositoryItemTextEdit1})
        Me.RibbonControl.Size = New System.Drawing.Size(1177, 158)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'LogOut
        '
        Me.LogOut.Caption = "LogOut"
        Me.LogOut.Hint = "Log Out"
        Me.LogOut.Id = 1
        Me.LogOut.ImageOptions.Image = CType(resources.GetObject("LogOut.ImageOptions.Image"), System.Drawing.Image)
        Me.LogOut.Name = "LogOut"
        Me.LogOut.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.[Default]), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        ToolTipItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipItem1.Text = "LogOut"
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.LogOut.SuperTip = SuperToolTip1
        '
        'CaptionBarCloseAllWindows
        '
        Me.CaptionBarCloseAllWindows.Caption = "Close all windoes"
        Me.CaptionBarCloseAllWindows.Id = 14
        Me.CaptionBarCloseAllWindows.ImageOptions.Image = CType(resources.GetObject("CaptionBarCloseAllWindows.ImageOptions.Image"), System.Drawing.Image)
        Me.CaptionBarCloseAllWindows.ImageOptions.LargeImage = CType(resources.GetObject("CaptionBarCloseAllWindows.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.CaptionBarCloseAllWindows.Name = "CaptionBarCloseAllWindows"
        '
        'CompanyDetails
        '
        Me.CompanyDetails.Caption = "Company Details"
        Me.CompanyDetails.Hint = "Company Details"
        Me.CompanyDetails.Id = 2
        Me.CompanyDetails.ImageOptions.SvgImage = CType(resources.GetObject("CompanyDetails.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.CompanyDetails.Name = "CompanyDetails"
        '
        'ShiftManagement
        '
        Me.ShiftManagement.Caption = "Shift Management"
        Me.ShiftManagement.Hint = "Shift Management"
        Me.ShiftManagement.Id = 3
        Me.ShiftManagement.ImageOptions.SvgImage = CType(resources.GetObject("ShiftManagement.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ShiftManagement.Name = "ShiftManagement"
        '
        'DepartmentInformation
        '
        Me.DepartmentInformation.Caption = "Department Information"
        Me.DepartmentInformation.Description = "Department Information"
        Me.DepartmentInformation.Hint = "Department Information"
        Me.DepartmentInformation.Id = 5
        Me.DepartmentInformation.ImageOptions.SvgImage = CType(resources.GetObject("DepartmentInformation.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DepartmentInformation.Name = "DepartmentInformation"
        '
        'DesignationInformation
        '
        Me.DesignationInformation.Caption = "Designation Information"
        Me.DesignationInformation.Hint = "Designation Information"
        Me.DesignationInformation.Id = 6
        Me.DesignationInformation.ImageOptions.SvgImage = CType(resources.GetObject("DesignationInformation.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DesignationInformation.Name = "DesignationInformation"
        '
        'SkinDropDownButtonItem1
        '
        Me.SkinDropDownButtonItem1.Id = 7
        Me.SkinDropDownButtonItem1.Name = "SkinDropDownButtonItem1"
        '
        'SkinPaletteDropDownButtonItem1
        '
        Me.SkinPaletteDropDownButtonItem1.Id = 10
        Me.SkinPaletteDropDownButtonItem1.Name = "SkinPaletteDropDownButtonItem1"
        '
        'EmployeeDetails
        '
        Me.EmployeeDetails.Caption = "Employee Details"
        Me.EmployeeDetails.Id = 11
        Me.EmployeeDetails.ImageOptions.Image = CType(resources.GetObject("EmployeeDetails.ImageOptions.Image"), System.Drawing.Image)
        Me.EmployeeDetails.ImageOptions.LargeImage = CType(resources.GetObject("EmployeeDetails.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.EmployeeDetails.Name = "EmployeeDetails"
        '
        'EmployeeList
        '
        Me.EmployeeList.Caption = "Employee List"
        Me.EmployeeList.Id = 12
        Me.EmployeeList.ImageOptions.Image = CType(resources.GetObject("EmployeeList.ImageOptions.Image"), System.Drawing.Image)
        Me.EmployeeList.ImageOptions.LargeImage = CType(resources.GetObject("EmployeeList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.EmployeeList.Name = "EmployeeList"
        '
        'CloseAllWindows
        '
        Me.CloseAllWindows.Caption = "Close all windows"
        Me.CloseAllWindows.Id = 13
        Me.CloseAllWindows.ImageOptions.Image = CType(resources.GetObject("CloseAllWindows.ImageOptions.Image"), System.Drawing.Image)
        Me.CloseAllWindows.ImageOptions.LargeImage = CType(resources.GetObject("CloseAllWindows.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.CloseAllWindows.Name = "CloseAllWindows"
        '
        'WelcomeStatus
        '
        Me.WelcomeStatus.Id = 15
        Me.WelcomeStatus.Name = "WelcomeStatus"
        '
        'ApplicationSetting
        '
        Me.ApplicationSetting.Caption = "Application Setting"
        Me.ApplicationSetting.Id = 21
        Me.ApplicationSetting.ImageOptions.Image = CType(resources.GetObject("ApplicationSetting.ImageOptions.Image"), System.Drawing.Image)
        Me.ApplicationSetting.ImageOptions.LargeImage = CType(resources.GetObject("ApplicationSetting.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ApplicationSetting.Name = "ApplicationSetting"
        '
        'AttendanceCard
        '
        Me.AttendanceCard.Caption = "Attendance Card"
        Me.AttendanceCard.Id = 22
        Me.AttendanceCard.ImageOptions.Image = CType(resources.GetObject("AttendanceCard.ImageOptions.Image"), System.Drawing.Image)
        Me.AttendanceCard.ImageOptions.LargeImage = CType(resources.GetObject("AttendanceCard.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.AttendanceCard.Name = "AttendanceCard"
        '
        'AttendanceList
        '
        Me.AttendanceList.Caption = "Attendance List"
        Me.AttendanceList.Id = 23
        Me.AttendanceList.ImageOptions.Image = CType(resources.GetObject("AttendanceList.ImageOptions.Image"), System.Drawing.Image)
        Me.AttendanceList.ImageOptions.LargeImage = CType(resources.GetObject("AttendanceList.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.AttendanceList.Name = "AttendanceList"
        '
        'LeaveManagement
        '
        Me.LeaveManagement.Caption = "Leave"
        Me.LeaveManagement.Id = 24
        Me.LeaveManagement.ImageOptions.Image = CType(resources.GetObject("LeaveManagement.ImageOptions.Image"), System.Drawing.Image)
        Me.LeaveManagement.ImageOptions.LargeImage = CType(resources.GetObject("LeaveManagement.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.LeaveManagement.Name = "LeaveManagement"
        '
        'ListOfAvailedLeave
        '
        Me.ListOfAvailedLeave.Caption = "List of Availed Leave"
        Me.ListOfAvailedLeave.Id = 25
        Me.ListOfAvailedLeave.ImageOptions.Image = CType(resources.GetObject("ListOfAvailedLeave.ImageOptions.Image"), System.Drawing.Image)
        Me.ListOfAvailedLeave.ImageOptions.LargeImage = CType(resources.GetObject("ListOfAvailedLeave.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ListOfAvailedLeave.Name = "ListOfAvailedLeave"
        '
        'OvertimeEarnings
        '
        Me.OvertimeEarnings.Caption = "Overtime"
        Me.OvertimeEarnings.Id = 26
        Me.OvertimeEarnings.ImageOptions.SvgImage = CType(resources.GetObject("OvertimeEarnings.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.OvertimeEarnings.Name = "OvertimeEarnings"
        '
        'OvertimeList
        '
        Me.OvertimeList.Caption = "Overtime List"
        Me.OvertimeList.Id = 27
        Me.OvertimeList.ImageOptions.SvgImage = CType(resources.GetObject("OvertimeList.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.OvertimeList.Name = "OvertimeList"
        '
        'Payroll
        '
        Me.Payroll.Caption = "Payroll"
        Me.Payroll.Id = 28
        Me.Payroll.ImageOptions.SvgImage = CType(resources.GetObject("Payroll.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Payroll.Name = "Payroll"
        '
        'Payslip
        '
        Me.Payslip.Caption = "Payslip"
        Me.Payslip.Id = 29
        Me.Payslip.ImageOptions.Image = CType(resources.GetObject("Payslip.ImageOptions.Image"), System.Drawing.Image)
        Me.Payslip.ImageOptions.LargeImage = CType(resources.GetObject("Payslip.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.Payslip.Name = "Payslip"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        Me.BarStaticItem2.Id = 30
        Me.BarStaticItem2.Name = "BarStaticItem2"
        '
        'ManualAttendance
        '
        Me.ManualAttendance.Caption = "Manual Attendance"
        Me.ManualAttendance.Id = 31
        Me.ManualAttendance.ImageOptions.Image = CType(resources.GetObject("ManualAttendance.ImageOptions.Image"), System.Drawing.Image)
        Me.ManualAttendance.ImageOptions.LargeImage = CType(resources.GetObject("ManualAttendance.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ManualAttendance.Name = "ManualAttendance"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.CompanyDetails)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ShiftManagement)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.DepartmentInformation)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.DesignationInformation)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup5, Me.RibbonPageGroup6, Me.RibbonPageGroup7})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Manage Employee"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.EmployeeDetails)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.EmployeeList)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.AttendanceCard)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.AttendanceList)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.ManualAttendance)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.LeaveManagement)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.ListOfAvailedLeave)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.OvertimeEarnings)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.OvertimeList)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "RibbonPage4"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.Payroll)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.Payslip)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup4})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Application Setting"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.SkinDropDownButtonItem1)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.SkinPaletteDropDownButtonItem1)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.CloseAllWindows)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.ApplicationSetting)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.UserSetting)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RepositoryItemHypertextLabel1
        '
        Me.RepositoryItemHypertextLabel1.Name = "RepositoryItemHypertextLabel1"
        '
        'RepositoryItemHypertextLabel2
        '
        Me.RepositoryItemHypertextLabel2.Name = "RepositoryItemHypertextLabel2"
        '
        'RepositoryItemHypertextLabel3
        '
        Me.RepositoryItemHypertextLabel3.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.RepositoryItemHypertextLabel3.Name = "RepositoryItemHypertextLabel3"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.WelcomeStatus)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem2)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 521)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1177, 24)
        '
        'ToastNotificationsManager1
        '
        Me.ToastNotificationsManager1.ApplicationId = "74437357-e0bd-4a5b-8949-d5b02b0a92f6"
        Me.ToastNotificationsManager1.Notifications.AddRange(New DevExpress.XtraBars.ToastNotifications.IToastNotificationProperties() {New DevExpress.XtraBars.ToastNotifications.ToastNotification("4c9ea167-03c7-48a2-86ef-d2b24165904f", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Pellentesque lacinia tellus eget volutpat", "Lorem ipsum dolor sit amet, consectetur adipisicing elit, sed do eiusmod tempor incididunt ut labore et dolore magna aliqua.", "Lorem ipsum dolor sit amet, consectetur adipisicing elit, sed do eiusmod tempor incididunt ut labore et dolore magna aliqua.", Nothing, DevExpress.XtraBars.ToastNotifications.ToastNotificationSound.Default, DevExpress.XtraBars.ToastNotifications.ToastNotificationDuration.[Default], Nothing, DevExpress.XtraBars.ToastNotifications.AppLogoCrop.None, DevExpress.XtraBars.ToastNotifications.ToastNotificationTemplate.ToastText04)})
        '
        'UserSetting
        '
        Me.UserSetting.Caption = "User setting"
        Me.UserSetting.Id = 32
        Me.UserSetting.ImageOptions.Image = CType(resources.GetObject("UserSetting.ImageOptions.Image"), System.Drawing.Image)
        Me.UserSetting.ImageOptions.LargeImage = CType(resources.GetObject("UserSetting.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.UserSetting.Name = "UserSetting"
        '
        'frmMDIParent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1177, 545)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.IsMdiContainer = True
        Me.Name = "frmMDIParent"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Welcome"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHypertextLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHypertextLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToastNotificationsManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents LogOut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CompanyDetails As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ShiftManagement As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DepartmentInformation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DesignationInformation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SkinDropDownButtonItem1 As DevExpress.XtraBars.SkinDropDownButtonItem
    Friend WithEvents SkinPaletteDropDownButtonItem1 As DevExpress.XtraBars.SkinPaletteDropDownButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents EmployeeDetails As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EmployeeList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CloseAllWindows As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CaptionBarCloseAllWindows As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents WelcomeStatus As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemHypertextLabel1 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Friend WithEvents RepositoryItemHypertextLabel2 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Friend WithEvents RepositoryItemHypertextLabel3 As DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ApplicationSetting As DevExpress.XtraBars.BarButtonItem
    Private WithEvents ToastNotificationsManager1 As DevExpress.XtraBars.ToastNotifications.ToastNotificationsManager
    Friend WithEvents AttendanceCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents AttendanceList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LeaveManagement As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ListOfAvailedLeave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OvertimeEarnings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents OvertimeList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Payroll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Payslip As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ManualAttendance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents UserSetting As DevExpress.XtraBars.BarButtonItem
End Class
