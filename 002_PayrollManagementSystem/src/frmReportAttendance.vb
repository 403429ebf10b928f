Public Class frmReportAttendance
    Inherits Form
End Class
