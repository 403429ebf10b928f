Public Class frmAllowance
    Inherits Form
End Class
