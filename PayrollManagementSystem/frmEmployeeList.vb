Imports System.IO
''' <summary>
''' The employees with their department, designation and shift, filtered by name or code as the
''' search text is typed. A double-click on a row opens the employee in frmEmployeeDetails1 for UPDATE.
''' </summary>
Public Class frmEmployeeList

    Private Sub frmEmployeeList_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadEmployees()
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        LoadEmployees()
    End Sub

    ''' <summary>
    ''' With empty search text both patterns become '%%', which matches every employee whose name or
    ''' code is not NULL. Typing "an" keeps those whose name or code contains "an". The LEFT JOINs
    ''' keep employees without a department, designation or shift.
    ''' </summary>
    Private Sub LoadEmployees()
        dbUtilities.ExecuteSQLQuery("SELECT e.EMPLOYEE_ID AS ID, e.EMP_CODE AS Code, e.EmployeesName AS Name, d.DepartmentName AS Department," _
            & " g.DesignationName AS Designation, w.ShiftName AS Shift FROM Employee_Information e" _
            & " LEFT JOIN Department d ON d.DEP_ID = e.DEP_ID LEFT JOIN Designation g ON g.DESG_ID = e.DESG_ID" _
            & " LEFT JOIN WorkingHours w ON w.ShiftID = e.ShiftID" _
            & " WHERE e.EmployeesName LIKE CONCAT('%', @p0, '%') OR e.EMP_CODE LIKE CONCAT('%', @p0, '%') ORDER BY e.EmployeesName", txtSearch.Text)
        DataGridView1.DataSource = dbUtilities.sqlDT
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' The LEFT JOIN to ApplicationUser brings in the e-mail of a linked user account. Without
        ' one, Email is NULL and its text box gets "".
        dbUtilities.ExecuteSQLQuery("SELECT e.*, u.Email FROM Employee_Information e LEFT JOIN ApplicationUser u ON u.EMPLOYEE_ID = e.EMPLOYEE_ID" _
            & " WHERE e.EMPLOYEE_ID = @p0", DataGridView1.Rows(e.RowIndex).Cells("ID").Value)
        Dim row As DataRow = dbUtilities.sqlDT.Rows(0)
        ' The default instance of the details form is shown inside this form's MDI parent and
        ' brought forward before its fields are set.
        With frmEmployeeDetails1
            .MdiParent = Me.MdiParent
            .Show()
            .BringToFront()
            ' Its btnReset and btnRefresh clicks run before the values below are assigned, so
            ' these assignments overwrite whatever those handlers set. txtEmpID is filled between
            ' the two clicks.
            .btnReset.PerformClick()
            .txtEmpID.Text = row("EMPLOYEE_ID").ToString()
            .btnRefresh.PerformClick()
            .cmbDepartment.SelectedValue = row("DEP_ID")
            .cmbDesignation.SelectedValue = row("DESG_ID")
            .cmbShift.SelectedValue = row("ShiftID")
            .txtEmployeesCode.Text = row("EMP_CODE").ToString()
            .txtEmployeesName.Text = row("EmployeesName").ToString()
            .txtFathersName.Text = row("FathersName").ToString()
            .txtAddress.Text = row("Address").ToString()
            .txtPhoneNumber.Text = row("PhoneNumber").ToString()
            .txtMobileNumber.Text = row("MobileNumber").ToString()
            .txtPassportNo.Text = row("PassportNo").ToString()
            .cmbGender.Text = row("Gender").ToString()
            .cmbMaritalStatus.Text = row("MaritalStatus").ToString()
            .txtJobTitle.Text = row("JobTitle").ToString()
            .txtEmailID.Text = row("Email").ToString()
            ' Only "Y" checks the box; NULL or any other value leaves it unchecked.
            .chkActive.Checked = row("ACTIVE_ACCOUNT").ToString() = "Y"
            SetDate(.dtpDateOfBirth, row("DateOfBirth"))
            SetDate(.dtpPassportExpiry, row("PassportExpiry"))
            SetDate(.dtpDateOfCommencement, row("DateOfCommencement"))
            ' BasicSalary holds the Base64 of Encrypt's Base64 text, so it is decoded once before
            ' Decrypt splits off the first 16 bytes as the IV. A NULL gives "" from ToString and
            ' is skipped.
            If row("BasicSalary").ToString() <> "" Then .txtBasicSalary.Text = dbUtilities.Decrypt(dbUtilities.Base64Decode(row("BasicSalary")))
            If Not IsDBNull(row("PHOTO_FILE_NAME")) Then .PictureBox1.Image = Image.FromStream(New MemoryStream(CType(row("PHOTO_FILE_NAME"), Byte())))
            .btnSave.Text = "UPDATE"
        End With
    End Sub

    ''' <summary>
    ''' A NULL date leaves the picker at the value it already had.
    ''' </summary>
    Private Sub SetDate(picker As DateTimePicker, value As Object)
        If Not IsDBNull(value) Then picker.Value = value
    End Sub
End Class
