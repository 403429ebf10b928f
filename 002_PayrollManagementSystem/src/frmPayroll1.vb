Public Class frmPayroll1
    Inherits Form
End Class
