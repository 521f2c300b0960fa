' Stand-in for DevExpress.XtraBars (bar items of the DevExpress ribbon), which cannot be had:
' the items MDIPesee's designer creates, each shown by the RibbonControl stand-in as a plain
' WinForms button (or, for a BarSubItem, a button with a drop-down menu of its links).
Imports System.ComponentModel

Namespace Global.DevExpress.XtraBars

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Enum BarItemVisibility
        Always
        Never
    End Enum

    Public Enum BarLinkUserDefines
        None
        PaintStyle
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        CaptionInMenu
    End Enum

    Public Class BarShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As Keys
    End Class

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
    End Class

    Public Class BarItem
        Inherits Component

        Private _enabled As Boolean = True
        ' The buttons and menu entries that show this item, kept in step with Enabled.
        Friend ReadOnly Buttons As New List(Of Control)
        Friend ReadOnly MenuItems As New List(Of ToolStripItem)

        Public Property Caption As String = ""
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ItemShortcut As BarShortcut
        Public Property Visibility As BarItemVisibility = BarItemVisibility.Always
        Public ReadOnly Property ImageOptions As New BarItemImageOptions

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                For Each b In Buttons
                    b.Enabled = value
                Next
                For Each m In MenuItems
                    m.Enabled = value
                Next
            End Set
        End Property

        Public Event ItemClick As ItemClickEventHandler

        ''' <summary>Raises ItemClick, as a click on the item's button does; a disabled item does nothing.</summary>
        Public Sub PerformClick()
            If Enabled Then
                RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
            End If
        End Sub

        ' Called when the item's button is clicked.
        Friend Overridable Sub ButtonClicked(button As Control)
            PerformClick()
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarButtonGroup
        Inherits BarItem
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, paintStyle As BarItemPaintStyle)
            Me.New(item)
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    ''' <summary>A button that drops down a menu of the items in LinksPersistInfo.</summary>
    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)

        ' The drop-down menu, made once by the ribbon when it makes this item's button.
        Friend Menu As ContextMenuStrip

        Friend Sub MakeMenu()
            Menu = New ContextMenuStrip()
            For Each link In LinksPersistInfo
                Dim item As BarItem = link.Item
                If item.Visibility = BarItemVisibility.Never Then Continue For
                Dim entry As New ToolStripMenuItem(item.Caption)
                entry.Name = item.Name
                entry.Enabled = item.Enabled
                item.MenuItems.Add(entry)
                AddHandler entry.Click, Sub() item.PerformClick()
                Menu.Items.Add(entry)
            Next
        End Sub

        Friend Overrides Sub ButtonClicked(button As Control)
            If Not Enabled Then Exit Sub
            MyBase.ButtonClicked(button)
            If Menu IsNot Nothing Then Menu.Show(button, New Point(0, button.Height))
        End Sub
    End Class

    Public Class RibbonGalleryBarItem
        Inherits BarItem

        Public ReadOnly Property Gallery As New Ribbon.InRibbonGallery
    End Class

End Namespace
