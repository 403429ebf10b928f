Public Class frmSetting
    Inherits Form
End Class
