Public Class frmReportAllowances
    Inherits Form
End Class
