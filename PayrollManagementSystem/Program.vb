''' <summary>
''' Starts the program at sign-in. With the argument /classic, sign-in opens the menu window
''' (frmMDIParent1) instead of the ribbon window (frmMDIParent).
''' </summary>
Public Module Program
    Public Classic As Boolean

    Public Sub Main(ByVal args() As String)
        Classic = args.Contains("/classic")
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(frmLogIn)
    End Sub
End Module
