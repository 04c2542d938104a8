' Stand-in for DevExpress WinForms: DevExpress.XtraBars (BarManager, dock controls, bar items and their
' links) and DevExpress.XtraBars.Ribbon (RadialMenu, shown as a popup menu of its links).
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraBars

    Public Enum BarButtonStyle
        [Default] = 0
        Check = 1
        DropDown = 2
    End Enum

    Public Enum BarItemEventFireMode
        [Default] = 0
        Immediate = 1
        Postponed = 2
    End Enum

    Public Enum BarItemPaintStyle
        Standard = 0
        Caption = 1
        CaptionGlyph = 2
        CaptionInMenu = 3
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
    End Class

    ''' <summary>A command shown by the manager's menus; ItemClick runs it.</summary>
    Public Class BarItem
        Inherits Component

        Public Property Caption As String
        Public Property Id As Integer
        Public Property Name As String
        Public Property ItemClickFireMode As BarItemEventFireMode
        Public Property PaintStyle As BarItemPaintStyle
        Public ReadOnly Property ImageOptions As New ImageOptions()
        Public ReadOnly Property ItemAppearance As New BarItemAppearances()

        Public Event ItemClick As ItemClickEventHandler

        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        ''' <summary>The menu entry that shows this item.</summary>
        Friend Overridable Function CreateMenuItem() As ToolStripMenuItem
            Dim mi As New ToolStripMenuItem(Caption, ImageOptions.Image)
            AddHandler mi.Click, Sub(s, e) PerformClick()
            Return mi
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Public Property Border As BorderStyles
        Public Property ButtonStyle As BarButtonStyle
        ''' <summary>Pressed state of a Check-style button.</summary>
        Public Property Down As Boolean

        Friend Overrides Function CreateMenuItem() As ToolStripMenuItem
            Dim mi = MyBase.CreateMenuItem()
            If ButtonStyle = BarButtonStyle.Check Then
                mi.Checked = Down
                AddHandler mi.Click, Sub(s, e) Down = Not Down
            End If
            Return mi
        End Function
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem
    End Class

    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New LinksInfo()

        Friend Overrides Function CreateMenuItem() As ToolStripMenuItem
            Dim mi As New ToolStripMenuItem(Caption, ImageOptions.Image)
            For Each l As LinkPersistInfo In LinksPersistInfo
                If l.Item IsNot Nothing Then mi.DropDownItems.Add(l.Item.CreateMenuItem())
            Next
            Return mi
        End Function
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Class LinksInfo
        Inherits ObjectModel.Collection(Of LinkPersistInfo)
        Public Sub AddRange(links As LinkPersistInfo())
            For Each l In links
                Add(l)
            Next
        End Sub
    End Class

    Public Class BarItems
        Inherits ObjectModel.Collection(Of BarItem)
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class BarDockControl
        Inherits Control
        Public Property Manager As BarManager
    End Class

    Public Class BarDockControls
        Inherits ObjectModel.Collection(Of BarDockControl)
    End Class

    ''' <summary>Owns the bar items of a form.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property DockControls As New BarDockControls()
        Public ReadOnly Property Items As New BarItems()
        Public Property DockWindowTabFont As Font
        Public Property Form As Control
        Public Property MaxItemId As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    ''' <summary>A popup menu of bar item links; ShowPopup lists them and a pick raises the item's ItemClick.</summary>
    Public Class RadialMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property MenuColor As Color
        Public Property SubMenuHoverColor As Color
        Public Property InnerRadius As Integer
        Public Property MenuRadius As Integer
        Public Property Name As String
        Public Property Manager As BarManager
        Public ReadOnly Property LinksPersistInfo As New LinksInfo()

        Public Sub ShowPopup(screenPoint As Point)
            Dim menu As New ContextMenuStrip() With {.BackColor = If(BackColor.IsEmpty, SystemColors.Menu, BackColor)}
            For Each l As LinkPersistInfo In LinksPersistInfo
                If l.Item IsNot Nothing Then menu.Items.Add(l.Item.CreateMenuItem())
            Next
            menu.Show(screenPoint)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
