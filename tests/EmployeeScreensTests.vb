Imports System.IO

''' <summary>Employee list, more details (QID), attendance card and fingerprint registration.</summary>
Public Class EmployeeScreensTests
    Public Sub New()
        ' Reset per test, so the single qid and Fingerprint rows counted below come only from that
        ' test.
        ResetDatabase()
    End Sub

    Private Function OpenFromList(search As String) As frmEmployeeDetails1
        ' The list filters as txtSearch changes, with no search click. The caller must pick text
        ' that leaves the wanted employee as row 0, because the double-click on that row opens it
        ' in the details screen.
        Dim list = OpenForm(Of frmEmployeeList)()
        list.txtSearch.Text = search
        DoubleClickRow(list.DataGridView1, 0)
        Return OpenForm(Of frmEmployeeDetails1)()
    End Function

    Private Sub Browse(form As frmFingerprintRegistration, width As Integer, height As Integer)
        ' Makes an image of the given size, puts its path in the dialog's FileName and shows it in
        ' PictureBox1. The screen so holds a picture without the file dialog ever being shown, and
        ' tests tell saved images apart by their size.
        Dim file As String = ImageFile(width, height)
        form.OpenFileDialog1.FileName = file
        dbUtilities.ShowImageFile(form.PictureBox1, file)
    End Sub

    <Fact>
    Public Sub EmployeeListShowsDepartmentDesignationShiftAndSearchesByNameOrCode()
        AddEmployee("E1", "Alice Smith")
        AddEmployee("E2", "Bob Jones")
        SignIn("admin", "admin")
        Forms.frmMDIParent.EmployeeList.PerformClick()
        Dim list = OpenForm(Of frmEmployeeList)()
        Assert.Same(Forms.frmMDIParent, list.MdiParent)
        ' AddEmployee gives each employee a department, designation and shift named after its
        ' code, such as Dept E1 for E1.
        Dim shown = Function() String.Join(";", list.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(
            Function(r) String.Join("|", {"Code", "Name", "Department", "Designation", "Shift"}.Select(Function(c) r.Cells(c).Value))))
        Assert.Equal("E1|Alice Smith|Dept E1|Desg E1|Shift E1;E2|Bob Jones|Dept E2|Desg E2|Shift E2", shown())
        ' The search ignores case on the name ('jones' finds Bob Jones) and also matches the code.
        list.txtSearch.Text = "jones"
        Assert.Equal("E2|Bob Jones|Dept E2|Desg E2|Shift E2", shown())
        list.txtSearch.Text = "E1"
        Assert.Equal("E1|Alice Smith|Dept E1|Desg E1|Shift E1", shown())
    End Sub

    <Fact>
    Public Sub DoubleClickOnTheListOpensTheEmployeeForUpdate()
        ' A second employee makes the 'Carl' search narrow the list before row 0 is
        ' double-clicked.
        AddEmployee("E6", "Other Person")
        Dim id As Long = AddEmployee("E7", "Carl Lee", "3200")
        ' A 7 by 5 photo is stored as bytes, so the details screen can be checked by the size of
        ' the image it shows.
        Query("UPDATE Employee_Information SET DateOfBirth = '1990-05-17', Gender = 'Male', PHOTO_FILE_NAME = @p0 WHERE EMPLOYEE_ID = @p1", File.ReadAllBytes(ImageFile(7, 5)), id)
        Query("INSERT INTO ApplicationUser (EMPLOYEE_ID, Full_Name, User_Name, Password, Email, UserType) VALUES (@p0, 'Carl Lee', 'carl', @p1, 'c@x.q', 'User')", id, dbUtilities.HashPassword("pw"))
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.EmployeeListToolStripMenuItem.PerformClick()
        Dim details = OpenFromList("Carl")
        Assert.Same(Forms.frmMDIParent1, details.MdiParent)
        ' Opening an existing employee switches the save button to UPDATE and fills txtEmpID with
        ' its id.
        Assert.Equal("UPDATE", details.btnSave.Text)
        Assert.Equal(id.ToString(), details.txtEmpID.Text)
        ' txtPassword holds the value read from ApplicationUser, not the plain 'pw'.
        Assert.Equal("E7|Carl Lee|3200|Dept E7|Desg E7|Shift E7|Male|carl|" & Query("SELECT Password FROM ApplicationUser WHERE User_Name = 'carl'").Rows(0)(0) & "|c@x.q", String.Join("|", details.txtEmployeesCode.Text, details.txtEmployeesName.Text,
            details.txtBasicSalary.Text, details.cmbDepartment.Text, details.cmbDesignation.Text, details.cmbShift.Text, details.cmbGender.Text,
            details.txtUserName.Text, details.txtPassword.Text, details.txtEmailID.Text))
        Assert.Equal(#5/17/1990#, details.dtpDateOfBirth.Value.Date)
        Assert.Equal(New Size(7, 5), details.PictureBox1.Image.Size)

        details.txtEmployeesName.Text = "Carl Lee Jr"
        ' Saving in update mode changes the existing row: the count stays at two and the
        ' department is unchanged.
        Assert.Equal("Record has been saved successfully.", AnswerMsgBox(Sub() details.btnSave.PerformClick()))
        Dim emp = Query("SELECT e.*, d.DepartmentName FROM Employee_Information e JOIN Department d ON d.DEP_ID = e.DEP_ID WHERE EMPLOYEE_ID = @p0", id).Rows(0)
        ' BasicSalary is stored Base64-encoded and encrypted. Decoding and then decrypting gives
        ' 3200 back, so the update kept the salary.
        Assert.Equal("Carl Lee Jr|Dept E7|3200", emp("EmployeesName") & "|" & emp("DepartmentName") & "|" & dbUtilities.Decrypt(dbUtilities.Base64Decode(emp("BasicSalary"))))
        Assert.Equal(2, Query("SELECT * FROM Employee_Information").Rows.Count)
        ' SignIn returns Nothing on success, so 'pw' still works after a save in which txtPassword
        ' held the stored value.
        Assert.Null(SignIn("carl", "pw"))

        details = OpenFromList("Carl")
        ' New credentials replace the old ones: the old pair now fails and the new pair signs in.
        details.txtUserName.Text = "carl2"
        details.txtPassword.Text = "pw2"
        AnswerMsgBox(Sub() details.btnSave.PerformClick())
        Assert.Equal("Invalid user name or password.", SignIn("carl", "pw"))
        Assert.Null(SignIn("carl2", "pw2"))
    End Sub

    <Fact>
    Public Sub MoreDetailsSavesTheEmployeesQidAndUpdatesIt()
        Dim id As Long = AddEmployee("E3", "Dana White")
        SignIn("admin", "admin")
        Forms.frmMDIParent.EmployeeList.PerformClick()
        ' The more-details button carries the open employee over, so its name shows on the next
        ' screen.
        OpenFromList("Dana").btnAddmoredetails.PerformClick()
        Dim more = OpenForm(Of frmMoreUserDetails)()
        Assert.Same(Forms.frmMDIParent, more.MdiParent)
        Assert.Equal("Dana White", more.txtEmployeesName.Text)
        more.txtQIDNumber.Text = "Q-123"
        more.dtpQIDExpiry.Value = #1/31/2030#
        Assert.Equal("Record has been saved successfully.", AnswerMsgBox(Sub() more.btnSave.PerformClick()))
        Dim qid = Query("SELECT * FROM qid").Rows(0)
        Assert.Equal(id & "|Q-123|" & #1/31/2030#, qid("EMPLOYEE_ID") & "|" & qid("QIDNumber") & "|" & qid("QIDExpiry"))
        ' After the first save the screen keeps the saved QID and switches to UPDATE. The second
        ' save below therefore edits that row, leaving one row that holds Q-456.
        Assert.Equal("Q-123|UPDATE", more.txtQIDNumber.Text & "|" & more.btnSave.Text)

        more.txtQIDNumber.Text = "Q-456"
        AnswerMsgBox(Sub() more.btnSave.PerformClick())
        Dim rows = Query("SELECT * FROM qid").Rows
        Assert.Equal("1|Q-456", rows.Count & "|" & rows(0)("QIDNumber"))
    End Sub

    <Fact>
    Public Sub MoreDetailsNeedsASavedEmployeeAndAQidNumber()
        SignIn("admin", "admin")
        ' Opened from the menu, the details screen has no employee, so the more-details screen has
        ' none either.
        Forms.frmMDIParent.EmployeeDetails.PerformClick()
        OpenForm(Of frmEmployeeDetails1)().btnAddmoredetails.PerformClick()
        Dim more = OpenForm(Of frmMoreUserDetails)()
        more.txtQIDNumber.Text = "Q-1"
        Assert.Equal("No employee selected. Open the employee from the Employee List first.", AnswerMsgBox(Sub() more.btnSave.PerformClick()))
        ' An existing employee's id is put straight into txtEmpID, which gets past the first
        ' check; the save then stops on the QID field with no message.
        more.txtEmpID.Text = AddEmployee("E4", "Eve").ToString()
        Assert.Null(AnswerMsgBox(Sub() more.btnSave.PerformClick()))
        Assert.Equal("Mandatory field.", more.ErrorProvider1.GetError(more.txtQIDNumber))
        ' Neither save wrote a qid row.
        Assert.Equal(0, Query("SELECT * FROM qid").Rows.Count)
    End Sub

    <Fact>
    Public Sub AttendanceCardListsTheRangeAndCountsDaysPresent()
        Dim id As Long = AddEmployee("E5", "Finn")
        Dim other As Long = AddEmployee("E8", "Gail")
        ' TimeIn and TimeOut are built in SQL by joining the day string and a time, e.g.
        ' '2024-03-04 08:00'.
        Dim attend = Sub(emp As Long, day As String, timeIn As String, timeOut As String) Query(
            "INSERT INTO Attendance (EMPLOYEE_ID, AttendanceDate, TimeIn, TimeOut) VALUES (@p0, @p1, CONCAT(@p1, ' ', @p2), CONCAT(@p1, ' ', @p3))", emp, day, timeIn, timeOut)
        ' Rows go in out of order: two sessions on 03-04, one in February and one for Gail. This
        ' tests the range, the employee filter and the sorting.
        attend(id, "2024-03-05", "08:05", "16:00")
        attend(id, "2024-03-04", "13:00", "17:00")
        attend(id, "2024-03-04", "08:00", "12:00")
        attend(id, "2024-02-28", "08:00", "16:00")
        attend(other, "2024-03-06", "08:00", "16:00")
        SignIn("admin", "admin")
        Forms.frmMDIParent.AttendanceCard.PerformClick()
        Dim card = OpenForm(Of frmAttendanceCard1)()
        Assert.Same(Forms.frmMDIParent, card.MdiParent)
        card.cmbEmployee.SelectedValue = id
        card.dtpFrom.Value = #3/1/2024#
        card.dtpTo.Value = #3/31/2024#
        card.btnSearch.PerformClick()
        ' Only Finn's March rows appear, sorted by date and then time in, each shown as date, time
        ' in and time out.
        Assert.Equal("2024-03-04 08:00:00 12:00:00;2024-03-04 13:00:00 17:00:00;2024-03-05 08:05:00 16:00:00",
            String.Join(";", card.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)))))
        ' Days present counts dates, not rows: the two 03-04 sessions count once, plus 03-05,
        ' giving 2.
        Assert.Equal("Days present: 2", card.lblDaysPresent.Text)
    End Sub

    <Fact>
    Public Sub AttendanceCardNeedsAnEmployee()
        SignIn("admin", "admin")
        Forms.frmMDIParent.AttendanceCard.PerformClick()
        Dim card = OpenForm(Of frmAttendanceCard1)()
        card.btnSearch.PerformClick()
        ' Searching with no employee selected flags the combo.
        Assert.Equal("Mandatory field.", card.ErrorProvider1.GetError(card.cmbEmployee))
    End Sub

    <Fact>
    Public Sub FingerprintRegistrationSavesTheImageAndASecondSaveReplacesIt()
        AddEmployee("E1", "Alice")
        Dim id As Long = AddEmployee("E2", "Bob")
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.FingerprintToolStripMenuItem.PerformClick()
        Dim form = OpenForm(Of frmFingerprintRegistration)()
        Assert.Same(Forms.frmMDIParent1, form.MdiParent)
        Dim saved = Function() Query("SELECT * FROM Fingerprint").Rows
        ' Two saves for the same employee, first a 3 by 2 image and then a 6 by 2 image, leave one
        ' Fingerprint row. That row is dated today and holds the later image.
        For Each width As Integer In {3, 6}
            form.cmbEmployee.SelectedValue = id
            Browse(form, width, 2)
            Assert.Equal("Record has been saved successfully.", AnswerMsgBox(Sub() form.btnSave.PerformClick()))
            Assert.Equal(1, saved().Count)
            Dim row = saved()(0)
            Assert.Equal(id & "|" & Today, row("EMPLOYEE_ID") & "|" & row("EnrollDate"))
            ' FingerprintImage holds the image bytes, and reading them back by size tells the two
            ' saves apart.
            Assert.Equal(New Size(width, 2), Image.FromStream(New MemoryStream(CType(row("FingerprintImage"), Byte()))).Size)
        Next
    End Sub

    <Fact>
    Public Sub FingerprintNeedsAnEmployeeAndAnImage()
        Dim id As Long = AddEmployee("E1", "Alice")
        Program.Classic = True
        SignIn("admin", "admin")
        Forms.frmMDIParent1.FingerprintToolStripMenuItem.PerformClick()
        Dim form = OpenForm(Of frmFingerprintRegistration)()
        Browse(form, 3, 3)
        ' With an image but no employee, the save flags the employee and shows no message.
        Assert.Null(AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal("Mandatory field.", form.ErrorProvider1.GetError(form.cmbEmployee))
        ' Reset clears the picture as well, so once an employee is chosen the picture box is the
        ' field flagged.
        form.btnReset.PerformClick()
        form.cmbEmployee.SelectedValue = id
        Assert.Null(AnswerMsgBox(Sub() form.btnSave.PerformClick()))
        Assert.Equal("Mandatory field.", form.ErrorProvider1.GetError(form.PictureBox1))
        ' Neither attempt stored a fingerprint.
        Assert.Equal(0, Query("SELECT * FROM Fingerprint").Rows.Count)
    End Sub

    <Fact>
    Public Sub TheOtherButtonAndMenuItemOpenTheListAndTheCard()
        Program.Classic = True
        SignIn("admin", "admin")
        ' frmMDIParent1's list button and attendance menu item open the same screens as their
        ' frmMDIParent counterparts.
        Forms.frmMDIParent1.btnList.PerformClick()
        Assert.Same(Forms.frmMDIParent1, OpenForm(Of frmEmployeeList)().MdiParent)
        Forms.frmMDIParent1.AttendanceCardToolStripMenuItem.PerformClick()
        Assert.Same(Forms.frmMDIParent1, OpenForm(Of frmAttendanceCard1)().MdiParent)
    End Sub
End Class
