Public Class frmReportOvertime
    Inherits Form
End Class
