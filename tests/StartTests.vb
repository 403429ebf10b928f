Imports System.Threading

''' <summary>Sign-in, the two main windows, the QID expiry notification and Employee Details.</summary>
Public Class StartTests
    ''' <summary>
    ''' xUnit creates a new instance for every test, so this runs before each one. ResetDatabase
    ''' disposes the program's windows, recreates the schema and sets Program.Classic back to False,
    ''' so each test starts from the ribbon window unless it sets Classic itself.
    ''' </summary>
    Public Sub New()
        ResetDatabase()
    End Sub

    <Fact>
    Public Sub AdminSignsInToTheRibbonWindow()
        ' SignIn returns Nothing when the click showed no MsgBox, so a null result means the
        ' credentials were accepted without an error box.
        Assert.Null(SignIn("admin", "admin"))
        ' Pump processes queued UI messages for 200 ms, so the sign-in window is hidden and the
        ' ribbon window is shown before Visible is read.
        Pump()
        Assert.False(Forms.frmLogIn.Visible)
        Assert.True(Forms.frmMDIParent.Visible)
        Assert.Equal("Welcome Admin", Forms.frmMDIParent.WelcomeStatus.Caption)
        ' The sign-in writes the signed-in user's level into the shared settings, and the ribbon
        ' caption is built from that level.
        Assert.Equal("Admin", MySettings.Default.userlevel)
    End Sub

    <Fact>
    Public Sub ClassicStartOpensTheMenuWindowWithTheFullName()
        ' With Classic set before signing in, the sign-in opens the menu window frmMDIParent1
        ' instead of the ribbon window.
        Program.Classic = True
        SignIn("admin", "admin")
        Assert.True(Forms.frmMDIParent1.Visible)
        ' The menu window's status label shows the user's Full_Name, where the ribbon window shows
        ' the user level.
        Assert.Equal("Administrator", Forms.frmMDIParent1.tsslUserFullName.Text)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyUserIsRefused()
        ' A wrong password shows a MsgBox. AnswerMsgBox reads the box's text, closes the box and
        ' returns the text, and the sign-in window stays open.
        Assert.Equal("Invalid user name or password.", SignIn("admin", "wrong"))
        Assert.True(Forms.frmLogIn.Visible)
        ' An empty user name shows no box. The refusal appears only as an error-provider message
        ' on the user name box.
        Assert.Null(SignIn("", "admin"))
        Assert.Equal("Mandatory field.", Forms.frmLogIn.ErrorProvider1.GetError(Forms.frmLogIn.txtUserName))
        Assert.True(Forms.frmLogIn.Visible)
    End Sub

    <Fact>
    Public Sub PasswordMustMatchInCaseAndTrailingSpaces()
        ' Each password differs from the stored one only by case or by a trailing space, and each
        ' is refused, so the comparison neither folds case nor trims.
        Assert.Equal("Invalid user name or password.", SignIn("admin", "ADMIN"))
        Assert.Equal("Invalid user name or password.", SignIn("admin", "admin "))
        Assert.True(Forms.frmLogIn.Visible)
        ' The correct password still works after two refusals in the same window.
        Assert.Null(SignIn("admin", "admin"))
        Assert.True(Forms.frmMDIParent.Visible)
    End Sub

    <Fact>
    Public Sub RibbonLogOutReturnsToSignInAndSignsInAgain()
        SignIn("admin", "admin")
        ' PerformClick runs the item's handler synchronously. Pump then lets the ribbon window
        ' close and the sign-in window reappear.
        Forms.frmMDIParent.LogOut.PerformClick()
        Pump()
        Assert.True(Forms.frmLogIn.Visible)
        ' No frmMDIParent is left in OpenForms, so log-out closes the ribbon window instead of
        ' hiding it. Forms.frmMDIParent therefore gives a new default instance for the second
        ' sign-in.
        Assert.Empty(Application.OpenForms.OfType(Of frmMDIParent))
        Assert.Null(SignIn("admin", "admin"))
        Assert.True(Forms.frmMDIParent.Visible)
        Assert.Equal("Welcome Admin", Forms.frmMDIParent.WelcomeStatus.Caption)
    End Sub

    <Fact>
    Public Sub AdminIsNotifiedOfQidsExpiringWithin30Days()
        ' The qid rows below refer to EMPLOYEE_ID 1 and 2, which these two rows receive in the
        ' freshly recreated table.
        Query("INSERT INTO Employee_Information (EMP_CODE, EmployeesName) VALUES ('E1', 'Soon Expiring'), ('E2', 'Later Expiring')")
        ' The extra arguments bind to @p0 and @p1. An expiry 10 days ahead is inside the 30-day
        ' window and one 60 days ahead is outside it, so only the first employee is reported.
        Query("INSERT INTO qid (EMPLOYEE_ID, QIDNumber, QIDExpiry) VALUES (1, 'Q1', @p0), (2, 'Q2', @p1)", Today.AddDays(10), Today.AddDays(60))
        SignIn("admin", "admin")
        ' The notice appears some time after sign-in, so 1500 ms of pumping lets it open before
        ' the open forms are searched.
        Pump(1500)
        Dim toasts = Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "ToastForm").ToList()
        Assert.Single(toasts)
        ' The texts of all child controls are joined with "|", so one Contains check finds the
        ' employee line in whichever control holds it.
        Assert.Contains("Employee name = Soon Expiring", String.Join("|", toasts(0).Controls.Cast(Of Control).Select(Function(c) c.Text)))
        Assert.Contains("QataID Expiry Alart", toasts(0).Text)
    End Sub

    ''' <summary>
    ''' btnRefresh is clicked first so that rows the caller inserted after the form opened are in
    ''' the combo boxes before index 0 selects the first department, designation and shift.
    ''' </summary>
    Private Sub FillEmployee(form As frmEmployeeDetails1, salary As String)
        form.btnRefresh.PerformClick()
        form.txtEmployeesCode.Text = "E100"
        form.txtEmployeesName.Text = "Jane Doe"
        form.txtMobileNumber.Text = "555"
        form.cmbDepartment.SelectedIndex = 0
        form.cmbDesignation.SelectedIndex = 0
        form.cmbShift.SelectedIndex = 0
        form.txtBasicSalary.Text = salary
        form.txtUserName.Text = "jane"
        form.txtPassword.Text = "secret"
    End Sub

    <Fact>
    Public Sub EmployeeDetailsSavesANewEmployeeWithPhotoAndLogin()
        Query("INSERT INTO Department (DepartmentName) VALUES ('Sales')")
        Query("INSERT INTO Designation (DesignationName) VALUES ('Clerk')")
        Query("INSERT INTO WorkingHours (ShiftName, TimeIn, TimeOut) VALUES ('Day', '08:00', '16:00')")
        SignIn("admin", "admin")
        Forms.frmMDIParent.EmployeeDetails.PerformClick()
        Dim form = OpenForm(Of frmEmployeeDetails1)()
        Assert.Same(Forms.frmMDIParent, form.MdiParent)
        FillEmployee(form, "2500")
        ' ImageFile writes a 4 by 4 PNG to a temporary file. The dialog is never shown, so its
        ' FileName is set directly and the picture box is loaded through ShowImageFile.
        Dim photo As String = ImageFile(4, 4)
        form.OpenFileDialog1.FileName = photo
        dbUtilities.ShowImageFile(form.PictureBox1, photo)
        ' The confirmation box appears and the form is then cleared, which the next assertion
        ' checks on three boxes.
        Assert.Equal("Record has been saved successfully.", AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal("||", form.txtEmailID.Text & "|" & form.txtUserName.Text & "|" & form.txtPassword.Text)

        ' The joins succeed only if the saved row refers to the inserted Sales, Clerk and Day rows
        ' by their ids. Rows(0) is the only employee.
        Dim emp = Query("SELECT e.*, d.DepartmentName, g.DesignationName, w.ShiftName FROM Employee_Information e JOIN Department d ON d.DEP_ID = e.DEP_ID JOIN Designation g ON g.DESG_ID = e.DESG_ID JOIN WorkingHours w ON w.ShiftID = e.ShiftID").Rows(0)
        Assert.Equal("Sales|Clerk|Day", emp("DepartmentName") & "|" & emp("DesignationName") & "|" & emp("ShiftName"))
        Assert.NotEqual("2500", emp("BasicSalary"))
        ' The salary is stored encrypted and then Base64-encoded, so it is read back by
        ' Base64Decode first and then Decrypt.
        Assert.Equal("2500", dbUtilities.Decrypt(dbUtilities.Base64Decode(emp("BasicSalary"))))
        Assert.IsType(Of Byte())(emp("PHOTO_FILE_NAME"))
        Dim user = Query("SELECT * FROM ApplicationUser WHERE User_Name = 'jane'").Rows(0)
        ' The login row created by the same save points at the new employee. Both ids are compared
        ' as strings.
        Assert.Equal(emp("EMPLOYEE_ID").ToString(), user("EMPLOYEE_ID").ToString())
        Assert.Equal("User|Jane Doe", user("UserType") & "|" & user("Full_Name"))
        Assert.NotEqual("secret", user("Password"))
        ' Closing the ribbon window returns to the sign-in window, where the new employee's
        ' credentials must work.
        Forms.frmMDIParent.Close()
        Assert.Null(SignIn("jane", "secret"))
    End Sub

    <Fact>
    Public Sub EmployeeDetailsFlagsMissingFieldsAndNonNumericSalary()
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.EmployeeDetailsToolStripMenuItem.PerformClick()
        Dim form = OpenForm(Of frmEmployeeDetails1)()
        Assert.Same(Forms.frmMDIParent1, form.MdiParent)
        ' An empty form shows no box and only sets error-provider messages, starting with the
        ' employee code.
        Assert.Null(AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal("Mandatory field.", form.ErrorProvider1.GetError(form.txtEmployeesCode))
        Query("INSERT INTO Department (DepartmentName) VALUES ('Sales')")
        Query("INSERT INTO Designation (DesignationName) VALUES ('Clerk')")
        ' A shift with only a name is enough to give the shift combo box an item.
        Query("INSERT INTO WorkingHours (ShiftName) VALUES ('Day')")
        ' "lots" fills every field correctly except the salary, so only the numeric check can
        ' refuse the save.
        FillEmployee(form, "lots")
        Assert.Null(AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal("Numeric input only!", form.ErrorProvider1.GetError(form.txtBasicSalary))
        ' Neither refused save wrote an employee row.
        Assert.Equal(0, Query("SELECT * FROM Employee_Information").Rows.Count)
    End Sub

    <Fact>
    Public Sub CloseAllWindowsClosesEveryChildInBothWindows()
        SignIn("admin", "admin")
        Forms.frmMDIParent.EmployeeDetails.PerformClick()
        Assert.Single(Forms.frmMDIParent.MdiChildren)
        Forms.frmMDIParent.CaptionBarCloseAllWindows.PerformClick()
        Assert.Empty(Forms.frmMDIParent.MdiChildren)
        ' Closing the ribbon window brings the sign-in window back, so the same test can sign in
        ' again with Classic set.
        Forms.frmMDIParent.Close()
        Assert.True(Forms.frmLogIn.Visible)
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.btnEmployee.PerformClick()
        Assert.Single(Forms.frmMDIParent1.MdiChildren)
        Forms.frmMDIParent1.CloseAllToolStripMenuItem.PerformClick()
        Assert.Empty(Forms.frmMDIParent1.MdiChildren)
    End Sub

    <Fact>
    Public Sub LogOutReturnsToSignInAndClosingSignInEndsTheProgram()
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.LogOutToolStripMenuItem.PerformClick()
        Pump()
        Assert.True(Forms.frmLogIn.Visible)
        Assert.False(Forms.frmMDIParent1.Visible)
        Forms.frmLogIn.Close()

        ' Program.Main runs on its own thread with its own message loop. The loop waits up to 100
        ' times 100 ms for its sign-in window to become visible.
        Dim main As New Thread(Sub() Program.Main({}))
        main.Start()
        Dim login As Form = Nothing
        For i As Integer = 1 To 100
            login = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) TypeOf f Is frmLogIn AndAlso f.Visible)
            If login IsNot Nothing Then Exit For
            Thread.Sleep(100)
        Next
        ' Invoke runs Close on the thread that created the window, which is the only thread
        ' allowed to touch it.
        login.Invoke(Sub() login.Close())
        ' Join returns True only if Main ends within 5 seconds, showing that closing the sign-in
        ' window ends the program.
        Assert.True(main.Join(5000))
    End Sub
End Class
