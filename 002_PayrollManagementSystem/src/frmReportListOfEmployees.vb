Public Class frmReportListOfEmployees
    Inherits Form
End Class
