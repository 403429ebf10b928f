Imports System.IO
Imports MySql.Data.MySqlClient
Public Class frmEmployeeDetails1
    ''' <summary>
    ''' Holds the extension of the last browsed image and defaults to ".png". UploadEmployeeImages
    ''' uses it to build the file name it deletes, and btnReset sets it back to the default.
    ''' </summary>
    Dim fileExtension As String = ".png"
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Or does not short-circuit, so every check runs. If any required field or combo selection
        ' is missing, all six controls are flagged at once, not just the empty one.
        If txtEmployeesCode.Text = "" Or txtEmployeesName.Text = "" Or txtMobileNumber.Text = "" Or cmbDepartment.SelectedValue Is Nothing Or cmbDepartment.SelectedIndex = -1 Or cmbDesignation.SelectedValue Is Nothing Or cmbDesignation.SelectedIndex = -1 Or cmbShift.SelectedValue Is Nothing Or cmbShift.SelectedIndex = -1 Then
            ErrorProvider1.SetError(txtEmployeesCode, "Mandatory field.")
            ErrorProvider1.SetError(txtEmployeesName, "Mandatory field.")
            ErrorProvider1.SetError(txtMobileNumber, "Mandatory field.")
            ErrorProvider1.SetError(cmbDepartment, "Mandatory field.")
            ErrorProvider1.SetError(cmbDesignation, "Mandatory field.")
            ErrorProvider1.SetError(cmbShift, "Mandatory field.")
        ElseIf Not IsNumeric(txtBasicSalary.Text) Then
            ' This is reached only when the required fields are present. An empty salary also
            ' fails IsNumeric, so the salary is effectively required as well.
            ErrorProvider1.SetError(txtBasicSalary, "Numeric input only!")
        Else
            ErrorProvider1.Clear()
            Dim ACTIVE_ACCOUNT As String

            ' The checkbox is stored in the ACTIVE_ACCOUNT column as the single letter "Y" or "N".
            If chkActive.Checked = True Then
                ACTIVE_ACCOUNT = "Y"
            Else
                ACTIVE_ACCOUNT = "N"
            End If
            ' The button caption chooses the mode: "SAVE" inserts a new employee and login, and
            ' "UPDATE" rewrites an existing row identified by txtEmpID.
            If btnSave.Text = "SAVE" Then
                ' The salary text is passed through dbUtilities.Encrypt and then
                ' dbUtilities.Base64Encode, and the result is written back into the text box. The
                ' INSERT below reads that encoded value from the box.
                txtBasicSalary.Text = dbUtilities.Base64Encode(dbUtilities.Encrypt(txtBasicSalary.Text))
                dbUtilities.ExecuteSQLQuery("" _
                  & " INSERT INTO Employee_Information (EMP_CODE, EmployeesName, FathersName, Address, PhoneNumber, MobileNumber, DateOfBirth, PassportNo, PassportExpiry, Gender, MaritalStatus, JobTitle, DESG_ID, DEP_ID, ShiftID, DateOfCommencement, ACTIVE_ACCOUNT, BasicSalary)" _
                  & " VALUES " _
                  & " ('" & dbUtilities.str_repl(txtEmployeesCode.Text) _
                  & "', '" & dbUtilities.str_repl(txtEmployeesName.Text) _
                  & "', '" & dbUtilities.str_repl(txtFathersName.Text) _
                  & "', '" & dbUtilities.str_repl(txtAddress.Text) _
                  & "', '" & dbUtilities.str_repl(txtPhoneNumber.Text) _
                  & "', '" & dbUtilities.str_repl(txtMobileNumber.Text) _
                  & "', '" & Format(dtpDateOfBirth.Value, "yyyy-MM-dd") _
                  & "', '" & dbUtilities.str_repl(txtPassportNo.Text) _
                  & "', '" & Format(dtpPassportExpiry.Value, "yyyy-MM-dd") _
                  & "', '" & dbUtilities.str_repl(cmbGender.Text) _
                  & "', '" & dbUtilities.str_repl(cmbMaritalStatus.Text) _
                  & "', '" & dbUtilities.str_repl(txtJobTitle.Text) _
                  & "', " & dbUtilities.num_fltr(cmbDesignation.SelectedValue) _
                  & ", " & dbUtilities.num_fltr(cmbDepartment.SelectedValue) _
                  & ", " & dbUtilities.num_fltr(cmbShift.SelectedValue) _
                  & ", '" & Format(dtpDateOfCommencement.Value, "yyyy-MM-dd") _
                  & "', '" & ACTIVE_ACCOUNT _
                  & "', '" & txtBasicSalary.Text _
                  & "') " _
                  )
                ' Finds the id of the row just inserted by looking it up by employee code. Sorting
                ' newest first means that if the code is repeated, the highest id is used. This
                ' call replaces dbUtilities.sqlDT, which the next lines read.
                dbUtilities.ExecuteSQLQuery("SELECT  EMPLOYEE_ID FROM     Employee_Information WHERE EMP_CODE = @p0 ORDER BY EMPLOYEE_ID DESC", txtEmployeesCode.Text)
                Dim EMPLOYEE_ID As Double = CDbl(dbUtilities.sqlDT.Rows(0)("EMPLOYEE_ID"))

                ' A non-empty FileName means an image was picked through lnkBrowse, because
                ' btnReset clears it.
                If Not OpenFileDialog1.FileName = "" Then
                    UploadEmployeeImages(EMPLOYEE_ID)
                End If

                ' Creates the linked login account. The id is read again from dbUtilities.sqlDT,
                ' which still holds the lookup result because UploadEmployeeImages uses its own
                ' connection rather than ExecuteSQLQuery. The password is stored through
                ' HashPassword, and the type is fixed to "User".
                dbUtilities.ExecuteSQLQuery("" _
                    & " INSERT INTO applicationuser (EMPLOYEE_ID, Full_Name, Fathers_Name, User_Name, Password, Email, UserType) VALUES " _
                    & " ('" & dbUtilities.sqlDT.Rows(0)("EMPLOYEE_ID").ToString() _
                    & "', '" & dbUtilities.str_repl(txtEmployeesName.Text) _
                    & "', '" & dbUtilities.str_repl(txtFathersName.Text) _
                    & "', '" & dbUtilities.str_repl(txtUserName.Text) _
                    & "', '" & dbUtilities.str_repl(dbUtilities.HashPassword(txtPassword.Text)) _
                    & "', '" & dbUtilities.str_repl(txtEmailID.Text) _
                    & "', 'User') " _
                )

            ElseIf btnSave.Text = "UPDATE" Then
                ' Encodes the salary the same way as the insert branch, so both branches store the
                ' same format.
                txtBasicSalary.Text = dbUtilities.Base64Encode(dbUtilities.Encrypt(txtBasicSalary.Text))
                dbUtilities.ExecuteSQLQuery("" _
                  & " UPDATE  Employee_Information" _
                  & " SET " _
                  & " EMP_CODE='" & dbUtilities.str_repl(txtEmployeesCode.Text) _
                  & "', EmployeesName='" & dbUtilities.str_repl(txtEmployeesName.Text) _
                  & "', FathersName='" & dbUtilities.str_repl(txtFathersName.Text) _
                  & "', Address='" & dbUtilities.str_repl(txtAddress.Text) _
                  & "', PhoneNumber='" & dbUtilities.str_repl(txtPhoneNumber.Text) _
                  & "', MobileNumber='" & dbUtilities.str_repl(txtMobileNumber.Text) _
                  & "', BasicSalary='" & txtBasicSalary.Text _
                  & "',   " _
                  & " DateOfBirth= '" & Format(dtpDateOfBirth.Value, "yyyy-MM-dd") _
                  & "' , PassportNo='" & dbUtilities.str_repl(txtPassportNo.Text) _
                  & "', PassportExpiry= '" & Format(dtpPassportExpiry.Value, "yyyy-MM-dd") _
                  & "' , Gender='" & dbUtilities.str_repl(cmbGender.Text) _
                  & "', MaritalStatus='" & dbUtilities.str_repl(cmbMaritalStatus.Text) _
                  & "', JobTitle='" & dbUtilities.str_repl(txtJobTitle.Text) _
                  & "', DESG_ID=" & dbUtilities.num_fltr(cmbDesignation.SelectedValue) _
                  & ", DEP_ID=" & dbUtilities.num_fltr(cmbDepartment.SelectedValue) _
                  & ", ShiftID=" & dbUtilities.num_fltr(cmbShift.SelectedValue) _
                  & ", DateOfCommencement='" & Format(dtpDateOfCommencement.Value, "yyyy-MM-dd") _
                  & "', ACTIVE_ACCOUNT= '" & ACTIVE_ACCOUNT _
                  & "'  WHERE EMPLOYEE_ID=" & dbUtilities.num_fltr(txtEmpID.Text) _
                  & " " _
                  )
                ' The password box holds the stored value loaded by btnRefresh. If it is
                ' unchanged, @p1 equals the column and the stored value is kept. If the user typed
                ' a new password, the column gets HashPassword of the new text, so an existing
                ' hash is never hashed twice.
                dbUtilities.ExecuteSQLQuery("UPDATE ApplicationUser SET User_Name = @p0, Password = IF(Password = @p1, Password, @p2), Email = @p3 WHERE EMPLOYEE_ID = @p4",
                                            txtUserName.Text, txtPassword.Text, dbUtilities.HashPassword(txtPassword.Text), txtEmailID.Text, dbUtilities.num_fltr(txtEmpID.Text))

                If Not OpenFileDialog1.FileName = "" Then
                    UploadEmployeeImages(dbUtilities.num_fltr(txtEmpID.Text))
                End If


            End If
            ' Returns the form to insert mode so the next save creates a new record.
            btnSave.Text = "SAVE"

            ' Reset clears every input, including the encoded salary left in the box, and reruns
            ' Refresh.
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If

    End Sub

    Private Sub frmEmployeeDetails1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Loading the form runs Refresh so the three combos are filled before any input.
        btnRefresh.PerformClick()
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Each combo shows the name column and uses the id column as its value. That is why
        ' btnSave reads SelectedValue to get DESG_ID, DEP_ID and ShiftID.
        dbUtilities.FillDataComboBox("SELECT  DESG_ID, DesignationName FROM Designation", "DESG_ID", "DesignationName", cmbDesignation)
        dbUtilities.FillDataComboBox("SELECT  DEP_ID, DepartmentName FROM Department", "DEP_ID", "DepartmentName", cmbDepartment)
        dbUtilities.FillDataComboBox("SELECT  ShiftID, ShiftName FROM WorkingHours", "ShiftID", "ShiftName", cmbShift)

        ' With no employee id, only the combos are reloaded. Otherwise the login credentials for
        ' that employee are loaded as well.
        If txtEmpID.Text = "" Then


        Else
            dbUtilities.ExecuteSQLQuery("SELECT * FROM ApplicationUser WHERE EMPLOYEE_ID='" & dbUtilities.num_fltr(txtEmpID.Text) & "' ")

            If dbUtilities.sqlDT.Rows.Count > 0 Then
                txtPassword.Text = dbUtilities.sqlDT.Rows(0)("Password")
                txtUserName.Text = dbUtilities.sqlDT.Rows(0)("User_Name")
            End If


        End If
    End Sub
    ''' <summary>
    ''' Stores the current PictureBox image in the employee row's PHOTO_FILE_NAME column as PNG
    ''' bytes. It also removes any file named after the id and the last browsed extension from the
    ''' Upload\Employee folder under the startup path.
    ''' </summary>
    Private Sub UploadEmployeeImages(EMPLOYEE_ID As Double)
        Dim PhotoFile() As Byte
        Dim ms As New MemoryStream()
        Dim FilePath As String = Application.StartupPath & "\Upload\Employee\"
        If (Not Directory.Exists(FilePath)) Then
            Directory.CreateDirectory(FilePath)
        End If
        ' File.Delete does not throw when the file is absent, so the first upload for an id goes
        ' through.
        File.Delete(FilePath & "\" & EMPLOYEE_ID.ToString & fileExtension)

        ' The image is always re-encoded as PNG, whatever format was browsed.
        PictureBox1.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
        PhotoFile = ms.ToArray()
        ms.Close()
        ' This uses a separate connection, so dbUtilities.sqlDT is left as btnSave last filled it.
        Using cn As New MySqlConnection(dbUtilities.CnString)
            cn.Open()
            Dim sql As String = "UPDATE Employee_Information SET PHOTO_FILE_NAME=@PhotoFile WHERE EMPLOYEE_ID=" & EMPLOYEE_ID & " "

            Using cm As New MySqlCommand(sql, cn)
                ' The image bytes are passed as a command parameter rather than joined into the
                ' SQL text.
                cm.Parameters.AddWithValue("@PhotoFile", PhotoFile)
                cm.ExecuteNonQuery()
            End Using
            cn.Close()
        End Using

    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click

        ' New records default to an active account.
        chkActive.Checked = True
        txtEmpID.Text = ""
        txtEmployeesCode.Text = ""
        txtEmployeesName.Text = ""
        txtFathersName.Text = ""
        txtAddress.Text = ""
        txtPhoneNumber.Text = ""
        txtMobileNumber.Text = ""
        dtpDateOfBirth.Value = Now
        txtPassportNo.Text = ""
        dtpPassportExpiry.Value = Now
        cmbGender.Text = ""
        cmbMaritalStatus.Text = ""
        txtJobTitle.Text = ""
        txtBasicSalary.Text = ""
        dtpDateOfCommencement.Value = Now
        txtEmailID.Text = ""
        txtUserName.Text = ""
        txtPassword.Text = ""

        ErrorProvider1.Clear()


        ' Restores the placeholder image and clears the chosen file, so a later save skips the
        ' upload until a new image is browsed.
        PictureBox1.Image = My.Resources.no_image
        fileExtension = ".png"
        OpenFileDialog1.FileName = ""

        ' txtEmpID is now empty, so Refresh only reloads the combos.
        btnRefresh.PerformClick()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub lnkBrowse_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkBrowse.LinkClicked

        OpenFileDialog1.Title = "Browse image"
        ' Limits the dialog to the five image types listed.
        OpenFileDialog1.Filter = "Image Files (JPEG,GIF,BMP,PNG)|*.jpg;*.jpeg;*.gif;*.bmp;*.png;"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

            dbUtilities.ShowImageFile(PictureBox1, OpenFileDialog1.FileName)
            ' The extension is kept for the file-deletion path in UploadEmployeeImages.
            fileExtension = Path.GetExtension(OpenFileDialog1.FileName)


        End If

    End Sub
    Private Sub btnDepartment_Click(sender As Object, e As EventArgs) Handles btnDepartment.Click
        ' These lookup forms maintain the combo lists. New entries show here only after Refresh or
        ' Reset reloads the combos.
        frmDepartment1.Show()
    End Sub

    Private Sub btnDesignation_Click(sender As Object, e As EventArgs) Handles btnDesignation.Click
        frmDesignation1.Show()
    End Sub

    Private Sub btnShiftName_Click(sender As Object, e As EventArgs) Handles btnShiftName.Click
        frmWorkingHours1.Show()
    End Sub

    Private Sub btnAddmoredetails_Click(sender As Object, e As EventArgs) Handles btnAddmoredetails.Click

        ' Opens the extra-details form inside the same MDI parent. The employee id is copied after
        ' Show, so it is set only once that form is already displayed.
        With frmMoreUserDetails
            .MdiParent = Me.MdiParent
            .Show()
            .txtEmpID.Text = txtEmpID.Text
        End With

    End Sub
End Class
