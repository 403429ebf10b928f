''' <summary>
''' Product name, version and description of the program, read from its assembly; shown modally.
''' The same AssemblyInfo as My.Application.Info, but always of this program's assembly
''' (My.Application.Info reads the entry assembly, which is another one when a host starts the forms).
''' </summary>
Public Class frmAboutPayrollSystem
    Private Sub frmAboutPayrollSystem_Load(sender As Object, e As EventArgs) Handles Me.Load
        With New ApplicationServices.AssemblyInfo(GetType(frmAboutPayrollSystem).Assembly)
            Me.Text = "About " & .ProductName
            lblProductName.Text = .ProductName
            lblVersion.Text = "Version " & .Version.ToString()
            lblDescription.Text = .Description
        End With
    End Sub
End Class
