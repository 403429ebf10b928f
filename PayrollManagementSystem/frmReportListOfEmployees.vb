''' <summary>
''' Lists every employee by name once, on loading, with no search. Before binding, each non-null
''' BasicSalary is replaced in the table by Decrypt(Base64Decode(value)); a null salary stays null.
''' </summary>
Public Class frmReportListOfEmployees
    Dim ds As New dsPayroll()

    Private Sub frmReportListOfEmployees_Load(sender As Object, e As EventArgs) Handles Me.Load
        dbUtilities.FillDataTable(ds.Employee_Information, "SELECT EMPLOYEE_ID, EMP_CODE, EmployeesName, FathersName, Address, PhoneNumber, MobileNumber, DateOfBirth, PassportNo," _
            & " Gender, MaritalStatus, JobTitle, DateOfCommencement, BasicSalary FROM Employee_Information ORDER BY EmployeesName")
        For Each row As dsPayroll.Employee_InformationRow In ds.Employee_Information
            If Not row.IsBasicSalaryNull() Then row.BasicSalary = dbUtilities.Decrypt(dbUtilities.Base64Decode(row.BasicSalary))
        Next
        DataGridView1.DataSource = ds.Employee_Information
    End Sub
End Class
