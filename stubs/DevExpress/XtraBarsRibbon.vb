' Stand-in for DevExpress.XtraBars.Ribbon (the DevExpress ribbon), which cannot be had: a control
' docked at the top that shows its pages as tabs, each page's groups as group boxes and each
' group's items as buttons; a click on a button raises the item's ItemClick.
Imports System.ComponentModel

Namespace Global.DevExpress.XtraBars.Ribbon

    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly Tabs As New TabControl()
        Private ShortcutForm As Form

        Public Sub New()
            Dock = DockStyle.Top
            Height = 160
            Tabs.Dock = DockStyle.Fill
            Controls.Add(Tabs)
        End Sub

        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public ReadOnly Property SearchEditItem As New BarButtonItem
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public Property MaxItemId As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Makes a tab per page, a group box per group and a button per item shown.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' The tabs are built only here, so pages, groups or items added after EndInit appear
            ' only when it runs again; the DevExpress ribbon shows such changes at once.
            Tabs.TabPages.Clear()
            For Each page In Pages
                Dim tab As New TabPage(page.Text)
                tab.Name = page.Name
                Dim groupsPanel As New FlowLayoutPanel()
                groupsPanel.Dock = DockStyle.Fill
                tab.Controls.Add(groupsPanel)
                For Each group In page.Groups
                    Dim box As New GroupBox()
                    box.Text = group.Text
                    box.Name = group.Name
                    box.AutoSize = True
                    Dim buttonsPanel As New FlowLayoutPanel()
                    buttonsPanel.AutoSize = True
                    buttonsPanel.Location = New Point(3, 18)
                    box.Controls.Add(buttonsPanel)
                    For Each item In group.ItemLinks
                        ' Visibility and Caption are read only here, so changing them later does
                        ' not hide, show or rename a button, as it would on the DevExpress ribbon.
                        If item.Visibility = BarItemVisibility.Never Then Continue For
                        Dim button As New Button()
                        button.Text = item.Caption
                        button.Name = item.Name
                        button.AutoSize = True
                        button.MinimumSize = New Size(100, 60)
                        button.Enabled = item.Enabled
                        item.Buttons.Add(button)
                        Dim clicked As BarItem = item
                        AddHandler button.Click, Sub() clicked.ButtonClicked(button)
                        If TypeOf item Is BarSubItem Then DirectCast(item, BarSubItem).MakeMenu()
                        buttonsPanel.Controls.Add(button)
                    Next
                    groupsPanel.Controls.Add(box)
                Next
                Tabs.TabPages.Add(tab)
            Next
        End Sub

        ' The items' shortcut keys work anywhere on the form that holds the ribbon.
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Dim f As Form = FindForm()
            If f Is Nothing OrElse f Is ShortcutForm Then Exit Sub
            ShortcutForm = f
            f.KeyPreview = True
            AddHandler f.KeyDown, AddressOf FormKeyDown
        End Sub

        Private Sub FormKeyDown(sender As Object, e As KeyEventArgs)
            For Each item In Items
                If item.ItemShortcut IsNot Nothing AndAlso item.ItemShortcut.Key = e.KeyData Then
                    e.Handled = True
                    item.PerformClick()
                    Exit For
                End If
            Next
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property ItemLinks As New List(Of BarItem)
    End Class

    Public Class GalleryItemGroup
        Public Property Caption As String = ""
    End Class

    Public Class InRibbonGallery
        Public ReadOnly Property Groups As New List(Of GalleryItemGroup)
    End Class

End Namespace
