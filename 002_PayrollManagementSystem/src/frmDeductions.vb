Public Class frmDeductions
    Inherits Form
End Class
