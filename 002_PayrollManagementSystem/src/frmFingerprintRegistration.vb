Public Class frmFingerprintRegistration
    Inherits Form
End Class
