Public Class frmApplicationUser1
    Inherits Form
End Class
