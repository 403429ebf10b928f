Imports System.IO
''' <summary>
''' Registers an employee's scanned fingerprint image: pick the employee, browse the image (shown in
''' PictureBox1), save it to Fingerprint. Saving again for the same employee replaces the image.
''' </summary>
Public Class frmFingerprintRegistration

    Private Sub frmFingerprintRegistration_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnReset.PerformClick()
    End Sub

    Private Sub lnkBrowse_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkBrowse.LinkClicked
        OpenFileDialog1.Title = "Browse image"
        OpenFileDialog1.Filter = "Image Files (JPEG,GIF,BMP,PNG)|*.jpg;*.jpeg;*.gif;*.bmp;*.png;"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            dbUtilities.ShowImageFile(PictureBox1, OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ErrorProvider1.Clear()
        ' The employee is checked before the image, and only the first missing one is flagged.
        If cmbEmployee.SelectedIndex = -1 Then
            ErrorProvider1.SetError(cmbEmployee, "Mandatory field.")
        ElseIf PictureBox1.Image Is Nothing Then
            ErrorProvider1.SetError(PictureBox1, "Mandatory field.")
        Else
            Dim ms As New MemoryStream()
            ' The image is stored as PNG bytes, whatever format was browsed.
            PictureBox1.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
            ' @p1 and @p2 are bound once and used twice. When the insert would repeat a unique key
            ' of Fingerprint, that row's image and date are overwritten instead of a second row
            ' being added. The date is always today.
            dbUtilities.ExecuteSQLQuery("INSERT INTO Fingerprint (EMPLOYEE_ID, FingerprintImage, EnrollDate) VALUES (@p0, @p1, @p2)" _
                & " ON DUPLICATE KEY UPDATE FingerprintImage = @p1, EnrollDate = @p2", cmbEmployee.SelectedValue, ms.ToArray(), Today)
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' Each entry reads "code - name". CONCAT_WS skips a NULL code, so such an employee shows
        ' just the name.
        dbUtilities.FillDataComboBox("SELECT EMPLOYEE_ID, CONCAT_WS(' - ', EMP_CODE, EmployeesName) AS EmployeeName FROM Employee_Information ORDER BY EmployeesName", "EMPLOYEE_ID", "EmployeeName", cmbEmployee)
        PictureBox1.Image = Nothing
        ' Clearing the picture also makes the Image Is Nothing check refuse a save until a new
        ' image is browsed.
        OpenFileDialog1.FileName = ""
        ErrorProvider1.Clear()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
