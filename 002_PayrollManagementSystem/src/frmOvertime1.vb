Public Class frmOvertime1
    Inherits Form
End Class
