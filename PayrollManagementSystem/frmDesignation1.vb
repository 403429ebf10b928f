''' <summary>Designations: add one by name, or double-click a row of the grid to rename it.</summary>
Public Class frmDesignation1
    ''' <summary>
    ''' The DESG_ID of the designation loaded for renaming; it is 0 while a new one is being added.
    ''' </summary>
    Dim DESG_ID As Integer

    Private Sub frmDesignation1_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnReset.PerformClick()
    End Sub

    ''' <summary>
    ''' The caption of btnSave selects the statement: "SAVE" inserts a designation, and "UPDATE"
    ''' renames the row in DESG_ID. An empty name is refused before either one runs.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtDesignationName.Text = "" Then
            ErrorProvider1.SetError(txtDesignationName, "Mandatory field.")
        Else
            If btnSave.Text = "SAVE" Then
                dbUtilities.ExecuteSQLQuery("INSERT INTO Designation (DesignationName) VALUES (@p0)", txtDesignationName.Text)
            Else
                dbUtilities.ExecuteSQLQuery("UPDATE Designation SET DesignationName = @p0 WHERE DESG_ID = @p1", txtDesignationName.Text, DESG_ID)
            End If
            btnReset.PerformClick()
            MsgBox("Record has been saved successfully.", vbOKOnly + vbInformation, "Information")
        End If
    End Sub

    ''' <summary>
    ''' Resetting returns to SAVE mode and rebinds the grid to a fresh query, so a new or renamed
    ''' designation shows at once.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        DESG_ID = 0
        txtDesignationName.Text = ""
        btnSave.Text = "SAVE"
        ErrorProvider1.Clear()
        dbUtilities.ExecuteSQLQuery("SELECT DESG_ID, DesignationName FROM Designation ORDER BY DESG_ID")
        DataGridView1.DataSource = dbUtilities.sqlDT
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A header double-click gives RowIndex -1 and is ignored.
        If e.RowIndex >= 0 Then
            ' The id and name are taken from the grid's own cells rather than read again from the
            ' database.
            DESG_ID = DataGridView1.Rows(e.RowIndex).Cells("DESG_ID").Value
            txtDesignationName.Text = DataGridView1.Rows(e.RowIndex).Cells("DesignationName").Value.ToString()
            btnSave.Text = "UPDATE"
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
