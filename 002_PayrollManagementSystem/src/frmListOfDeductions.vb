Public Class frmListOfDeductions
    Inherits Form
End Class
