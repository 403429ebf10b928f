' Stand-in for the DevExpress WinForms controls, used so the program builds and runs.
' XtraForm, PictureEdit, editor enums and repository items (inert settings holders).
Imports System.ComponentModel

Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
    End Class

    ''' <summary>Shows an image like a PictureBox; EditValue sets the Image.</summary>
    Public Class PictureEdit
        Inherits PictureBox
        Public ReadOnly Property Properties As New Repository.RepositoryItemPictureEdit

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub

        ''' <summary>
        ''' Write-only here, and only Image values show, so anything else, such as a byte array,
        ''' clears the picture; DevExpress's EditValue can be read back and also accepts image
        ''' bytes.
        ''' </summary>
        Public WriteOnly Property EditValue As Object
            Set(value As Object)
                Image = TryCast(value, Image)
            End Set
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
    End Enum
    Public Enum CameraMenuItemVisibility
        Auto
    End Enum
    Public Enum PictureSizeMode
        Squeeze
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Implements ISupportInitialize
        Public Property Name As String
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemHypertextLabel
        Inherits RepositoryItem
        Public Property ButtonsStyle As Controls.BorderStyles
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public Property AutoHeight As Boolean = True
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property ShowCameraMenuItem As Controls.CameraMenuItemVisibility
        Public Property SizeMode As Controls.PictureSizeMode
    End Class
End Namespace
