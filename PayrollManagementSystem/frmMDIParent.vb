Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.ToastNotifications
Imports DevExpress.XtraEditors
Imports System.Text
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Public Class frmMDIParent
    ''' <summary>
    ''' The fixed Guid and ComVisible attributes expose this activator to COM, so the toast system
    ''' can find it by that identifier when a notification is activated.
    ''' </summary>
    <Guid("74437357-e0bd-4a5b-8949-d5b02b0a92f6"), ComVisible(True)>
    Public Class ToastNotificationActivatorCustom
        Inherits ToastNotificationActivator

        ''' <summary>
        ''' Builds one message from the activation: the first line is the raw arguments string,
        ''' followed by one "key = value" line for each entry in data. For example, arguments "Send"
        ''' with data {a: 1} displays "Send" and then "a = 1". With an empty dictionary, only the
        ''' arguments line is shown.
        ''' </summary>
        Public Overrides Sub OnActivate(ByVal arguments As String, ByVal data As Dictionary(Of String, String))
            Dim sb As New StringBuilder()

            sb.AppendLine(arguments)
            For Each key As String In data.Keys
                sb.AppendLine(String.Format("{0} = {1}", key, data(key)))
            Next key

            MessageBox.Show(sb.ToString())
        End Sub
    End Class

    Private Sub CompanyDetails_ItemClick(sender As Object, e As ItemClickEventArgs) Handles CompanyDetails.ItemClick
        ' Assigning MdiParent before Show makes the form open inside this window's client area
        ' rather than as a separate top-level window. The other menu handlers below follow the
        ' same two-step pattern.
        frmCompanyProfile1.MdiParent = Me
        frmCompanyProfile1.Show()
    End Sub
    Private Sub ShiftManagement_ItemClick(sender As Object, e As ItemClickEventArgs) Handles ShiftManagement.ItemClick
        frmWorkingHours1.MdiParent = Me
        frmWorkingHours1.Show()
    End Sub

    Private Sub DepartmentInformation_ItemClick(sender As Object, e As ItemClickEventArgs) Handles DepartmentInformation.ItemClick
        frmDepartment1.MdiParent = Me
        frmDepartment1.Show()
    End Sub

    Private Sub DesignationInformation_ItemClick(sender As Object, e As ItemClickEventArgs) Handles DesignationInformation.ItemClick
        frmDesignation1.MdiParent = Me
        frmDesignation1.Show()
    End Sub

    Private Sub EmployeeDetails_ItemClick(sender As Object, e As ItemClickEventArgs) Handles EmployeeDetails.ItemClick
        frmEmployeeDetails1.MdiParent = Me
        frmEmployeeDetails1.Show()
    End Sub

    Private Sub EmployeeList_ItemClick(sender As Object, e As ItemClickEventArgs) Handles EmployeeList.ItemClick
        frmEmployeeList.MdiParent = Me
        frmEmployeeList.Show()
    End Sub

    Private Sub CloseAllWindows_ItemClick(sender As Object, e As ItemClickEventArgs) Handles CloseAllWindows.ItemClick
        ' MdiChildren returns an array of the open child forms, so closing each one inside the
        ' loop does not disturb the enumeration.
        For Each sfrm As Form In Me.MdiChildren
            sfrm.Close()
        Next
    End Sub
    Private Sub CaptionBarCloseAllWindows_ItemClick(sender As Object, e As ItemClickEventArgs) Handles CaptionBarCloseAllWindows.ItemClick
        ' This caption-bar command does the same as CloseAllWindows.
        For Each sfrm As Form In Me.MdiChildren
            sfrm.Close()
        Next
    End Sub

    Private Sub frmMDIParent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The caption reflects the stored user level. The expiry check below starts only when that
        ' level equals exactly "Admin", so other users never get the alerts.
        Me.WelcomeStatus.Caption = "Welcome " & My.Settings.userlevel

        If My.Settings.userlevel = "Admin" Then
            Me.BackgroundWorker1.RunWorkerAsync()
        End If

    End Sub

    ''' <summary>
    ''' This runs on a worker thread started from Load. ExecuteSQLQuery is followed by reads of
    ''' sqlDT, so the results come back through that table. The cutoff is today plus 30 days,
    ''' formatted as yyyy-MM-dd, and the comparison uses &lt;=. That means IDs expiring within the
    ''' next month and IDs that have already expired are both included. Rows with a null QIDExpiry
    ''' fail the comparison and are dropped.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Call ExecuteSQLQuery(" SELECT  qid.EMPLOYEE_ID, qid.QIDNumber, qid.QIDExpiry, employee_information.EmployeesName FROM qid RIGHT OUTER JOIN employee_information ON qid.EMPLOYEE_ID =employee_information.EMPLOYEE_ID where qid.QIDExpiry <= '" & Format(Today.AddDays(30), "yyyy-MM-dd") & "'")
        If sqlDT.Rows.Count > 0 Then
            Dim i As Integer = 0
            ' The counter i advances in step with the loop, so Rows(i) is the same row as dr.
            For Each dr As DataRow In sqlDT.Rows
                ' A single notification template at index 0 is overwritten and shown once per row.
                ' Three matching rows therefore produce three toasts, each carrying that row's
                ' name and expiry.
                ToastNotificationsManager1.Notifications(0).Body = "Employee name = " & sqlDT.Rows(i).Item("EmployeesName") & ""
                ToastNotificationsManager1.Notifications(0).Body2 = "QataID Expiry On " & sqlDT.Rows(i).Item("QIDExpiry") & ""
                ToastNotificationsManager1.Notifications(0).Header = "QataID Expiry Alart"
                ToastNotificationsManager1.ShowNotification(ToastNotificationsManager1.Notifications(0))

                i += 1
            Next
        End If
    End Sub

    Private Sub ToastNotificationsManager1_Activated(sender As Object, e As ToastNotificationEventArgs) Handles ToastNotificationsManager1.Activated
        ' The TryCast yields Nothing when e is not the activated subtype. Only the first case
        ' reads args.
        Dim args As ToastNotificationActivatedEventArgs = TryCast(e, ToastNotificationActivatedEventArgs)
        ' The notification ID is compared as a string against two fixed identifiers. Activations
        ' of any other notification fall through with no action.
        Select Case e.NotificationID.ToString()
            Case "be08f7ec-0cfa-41b0-bfc3-c8e2f3682453"
                ' The Arguments value names the button that was pressed, such as "Send" or
                ' "snooze" as set in UpdateToastContent.
                MessageBox.Show(String.Format("The {0} button is clicked", args.Arguments))
                Return
            Case "66501f90-ac6b-440d-bf73-483c5ab22143"
                MessageBox.Show("Notification #2 Clicked")
                Return
        End Select
    End Sub

    Private Sub ToastNotificationsManager1_UpdateToastContent(sender As Object, e As UpdateToastContentEventArgs) Handles ToastNotificationsManager1.UpdateToastContent
        ' This handler edits the toast XML before the toast is displayed, so every toast shown by
        ' this manager gets the same launch value and buttons.
        Dim xml As System.Xml.XmlDocument = e.ToastContent

        ' Set the launch attribute to "performAction"
        Dim toastElement As System.Xml.XmlElement = xml.GetElementsByTagName("toast").OfType(Of System.Xml.XmlElement)().FirstOrDefault()
        toastElement.SetAttribute("launch", "performAction")

        ' Add the actions element
        Dim actions As System.Xml.XmlElement = xml.CreateElement("actions")
        toastElement.AppendChild(actions)

        ' Add an action
        Dim action As System.Xml.XmlElement = xml.CreateElement("action")
        actions.AppendChild(action)
        ' The content attribute is the button label. The arguments attribute is the string
        ' reported back when the button is pressed.
        action.SetAttribute("content", "Send")
        action.SetAttribute("arguments", "Send")

        ' Add another action
        action = xml.CreateElement("action")
        actions.AppendChild(action)
        ' The label is capitalised but the argument is lowercase "snooze", so any code matching on
        ' this argument must use the lowercase form.
        action.SetAttribute("content", "Snooze")
        action.SetAttribute("arguments", "snooze")

    End Sub

    Private Sub AttendanceCard_ItemClick(sender As Object, e As ItemClickEventArgs) Handles AttendanceCard.ItemClick
        frmAttendanceCard1.MdiParent = Me
        frmAttendanceCard1.Show()
    End Sub

    Private Sub AttendanceList_ItemClick(sender As Object, e As ItemClickEventArgs) Handles AttendanceList.ItemClick
        frmAttendanceList1.MdiParent = Me
        frmAttendanceList1.Show()
    End Sub

    Private Sub LeaveManagement_ItemClick(sender As Object, e As ItemClickEventArgs) Handles LeaveManagement.ItemClick
        frmLeave1.MdiParent = Me
        frmLeave1.Show()
    End Sub

    Private Sub ListOfAvailedLeave_ItemClick(sender As Object, e As ItemClickEventArgs) Handles ListOfAvailedLeave.ItemClick
        frmListOfAvailedLeave1.MdiParent = Me
        frmListOfAvailedLeave1.Show()
    End Sub

    Private Sub OvertimeEarnings_ItemClick(sender As Object, e As ItemClickEventArgs) Handles OvertimeEarnings.ItemClick
        frmOvertime1.MdiParent = Me
        frmOvertime1.Show()
    End Sub

    Private Sub OvertimeList_ItemClick(sender As Object, e As ItemClickEventArgs) Handles OvertimeList.ItemClick
        frmListOfOvertimeEarnings1.MdiParent = Me
        frmListOfOvertimeEarnings1.Show()
    End Sub

    Private Sub Payroll_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Payroll.ItemClick
        frmPayroll1.MdiParent = Me
        frmPayroll1.Show()
    End Sub

    Private Sub Payslip_ItemClick(sender As Object, e As ItemClickEventArgs) Handles Payslip.ItemClick
        frmPayslip1.MdiParent = Me
        frmPayslip1.Show()
    End Sub

    Private Sub RibbonControl_Click(sender As Object, e As EventArgs) Handles RibbonControl.Click

    End Sub

    Private Sub ApplicationSetting_ItemClick(sender As Object, e As ItemClickEventArgs) Handles ApplicationSetting.ItemClick
        frmSetting.MdiParent = Me
        frmSetting.Show()
    End Sub

    Private Sub ManualAttendance_ItemClick(sender As Object, e As ItemClickEventArgs) Handles ManualAttendance.ItemClick
        frmManualAttendance1.MdiParent = Me
        frmManualAttendance1.Show()
    End Sub

    Private Sub LogOut_ItemClick(sender As Object, e As ItemClickEventArgs) Handles LogOut.ItemClick
        ' Closing the MDI parent also closes every child form it hosts.
        Me.Close()
    End Sub

    Private Sub UserSetting_ItemClick(sender As Object, e As ItemClickEventArgs) Handles UserSetting.ItemClick
        frmApplicationUser1.MdiParent = Me
        frmApplicationUser1.Show()
    End Sub
End Class
