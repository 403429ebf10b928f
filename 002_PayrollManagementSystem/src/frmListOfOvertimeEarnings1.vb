Public Class frmListOfOvertimeEarnings1
    Inherits Form
End Class
