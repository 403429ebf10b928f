Public Class frmListOfAvailedLeave1
    Inherits Form
End Class
