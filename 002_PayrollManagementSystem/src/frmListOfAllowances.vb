Public Class frmListOfAllowances
    Inherits Form
End Class
