Imports System.IO

''' <summary>
''' The one company record. It opens showing what is saved (then SAVE reads UPDATE); RESET drops
''' unsaved edits by loading it again, so saving never adds a second row.
''' </summary>
Public Class frmCompanyProfile1
    ''' <summary>
    ''' The COMPANY_ID of the loaded row, used as the target of the UPDATE; it is 0 while no company
    ''' record exists.
    ''' </summary>
    Dim COMPANY_ID As Integer

    Private Sub frmCompanyProfile1_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnReset.PerformClick()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtCompanyName.Text = "" Then
            ErrorProvider1.SetError(txtCompanyName, "Mandatory field.")
        Else
            ' The logo is stored only when one was browsed; NULL keeps the saved one on UPDATE.
            Dim CompanyLogo() As Byte = Nothing
            ' btnReset_Click clears FileName and only a browse sets it, so a non-empty name means
            ' the picture box holds a newly chosen image.
            If Not OpenFileDialog1.FileName = "" Then
                Using ms As New MemoryStream()
                    ' The image is re-encoded as PNG, whatever format the browsed file had.
                    PictureBox1.Image.Save(ms, Imaging.ImageFormat.Png)
                    CompanyLogo = ms.ToArray()
                End Using
            End If
            If btnSave.Text = "SAVE" Then
                dbUtilities.ExecuteSQLQuery("INSERT INTO CompanyProfile (CompanyName, Address, PhoneNumber, Email, CompanyLogo) VALUES (@p0, @p1, @p2, @p3, @p4)",
                    txtCompanyName.Text, txtAddress.Text, txtPhoneNumber.Text, txtEmail.Text, CompanyLogo)
            Else
                ' The WHERE clause uses the COMPANY_ID that btnReset_Click read from the saved
                ' row.
                dbUtilities.ExecuteSQLQuery("UPDATE CompanyProfile SET CompanyName = @p0, Address = @p1, PhoneNumber = @p2, Email = @p3, CompanyLogo = IFNULL(@p4, CompanyLogo) WHERE COMPANY_ID = @p5",
                    txtCompanyName.Text, txtAddress.Text, txtPhoneNumber.Text, txtEmail.Text, CompanyLogo, COMPANY_ID)
            End If
            ' Reset reloads the stored row, so the form shows what was just saved and stays in
            ' UPDATE mode.
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' The fields are cleared first, so when the table is empty the form stays blank and in
        ' SAVE mode.
        COMPANY_ID = 0
        txtCompanyName.Text = ""
        txtAddress.Text = ""
        txtPhoneNumber.Text = ""
        txtEmail.Text = ""
        PictureBox1.Image = Nothing
        OpenFileDialog1.FileName = ""
        btnSave.Text = "SAVE"
        ErrorProvider1.Clear()
        ' Only the row with the lowest COMPANY_ID is read, even if the table holds more than one.
        dbUtilities.ExecuteSQLQuery("SELECT * FROM CompanyProfile ORDER BY COMPANY_ID LIMIT 1")
        If dbUtilities.sqlDT.Rows.Count > 0 Then
            Dim row As DataRow = dbUtilities.sqlDT.Rows(0)
            COMPANY_ID = row("COMPANY_ID")
            txtCompanyName.Text = row("CompanyName").ToString()
            txtAddress.Text = row("Address").ToString()
            txtPhoneNumber.Text = row("PhoneNumber").ToString()
            txtEmail.Text = row("Email").ToString()
            ' A NULL logo leaves the picture box empty.
            If Not IsDBNull(row("CompanyLogo")) Then PictureBox1.Image = Image.FromStream(New MemoryStream(CType(row("CompanyLogo"), Byte())))
            btnSave.Text = "UPDATE"
        End If
    End Sub

    Private Sub lnkBrowse_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkBrowse.LinkClicked
        OpenFileDialog1.Title = "Browse image"
        OpenFileDialog1.Filter = "Image Files (JPEG,GIF,BMP,PNG)|*.jpg;*.jpeg;*.gif;*.bmp;*.png;"
        ' Only an accepted dialog changes the image. The chosen FileName is what btnSave_Click
        ' later tests.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            dbUtilities.ShowImageFile(PictureBox1, OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
