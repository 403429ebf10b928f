Public Class frmAttendanceCard1
    Inherits Form
End Class
