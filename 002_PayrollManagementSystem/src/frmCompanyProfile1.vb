Public Class frmCompanyProfile1
    Inherits Form
End Class
