Public Class frmPayslip1
    Inherits Form
End Class
