Public Class frmLeave1
    Inherits Form
End Class
