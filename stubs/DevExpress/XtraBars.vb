' Stand-in for the DevExpress WinForms controls, used so the program builds and runs.
' Bar items, ribbon form/control/pages/groups, status bar, dock controls, toolbar form manager.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars

    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class

    Public Class BarItem
        Private _caption As String
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                RaiseEvent CaptionChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Name As String
        Public Property Hint As String
        Public Property Description As String
        Public Property Id As Integer
        Public Property RibbonStyle As Ribbon.RibbonItemStyles
        ''' <summary>
        ''' RibbonStyle, SuperTip, Hint and Description are only stored; nothing in this stub shows
        ''' them, whereas DevExpress uses them for the item's look and tooltips.
        ''' </summary>
        Public Property SuperTip As Global.DevExpress.Utils.SuperToolTip
        Public ReadOnly Property ImageOptions As New Global.DevExpress.Utils.ImageOptions
        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)
        Friend Event CaptionChanged As EventHandler

        ''' <summary>Raises ItemClick, as a click on the item's button does.</summary>
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs())
        End Sub

        ' Shows the caption (or the fallback when it is empty) on a control, now and when it changes.
        Friend Sub Bind(c As Control, fallback As String)
            Dim show = Sub() c.Text = If(String.IsNullOrEmpty(Caption), fallback, Caption)
            show()
            AddHandler CaptionChanged, Sub(s, e) show()
        End Sub
    End Class

    Public Class BarButtonItem : Inherits BarItem : End Class
    Public Class BarStaticItem : Inherits BarItem : End Class
    Public Class SkinDropDownButtonItem : Inherits BarItem : End Class
    Public Class SkinPaletteDropDownButtonItem : Inherits BarItem : End Class

    ''' <summary>Links to bar items (ItemLinks, CaptionBarItemLinks, QuickToolbarItemLinks).</summary>
    Public Class BarItemLinks
        Inherits Collection(Of BarItem)
        Friend Event ItemAdded(item As BarItem)
        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            RaiseEvent ItemAdded(item)
        End Sub
    End Class

    Public Class BarDockControl
        Inherits Control
        Public Property Manager As ToolbarForm.ToolbarFormManager
    End Class

End Namespace

Namespace DevExpress.XtraBars.ToolbarForm
    Public Class ToolbarFormManager
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public Property Form As Form
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.FluentDesignSystem
    Public Class FluentDesignFormContainer
        Inherits Panel
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        SmallWithText = 1
    End Enum

    Public Class RibbonForm
        Inherits Form
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    Public Class RibbonPage
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
    End Class

    Public Class RibbonPageGroup
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property ItemLinks As New BarItemLinks
    End Class

    ''' <summary>Docked at the top: a row of caption-bar buttons over one tab per page holding its groups' item buttons.</summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property CaptionBarItemLinks As New BarItemLinks
        ''' <summary>
        ''' QuickToolbarItemLinks, RepositoryItems, ExpandCollapseItem, SearchEditItem and MaxItemId
        ''' are kept but never read here, so no quick-access toolbar or search box appears as in a
        ''' DevExpress ribbon.
        ''' </summary>
        Public ReadOnly Property QuickToolbarItemLinks As New BarItemLinks
        Public ReadOnly Property RepositoryItems As New List(Of Global.DevExpress.XtraEditors.Repository.RepositoryItem)
        Public ReadOnly Property ExpandCollapseItem As New BarItem
        Public ReadOnly Property SearchEditItem As New BarItem
        Public Property MaxItemId As Integer
        Public Property StatusBar As RibbonStatusBar

        Public Sub New()
            Dock = DockStyle.Top
            Height = 150
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' The tabs and buttons are built once, from what Pages and CaptionBarItemLinks hold at
            ' this moment; anything added later never shows in this stub, while a DevExpress
            ' ribbon updates.
            Build()
        End Sub

        Private Sub Build()
            Dim tabs As New TabControl With {.Dock = DockStyle.Fill, .Name = "RibbonTabs"}
            For Each p In Pages
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
                For Each g In p.Groups
                    For Each it In g.ItemLinks : flow.Controls.Add(MakeButton(it)) : Next
                Next
                Dim tp As New TabPage(p.Text) With {.Name = p.Name}
                tp.Controls.Add(flow)
                tabs.TabPages.Add(tp)
            Next
            Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 30, .Name = "CaptionBar"}
            For Each it In CaptionBarItemLinks : bar.Controls.Add(MakeButton(it)) : Next
            Controls.Add(tabs)   ' fills what the caption bar (docked first) leaves
            Controls.Add(bar)
        End Sub

        Private Shared Function MakeButton(it As BarItem) As Button
            ' Only ImageOptions.Image is used; LargeImage and SvgImage are ignored, unlike
            ' DevExpress.
            Dim b As New Button With {.AutoSize = True, .Name = it.Name, .Image = it.ImageOptions.Image,
                                      .TextImageRelation = TextImageRelation.ImageBeforeText}
            it.Bind(b, it.Name)
            AddHandler b.Click, Sub(s, e) it.PerformClick()
            Return b
        End Function
    End Class

    ''' <summary>Docked at the bottom: one label per linked item, showing its current Caption.</summary>
    Public Class RibbonStatusBar
        Inherits Control
        Public ReadOnly Property ItemLinks As New BarItemLinks
        Public Property Ribbon As RibbonControl
        Private ReadOnly flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 24
            Controls.Add(flow)
            AddHandler ItemLinks.ItemAdded, AddressOf AddLabel
        End Sub

        Private Sub AddLabel(it As BarItem)
            Dim l As New Label With {.AutoSize = True, .Name = it.Name, .Margin = New Padding(6, 5, 12, 0)}
            it.Bind(l, "")
            flow.Controls.Add(l)
        End Sub
    End Class

End Namespace
