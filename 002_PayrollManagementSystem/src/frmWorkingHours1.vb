Public Class frmWorkingHours1
    Inherits Form
End Class
