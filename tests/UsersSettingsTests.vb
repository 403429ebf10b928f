''' <summary>Application users, change password, application setting and about.</summary>
Public Class UsersSettingsTests
    ''' <summary>
    ''' This runs before every test: the database is recreated with only the seeded admin user, and
    ''' Classic is reset to the ribbon window.
    ''' </summary>
    Public Sub New()
        ResetDatabase()
    End Sub

    <Fact>
    Public Sub ApplicationUserSavedFromTheRibbonCanSignIn()
        SignIn("admin", "admin")
        Forms.frmMDIParent.UserSetting.PerformClick()
        Dim form = OpenForm(Of frmApplicationUser1)()
        Assert.Same(Forms.frmMDIParent, form.MdiParent)
        form.txtFullName.Text = "John Smith"
        form.txtUserName.Text = "john"
        form.txtPassword.Text = "pw1"
        form.txtEmail.Text = "john@example.com"
        ' SelectedItem is matched by value, so the combo box must contain the string "User".
        form.cmbUserType.SelectedItem = "User"
        Assert.Equal("Record has been saved successfully.", AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Dim user = Query("SELECT * FROM ApplicationUser WHERE User_Name = 'john'").Rows(0)
        Assert.Equal("John Smith|john@example.com|User", user("Full_Name") & "|" & user("Email") & "|" & user("UserType"))
        Assert.NotEqual("pw1", user("Password"))
        ' The grid shows two rows after the save, the existing admin and the new user, so the save
        ' reloads the grid.
        Assert.Equal(2, form.DataGridView1.Rows.Count)
        Assert.Equal("", form.txtUserName.Text)
        Forms.frmMDIParent.Close()
        ' Signing in as the new user replaces the stored user level with that user's type.
        Assert.Null(SignIn("john", "pw1"))
        Assert.Equal("User", MySettings.Default.userlevel)
    End Sub

    <Fact>
    Public Sub ApplicationUserRowLoadsFromTheMenuForUpdate()
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.ApplicationUserToolStripMenuItem.PerformClick()
        Dim form = OpenForm(Of frmApplicationUser1)()
        Assert.Same(Forms.frmMDIParent1, form.MdiParent)
        ' The stored password is read before the edit because the form shows it in that stored
        ' form.
        Dim stored As String = Query("SELECT Password FROM ApplicationUser").Rows(0)(0)
        ' DoubleClickRow calls the protected OnCellDoubleClick through reflection, raising
        ' CellDoubleClick as a user's double-click would. The form then loads the row and switches
        ' to update mode.
        DoubleClickRow(form.DataGridView1, 0)
        Assert.Equal("UPDATE", form.btnSave.Text)
        Assert.Equal("Administrator|admin|" & stored & "|Admin", form.txtFullName.Text & "|" & form.txtUserName.Text & "|" & form.txtPassword.Text & "|" & form.cmbUserType.Text)
        form.txtFullName.Text = "Chief"
        form.txtEmail.Text = "chief@example.com"
        Assert.Equal("Record has been saved successfully.", AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Dim users = Query("SELECT * FROM ApplicationUser")
        Assert.Equal(1, users.Rows.Count)
        ' The password box still held the stored value, and the update leaves it unchanged instead
        ' of storing a new form of it.
        Assert.Equal("Chief|" & stored & "|chief@example.com|Admin", users.Rows(0)("Full_Name") & "|" & users.Rows(0)("Password") & "|" & users.Rows(0)("Email") & "|" & users.Rows(0)("UserType"))
        ' After the update the button returns to SAVE, so the next save inserts again.
        Assert.Equal("SAVE", form.btnSave.Text)
    End Sub

    <Fact>
    Public Sub ApplicationUserFlagsEmptyMandatoryFields()
        SignIn("admin", "admin")
        Forms.frmMDIParent.UserSetting.PerformClick()
        Dim form = OpenForm(Of frmApplicationUser1)()
        form.txtFullName.Text = "No Type"
        form.txtUserName.Text = "notype"
        form.txtPassword.Text = "pw"
        ' The user type is left empty. Only that combo box is flagged and no row is added beside
        ' the admin.
        Assert.Null(AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal("Mandatory field.", form.ErrorProvider1.GetError(form.cmbUserType))
        Assert.Equal("", form.ErrorProvider1.GetError(form.txtFullName))
        Assert.Equal(1, Query("SELECT * FROM ApplicationUser").Rows.Count)
    End Sub

    ''' <summary>
    ''' Opens the change-password form from the menu window. The MdiParent check fails the calling
    ''' test early if the form opened elsewhere.
    ''' </summary>
    Private Function OpenChangePassword() As frmChangePassword
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.ChangePasswordToolStripMenuItem.PerformClick()
        Dim form = OpenForm(Of frmChangePassword)()
        Assert.Same(Forms.frmMDIParent1, form.MdiParent)
        Return form
    End Function

    <Fact>
    Public Sub ChangePasswordFromTheMenuReplacesTheSignInPassword()
        Dim form = OpenChangePassword()
        form.txtCurrentPassword.Text = "admin"
        form.txtNewPassword.Text = "n3w"
        form.txtConfirmPassword.Text = "n3w"
        Assert.Equal("Password has been changed successfully.", AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        ' The new password is not stored as plain text.
        Assert.NotEqual("n3w", Query("SELECT Password FROM ApplicationUser").Rows(0)(0))
        Forms.frmMDIParent1.LogOutToolStripMenuItem.PerformClick()
        Pump()
        ' After log-out the old password is refused and the new one signs in.
        Assert.Equal("Invalid user name or password.", SignIn("admin", "admin"))
        Assert.Null(SignIn("admin", "n3w"))
        Assert.True(Forms.frmMDIParent1.Visible)
    End Sub

    <Fact>
    Public Sub ChangePasswordRefusesWrongCurrentDifferentConfirmationAndEmptyFields()
        ' Read before the three refused attempts so the test can show the stored password never
        ' changed.
        Dim stored As String = Query("SELECT Password FROM ApplicationUser").Rows(0)(0)
        Dim form = OpenChangePassword()
        ' The empty-field check comes first. Then the current password is checked, then the match
        ' of the confirmation.
        Assert.Null(AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal("Mandatory field.", form.ErrorProvider1.GetError(form.txtCurrentPassword))
        form.txtCurrentPassword.Text = "wrong"
        form.txtNewPassword.Text = "n3w"
        form.txtConfirmPassword.Text = "n3w"
        Assert.Equal("The current password is not correct.", AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        form.txtCurrentPassword.Text = "admin"
        form.txtConfirmPassword.Text = "other"
        Assert.Equal("The new password and its confirmation differ.", AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal(stored, Query("SELECT Password FROM ApplicationUser").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ApplicationSettingIsSavedForTheNextStartAndUsed()
        Dim settings = MySettings.Default
        ' These are the in-memory values ResetDatabase set. Reload then replaces them with the
        ' persisted values, which are kept so they can be restored.
        Dim testValues = {settings.Server, settings.Port, settings.Database, settings.UserName, settings.Password}
        settings.Reload()
        Dim keptValues = {settings.Server, settings.Port, settings.Database, settings.UserName, settings.Password}
        Try
            ' The test values are put back in memory so the sign-in reaches the test database.
            SetSettings(testValues)
            SignIn("admin", "admin")
            Forms.frmMDIParent.ApplicationSetting.PerformClick()
            Dim form = OpenForm(Of frmSetting)()
            Assert.Equal(testValues(2), form.txtDatabase.Text)
            form.txtServer.Text = "127.0.0.1"
            Assert.Equal("Record has been saved successfully.", AnswerMsgBox(Sub() form.btnSave.PerformClick()))
            ' Saving rebuilds the connection string at once, and the query below runs through it
            ' against the same local server.
            Assert.Contains("server=127.0.0.1;", dbUtilities.CnString)
            Assert.Equal(1, Query("SELECT * FROM ApplicationUser").Rows.Count)
            ' Reload reads the persisted settings, so this proves the save wrote them to storage
            ' and not only to memory.
            settings.Reload()
            Assert.Equal("127.0.0.1|" & testValues(2), settings.Server & "|" & settings.Database)
        Finally
            ' The persisted settings are restored and saved first. Then the test values and their
            ' connection are set again in memory for later tests.
            SetSettings(keptValues)
            settings.Save()
            SetSettings(testValues)
            dbUtilities.InitializeDatabaseConnection()
        End Try
    End Sub

    ''' <summary>
    ''' The order is Server, Port, Database, UserName, Password, matching the arrays built in the
    ''' test.
    ''' </summary>
    Private Sub SetSettings(values As String())
        With MySettings.Default
            .Server = values(0) : .Port = values(1) : .Database = values(2) : .UserName = values(3) : .Password = values(4)
        End With
    End Sub

    <Fact>
    Public Sub ApplicationSettingFlagsEmptyMandatoryFields()
        SignIn("admin", "admin")
        Forms.frmMDIParent.ApplicationSetting.PerformClick()
        Dim form = OpenForm(Of frmSetting)()
        Dim database As String = MySettings.Default.Database
        form.txtDatabase.Text = ""
        Assert.Null(AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal("Mandatory field.", form.ErrorProvider1.GetError(form.txtDatabase))
        Assert.Equal("", form.ErrorProvider1.GetError(form.txtServer))
        ' The refused save leaves the database setting unchanged.
        Assert.Equal(database, MySettings.Default.Database)
    End Sub

    <Fact>
    Public Sub AboutShowsProductVersionAndDescriptionUntilOk()
        Program.Classic = True
        SignIn("admin", "admin")
        Dim shown As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' The About window is modal, so PerformClick blocks until it closes. This timer
                ' fires inside the modal loop, reads the labels and clicks OK.
                Dim about = Application.OpenForms.OfType(Of frmAboutPayrollSystem).FirstOrDefault(Function(f) f.Visible)
                If about Is Nothing Then Exit Sub
                ' The timer is stopped before clicking, so it does not fire again while the window
                ' closes.
                timer.Stop()
                shown = about.lblProductName.Text & "|" & about.lblVersion.Text & "|" & about.lblDescription.Text
                about.btnOK.PerformClick()
            End Sub
        timer.Start()
        Forms.frmMDIParent1.AboutToolStripMenuItem.PerformClick()
        timer.Dispose()
        Assert.Equal("Payroll Management System|Version 1.0.0.0|Employees, attendance, leave, overtime, allowances, deductions, cash advances, payroll and payslips.", shown)
        ' OK hid the default About instance.
        Assert.False(Forms.frmAboutPayrollSystem.Visible)
    End Sub
End Class
