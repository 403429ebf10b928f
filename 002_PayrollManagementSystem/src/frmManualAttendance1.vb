Public Class frmManualAttendance1
    Inherits Form
End Class
