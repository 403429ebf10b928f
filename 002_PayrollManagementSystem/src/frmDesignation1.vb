Public Class frmDesignation1
    Inherits Form
End Class
