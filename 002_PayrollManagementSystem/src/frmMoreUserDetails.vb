Public Class frmMoreUserDetails
    Inherits Form
    Friend WithEvents txtEmpID As New TextBox
End Class
