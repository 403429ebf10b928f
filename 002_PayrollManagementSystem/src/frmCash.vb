Public Class frmCash
    Inherits Form
End Class
