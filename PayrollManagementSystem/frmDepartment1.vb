''' <summary>Departments: add one by name, or double-click a row of the grid to rename it.</summary>
Public Class frmDepartment1
    ''' <summary>
    ''' The DEP_ID of the department loaded for renaming; it is 0 while a new one is being added.
    ''' </summary>
    Dim DEP_ID As Integer

    Private Sub frmDepartment1_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnReset.PerformClick()
    End Sub

    ''' <summary>
    ''' The caption of btnSave selects the statement: "SAVE" inserts a department, and "UPDATE"
    ''' renames the row in DEP_ID. An empty name is refused before either one runs.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtDepartmentName.Text = "" Then
            ErrorProvider1.SetError(txtDepartmentName, "Mandatory field.")
        Else
            If btnSave.Text = "SAVE" Then
                dbUtilities.ExecuteSQLQuery("INSERT INTO Department (DepartmentName) VALUES (@p0)", txtDepartmentName.Text)
            Else
                dbUtilities.ExecuteSQLQuery("UPDATE Department SET DepartmentName = @p0 WHERE DEP_ID = @p1", txtDepartmentName.Text, DEP_ID)
            End If
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    ''' <summary>
    ''' Resetting returns to SAVE mode and rebinds the grid to a fresh query, so a new or renamed
    ''' department shows at once.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        DEP_ID = 0
        txtDepartmentName.Text = ""
        btnSave.Text = "SAVE"
        ErrorProvider1.Clear()
        dbUtilities.ExecuteSQLQuery("SELECT DEP_ID, DepartmentName FROM Department ORDER BY DEP_ID")
        DataGridView1.DataSource = dbUtilities.sqlDT
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A header double-click gives RowIndex -1 and is ignored.
        If e.RowIndex >= 0 Then
            ' The id and name are taken from the grid's own cells rather than read again from the
            ' database.
            DEP_ID = DataGridView1.Rows(e.RowIndex).Cells("DEP_ID").Value
            txtDepartmentName.Text = DataGridView1.Rows(e.RowIndex).Cells("DepartmentName").Value.ToString()
            btnSave.Text = "UPDATE"
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
