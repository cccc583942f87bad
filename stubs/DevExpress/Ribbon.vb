' Stand-in for DevExpress.XtraBars.Ribbon (DevExpress WinForms ribbon: RibbonForm, RibbonControl, RibbonPage,
' RibbonPageGroup, RibbonStatusBar), used by the main menu frmMenu.
' The ribbon is drawn with WinForms: each page is a tab holding one strip of large buttons, one run of
' buttons per group (in the order the groups and links were added); page header items sit at the right
' of the tab row; the status bar is a StatusStrip whose labels follow the items' captions.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.XtraBars

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonControlStyle
        [Default] = 0
        MacOffice = 5
    End Enum

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        SmallWithText = 2
        SmallWithoutText = 4
    End Enum

    Public Class RibbonForm
        Inherits Form

        Public Property AllowFormGlass As Utils.DefaultBoolean
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    Public Class RibbonCustomizationFormOptions
        Public Property FormIcon As Icon
    End Class

    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private ReadOnly header As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .AutoSize = True, .Font = Control.DefaultFont}

        Public Sub New()
            Dock = DockStyle.Top
            Pages = New RibbonPageCollection(tabs)
            PageHeaderItemLinks = New BarItemLinkCollection(AddressOf ShowHeader)
            Controls.Add(header)
            Controls.Add(tabs)
        End Sub

        Public Property ApplicationButtonDropDownControl As Object
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public ReadOnly Property Items As New BarItems
        Public Property MaxItemId As Integer
        Public ReadOnly Property OptionsCustomizationForm As New RibbonCustomizationFormOptions
        Public ReadOnly Property PageHeaderItemLinks As BarItemLinkCollection
        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property RepositoryItems As New XtraEditors.Repository.RepositoryItemCollection
        Public Property RibbonStyle As RibbonControlStyle
        Public Property StatusBar As RibbonStatusBar

        Private Sub ShowHeader()
            ShowLinks(header, PageHeaderItemLinks, Function() New ToolStripButton())
            PlaceHeader()
        End Sub

        ' The header items stay at the right end of the tab row.
        Private Sub PlaceHeader()
            header.Location = New Point(Math.Max(0, ClientSize.Width - header.Width - 2), 0)
        End Sub

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            PlaceHeader()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Replaces what a strip shows with one ToolStrip item per link, a separator before a link that begins a group.
        Friend Shared Sub ShowLinks(ByVal strip As ToolStrip, ByVal links As IEnumerable(Of BarItemLink), ByVal make As Func(Of ToolStripItem))
            For Each tsi As ToolStripItem In strip.Items
                Dim item = TryCast(tsi.Tag, BarItem)
                If item IsNot Nothing Then item.Detach(tsi)
            Next
            strip.Items.Clear()
            For Each link In links
                If link.BeginGroup AndAlso strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator())
                Dim tsi = make()
                strip.Items.Add(tsi)
                link.Item.Attach(tsi, link)
            Next
        End Sub
    End Class

    Public Class RibbonPageCollection
        Inherits Collection(Of RibbonPage)

        Private ReadOnly tabs As TabControl

        Friend Sub New(ByVal tabs As TabControl)
            Me.tabs = tabs
        End Sub

        Public Sub AddRange(ByVal pages As RibbonPage())
            For Each page In pages
                Add(page)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As RibbonPage)
            MyBase.InsertItem(index, item)
            tabs.TabPages.Insert(index, item)
        End Sub
    End Class

    ' The strip of large buttons on a ribbon page, as wide as its buttons: the page scrolls when it is wider.
    Friend Class RibbonPageStrip
        Inherits ToolStrip

        Public Sub New()
            MyBase.New()
            Dock = DockStyle.None
            AutoSize = False
            CanOverflow = False
            GripStyle = ToolStripGripStyle.Hidden
            ImageScalingSize = New Size(32, 32)
            Font = Control.DefaultFont
        End Sub
    End Class

    Public Class RibbonPage
        Inherits TabPage

        Private ReadOnly strip As New RibbonPageStrip

        Public Sub New()
            Groups = New RibbonPageGroupCollection(Me)
            AutoScroll = True
            Controls.Add(strip)
        End Sub

        Public ReadOnly Property Groups As RibbonPageGroupCollection
        Public Property KeyTip As String

        ' Every group's links in turn, each group starting a new run of buttons.
        Friend Sub ShowGroups()
            Dim links As New List(Of BarItemLink)
            For Each group In Groups
                For i = 0 To group.ItemLinks.Count - 1
                    Dim link = group.ItemLinks(i)
                    links.Add(If(i = 0, New BarItemLink(link.Item, True), link))
                Next
            Next
            RibbonControl.ShowLinks(strip, links, Function() New ToolStripButton() With {.TextImageRelation = TextImageRelation.ImageAboveText})
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            ' As wide as its buttons; the full height, less the scroll bar when the buttons are wider than the page.
            strip.Width = strip.PreferredSize.Width
            strip.Height = ClientSize.Height - If(strip.Width > ClientSize.Width, SystemInformation.HorizontalScrollBarHeight, 0)
        End Sub
    End Class

    Public Class RibbonPageGroupCollection
        Inherits Collection(Of RibbonPageGroup)

        Private ReadOnly page As RibbonPage

        Friend Sub New(ByVal page As RibbonPage)
            Me.page = page
        End Sub

        Public Sub AddRange(ByVal groups As RibbonPageGroup())
            For Each group In groups
                Add(group)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As RibbonPageGroup)
            MyBase.InsertItem(index, item)
            item.Page = page
            page.ShowGroups()
        End Sub
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Public Sub New()
            ItemLinks = New BarItemLinkCollection(Sub() If Page IsNot Nothing Then Page.ShowGroups())
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public Property KeyTip As String
        Public Property Name As String
        Public Property ShowCaptionButton As Boolean = True
        Friend Property Page As RibbonPage
    End Class

    Public Class RibbonStatusBar
        Inherits StatusStrip

        Public Sub New()
            ItemLinks = New BarItemLinkCollection(AddressOf ShowItems)
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
        Public Property Ribbon As RibbonControl

        ' Items aligned Right go to the right end, the others stay left in the order they were added.
        Private Sub ShowItems()
            Dim left = ItemLinks.Where(Function(l) Not IsRight(l.Item))
            Dim right = ItemLinks.Where(Function(l) IsRight(l.Item))
            RibbonControl.ShowLinks(Me, left.Concat(right).ToList(), Function() New ToolStripStatusLabel())
            Items.Insert(left.Count(), New ToolStripStatusLabel() With {.Spring = True})
        End Sub

        Private Shared Function IsRight(ByVal item As BarItem) As Boolean
            Return TypeOf item Is BarStaticItem AndAlso CType(item, BarStaticItem).Alignment = BarItemLinkAlignment.Right
        End Function
    End Class

End Namespace
