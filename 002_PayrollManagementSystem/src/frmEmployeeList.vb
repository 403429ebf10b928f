Public Class frmEmployeeList
    Inherits Form
End Class
