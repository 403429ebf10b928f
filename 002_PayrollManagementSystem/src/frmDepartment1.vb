Public Class frmDepartment1
    Inherits Form
End Class
