Public Class frmListOfCashAdvance
    Inherits Form
End Class
