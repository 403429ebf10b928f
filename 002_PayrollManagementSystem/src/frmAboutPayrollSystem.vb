Public Class frmAboutPayrollSystem
    Inherits Form
End Class
