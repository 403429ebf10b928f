Public Class frmChangePassword
    Inherits Form
End Class
