' Stand-in for the DevExpress WinForms controls, used so the program builds and runs.
' Tooltips, image options and SVG images: they only store what they are given.
Imports System.ComponentModel
Imports System.Globalization

Namespace DevExpress.Utils
    Public Class ImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property SvgImage As Svg.SvgImage
    End Class

    Public Class ToolTipItem
        Public Property Text As String
        Public ReadOnly Property ImageOptions As New ImageOptions
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)
    End Class
End Namespace

Namespace DevExpress.Utils.Svg
    ''' <summary>An SVG image; the program's .resx stores these as (empty) strings, read back through the converter.</summary>
    <TypeConverter(GetType(SvgImageConverter))>
    Public Class SvgImage
    End Class

    Friend Class SvgImageConverter
        Inherits TypeConverter
        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function
        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As CultureInfo, value As Object) As Object
            If TypeOf value Is String Then Return New SvgImage()
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class
End Namespace
