Imports System.IO

''' <summary>Company details, shifts, departments and designations.</summary>
Public Class CompanyTests
    Public Sub New()
        ' A fresh database per test, since xUnit creates a new instance for each.
        ResetDatabase()
    End Sub

    ''' <summary>What Browse leaves when the user picks the file (the file dialog is not driven).</summary>
    Private Sub BrowseLogo(form As frmCompanyProfile1, file As String)
        form.OpenFileDialog1.FileName = file
        dbUtilities.ShowImageFile(form.PictureBox1, file)
    End Sub

    Private Function LogoWidth(logo As Object) As Integer
        ' Stored logo bytes are decoded to an image and compared by width; the tests pass the
        ' width first to ImageFile, so ImageFile(7, 3) is checked as 7.
        Using img As Image = Image.FromStream(New MemoryStream(CType(logo, Byte())))
            Return img.Width
        End Using
    End Function

    Private Function Saved(save As Button) As Boolean
        ' True only when the success message appears; a rejected save shows no box, AnswerMsgBox
        ' gives Nothing and this gives False.
        Return AnswerMsgBox(Sub() save.PerformClick()) = "Record has been saved successfully."
    End Function

    <Fact>
    Public Sub CompanyDetailsSavesTheCompanyWithItsLogo()
        SignIn("admin", "admin")
        Forms.frmMDIParent.CompanyDetails.PerformClick()
        Dim form = OpenForm(Of frmCompanyProfile1)()
        Assert.Same(Forms.frmMDIParent, form.MdiParent)
        ' With no company row yet the form is in add mode, its button reading SAVE.
        Assert.Equal("SAVE", form.btnSave.Text)
        form.txtCompanyName.Text = "Acme"
        form.txtAddress.Text = "1 Main St"
        form.txtPhoneNumber.Text = "555"
        form.txtEmail.Text = "info@acme.test"
        BrowseLogo(form, ImageFile(7, 3))
        Assert.True(Saved(form.btnSave))
        Dim row = Query("SELECT * FROM CompanyProfile").Rows.Cast(Of DataRow).Single()
        Assert.Equal("Acme|1 Main St|555|info@acme.test", String.Join("|", row("CompanyName"), row("Address"), row("PhoneNumber"), row("Email")))
        Assert.Equal(7, LogoWidth(row("CompanyLogo")))
        ' Closing and reopening checks that the form loads the saved row back from the database,
        ' logo included.
        form.Close()
        Forms.frmMDIParent.CompanyDetails.PerformClick()
        form = OpenForm(Of frmCompanyProfile1)()
        Assert.Equal("Acme", form.txtCompanyName.Text)
        Assert.Equal(7, form.PictureBox1.Image.Width)
    End Sub

    <Fact>
    Public Sub CompanyDetailsOpensShowingTheSavedCompany()
        ' A row inserted before sign-in, with a 5-pixel-wide logo, must appear in the boxes and
        ' the picture as soon as the form opens.
        Query("INSERT INTO CompanyProfile (CompanyName, Address, PhoneNumber, Email, CompanyLogo) VALUES ('Acme', 'Here', '555', 'a@b.c', @p0)", File.ReadAllBytes(ImageFile(5, 2)))
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.CompanyDetailsToolStripMenuItem.PerformClick()
        Dim form = OpenForm(Of frmCompanyProfile1)()
        Assert.Same(Forms.frmMDIParent1, form.MdiParent)
        Assert.Equal("Acme|Here|555|a@b.c", String.Join("|", form.txtCompanyName.Text, form.txtAddress.Text, form.txtPhoneNumber.Text, form.txtEmail.Text))
        Assert.Equal(5, form.PictureBox1.Image.Width)
        ' An existing company puts the form in UPDATE mode, so saving changes that row rather than
        ' adding one.
        Assert.Equal("UPDATE", form.btnSave.Text)
    End Sub

    <Fact>
    Public Sub CompanyDetailsUpdatesTheOneCompanyKeepingOrReplacingTheLogo()
        Query("INSERT INTO CompanyProfile (CompanyName, CompanyLogo) VALUES ('Acme', @p0)", File.ReadAllBytes(ImageFile(5, 2)))
        SignIn("admin", "admin")
        Forms.frmMDIParent.CompanyDetails.PerformClick()
        Dim form = OpenForm(Of frmCompanyProfile1)()
        form.txtCompanyName.Text = "Acme Ltd"
        ' Saving without browsing a new logo must keep the stored one, still 5 pixels wide.
        Assert.True(Saved(form.btnSave))
        ' Single also proves the update did not insert a second CompanyProfile row.
        Dim row = Query("SELECT * FROM CompanyProfile").Rows.Cast(Of DataRow).Single()
        Assert.Equal("Acme Ltd", row("CompanyName"))
        Assert.Equal(5, LogoWidth(row("CompanyLogo")))
        BrowseLogo(form, ImageFile(9, 9))
        ' After browsing a 9 by 9 picture, the save replaces the logo, and the form keeps its text
        ' instead of clearing.
        Assert.True(Saved(form.btnSave))
        row = Query("SELECT * FROM CompanyProfile").Rows.Cast(Of DataRow).Single()
        Assert.Equal(9, LogoWidth(row("CompanyLogo")))
        Assert.Equal("Acme Ltd", form.txtCompanyName.Text)
    End Sub

    <Fact>
    Public Sub ShiftManagementSavesAShiftAndListsIt()
        SignIn("admin", "admin")
        Forms.frmMDIParent.ShiftManagement.PerformClick()
        Dim form = OpenForm(Of frmWorkingHours1)()
        Assert.Same(Forms.frmMDIParent, form.MdiParent)
        form.txtShiftName.Text = "Night"
        ' A night shift crossing midnight, 22:00 to 06:30 the next morning; both are stored as
        ' plain times of day.
        form.dtpTimeIn.Value = Today.AddHours(22)
        form.dtpTimeOut.Value = Today.AddHours(6).AddMinutes(30)
        Assert.True(Saved(form.btnSave))
        Dim row = Query("SELECT * FROM WorkingHours").Rows.Cast(Of DataRow).Single()
        ' The form formats times as HH:mm:ss, so 22:00 on today's date is stored and read back as
        ' 22:00:00.
        Assert.Equal("Night|22:00:00|06:30:00", String.Join("|", row("ShiftName"), row("TimeIn"), row("TimeOut")))
        Assert.Equal("Night", form.DataGridView1.Rows.Cast(Of DataGridViewRow).Single().Cells("ShiftName").Value)
        ' After saving, the form resets: an empty name and a grid reloaded with the new row.
        Assert.Equal("", form.txtShiftName.Text)
    End Sub

    <Fact>
    Public Sub ShiftRowLoadsForUpdate()
        Query("INSERT INTO WorkingHours (ShiftName, TimeIn, TimeOut) VALUES ('Day', '08:00', '16:00'), ('Evening', '14:00', '22:00')")
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.ShiftManagementToolStripMenuItem.PerformClick()
        Dim form = OpenForm(Of frmWorkingHours1)()
        ' Rows load in ShiftID order, so row 1 is Evening, the second shift inserted.
        DoubleClickRow(form.DataGridView1, 1)
        Assert.Equal("Evening|14:00|22:00|UPDATE", String.Join("|", form.txtShiftName.Text, form.dtpTimeIn.Value.ToString("HH:mm"), form.dtpTimeOut.Value.ToString("HH:mm"), form.btnSave.Text))
        ' Only the end time changes, from 22:00 to 23:00; Day must stay untouched because the
        ' update targets the loaded ShiftID.
        form.dtpTimeOut.Value = Today.AddHours(23)
        Assert.True(Saved(form.btnSave))
        Assert.Equal("Day 16:00:00|Evening 23:00:00", String.Join("|", Query("SELECT * FROM WorkingHours ORDER BY ShiftID").Rows.Cast(Of DataRow).Select(Function(r) r("ShiftName") & " " & r("TimeOut").ToString())))
        ' Reset after the update puts the form back into add mode.
        Assert.Equal("SAVE", form.btnSave.Text)
    End Sub

    <Fact>
    Public Sub DepartmentInformationSavesADepartmentAndListsIt()
        SignIn("admin", "admin")
        Forms.frmMDIParent.DepartmentInformation.PerformClick()
        Dim form = OpenForm(Of frmDepartment1)()
        Assert.Same(Forms.frmMDIParent, form.MdiParent)
        form.txtDepartmentName.Text = "Sales"
        Assert.True(Saved(form.btnSave))
        Assert.Equal("Sales", Query("SELECT * FROM Department").Rows.Cast(Of DataRow).Single()("DepartmentName"))
        ' The grid is expected to list the new department straight after the save.
        Assert.Equal("Sales", form.DataGridView1.Rows.Cast(Of DataGridViewRow).Single().Cells("DepartmentName").Value)
    End Sub

    <Fact>
    Public Sub DepartmentRowLoadsForUpdate()
        Query("INSERT INTO Department (DepartmentName) VALUES ('Sales'), ('Stores')")
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.DepartmentInformationToolStripMenuItem.PerformClick()
        Dim form = OpenForm(Of frmDepartment1)()
        ' Row 1 in key order is Stores, which is loaded for editing.
        DoubleClickRow(form.DataGridView1, 1)
        Assert.Equal("Stores|UPDATE", form.txtDepartmentName.Text & "|" & form.btnSave.Text)
        form.txtDepartmentName.Text = "Warehouse"
        Assert.True(Saved(form.btnSave))
        ' Renaming keeps the row's key, so the list by DEP_ID reads Sales then Warehouse.
        Assert.Equal("Sales|Warehouse", String.Join("|", Query("SELECT * FROM Department ORDER BY DEP_ID").Rows.Cast(Of DataRow).Select(Function(r) r("DepartmentName"))))
    End Sub

    <Fact>
    Public Sub DesignationInformationSavesADesignationAndListsIt()
        SignIn("admin", "admin")
        Forms.frmMDIParent.DesignationInformation.PerformClick()
        Dim form = OpenForm(Of frmDesignation1)()
        Assert.Same(Forms.frmMDIParent, form.MdiParent)
        form.txtDesignationName.Text = "Clerk"
        Assert.True(Saved(form.btnSave))
        Assert.Equal("Clerk", Query("SELECT * FROM Designation").Rows.Cast(Of DataRow).Single()("DesignationName"))
        Assert.Equal("Clerk", form.DataGridView1.Rows.Cast(Of DataGridViewRow).Single().Cells("DesignationName").Value)
    End Sub

    <Fact>
    Public Sub DesignationRowLoadsForUpdate()
        Query("INSERT INTO Designation (DesignationName) VALUES ('Clerk'), ('Driver')")
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.DesignationToolStripMenuItem.PerformClick()
        Dim form = OpenForm(Of frmDesignation1)()
        ' Row 0 is Clerk, the first designation inserted.
        DoubleClickRow(form.DataGridView1, 0)
        Assert.Equal("Clerk|UPDATE", form.txtDesignationName.Text & "|" & form.btnSave.Text)
        form.txtDesignationName.Text = "Senior Clerk"
        Assert.True(Saved(form.btnSave))
        ' Only the loaded row is renamed; Driver keeps its name and its place in DESG_ID order.
        Assert.Equal("Senior Clerk|Driver", String.Join("|", Query("SELECT * FROM Designation ORDER BY DESG_ID").Rows.Cast(Of DataRow).Select(Function(r) r("DesignationName"))))
    End Sub

    <Fact>
    Public Sub AnEmptyNameIsFlaggedAndNothingIsSaved()
        Program.Classic = True
        SignIn("admin", "admin")
        Dim main = Forms.frmMDIParent1
        ' Opens all four forms together from the classic main form, two by toolbar button and two
        ' by menu item.
        main.btnCompany.PerformClick()
        main.btnShift.PerformClick()
        main.DepartmentInformationToolStripMenuItem.PerformClick()
        main.DesignationToolStripMenuItem.PerformClick()
        Dim company = OpenForm(Of frmCompanyProfile1)(), shift = OpenForm(Of frmWorkingHours1)()
        Dim department = OpenForm(Of frmDepartment1)(), designation = OpenForm(Of frmDesignation1)()
        Assert.Same(main, company.MdiParent)
        Assert.Same(main, shift.MdiParent)
        ' Each empty-name save is rejected without a message box, marking the name box instead.
        Assert.False(Saved(company.btnSave))
        Assert.Equal("Mandatory field.", company.ErrorProvider1.GetError(company.txtCompanyName))
        Assert.False(Saved(shift.btnSave))
        Assert.Equal("Mandatory field.", shift.ErrorProvider1.GetError(shift.txtShiftName))
        Assert.False(Saved(department.btnSave))
        Assert.Equal("Mandatory field.", department.ErrorProvider1.GetError(department.txtDepartmentName))
        Assert.False(Saved(designation.btnSave))
        Assert.Equal("Mandatory field.", designation.ErrorProvider1.GetError(designation.txtDesignationName))
        ' 0L because the summed COUNTs come back as a 64-bit integer, and a boxed Integer 0 would
        ' not equal it.
        Assert.Equal(0L, Query("SELECT (SELECT COUNT(*) FROM CompanyProfile) + (SELECT COUNT(*) FROM WorkingHours) + (SELECT COUNT(*) FROM Department) + (SELECT COUNT(*) FROM Designation) AS N").Rows(0)("N"))
    End Sub

    <Fact>
    Public Sub WhatTheFolderButtonsSaveAppearsInEmployeeDetailsAfterRefresh()
        SignIn("admin", "admin")
        Forms.frmMDIParent.EmployeeDetails.PerformClick()
        Dim employee = OpenForm(Of frmEmployeeDetails1)()
        employee.btnDepartment.PerformClick()
        Dim department = OpenForm(Of frmDepartment1)()
        department.txtDepartmentName.Text = "Sales"
        Assert.True(Saved(department.btnSave))
        employee.btnDesignation.PerformClick()
        Dim designation = OpenForm(Of frmDesignation1)()
        designation.txtDesignationName.Text = "Clerk"
        Assert.True(Saved(designation.btnSave))
        employee.btnShiftName.PerformClick()
        Dim shift = OpenForm(Of frmWorkingHours1)()
        shift.txtShiftName.Text = "Day"
        Assert.True(Saved(shift.btnSave))
        ' One entry was saved in each lookup form opened from employee details; btnRefresh reloads
        ' its combo boxes, so index 0 in each is the new entry.
        employee.btnRefresh.PerformClick()
        employee.cmbDepartment.SelectedIndex = 0
        employee.cmbDesignation.SelectedIndex = 0
        employee.cmbShift.SelectedIndex = 0
        Assert.Equal("Sales|Clerk|Day", String.Join("|", employee.cmbDepartment.Text, employee.cmbDesignation.Text, employee.cmbShift.Text))
    End Sub
End Class
