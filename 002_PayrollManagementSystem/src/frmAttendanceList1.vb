Public Class frmAttendanceList1
    Inherits Form
End Class
