' Stand-in for DevExpress.XtraBars (DevExpress WinForms bar items: BarButtonItem, BarCheckItem, BarStaticItem,
' BarHeaderItem, their links and the ItemClick event), used by the ribbon main menu frmMenu.
' Each bar item is shown as a WinForms ToolStrip item wherever it is linked (ribbon group, page header,
' status bar); a click raises ItemClick, and Caption/Glyph/Visibility changes show at once.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always = 0
        Never = 1
    End Enum

    Public Enum BarItemLinkAlignment
        [Default] = 0
        Left = 1
        Right = 2
    End Enum

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As BarItem, ByVal link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Class BarItem
        Inherits Component

        ' The ToolStrip items that show this bar item at present.
        Private ReadOnly shown As New List(Of ToolStripItem)
        Private _caption As String = ""
        Private _glyph As Image
        Private _largeGlyph As Image
        Private _visibility As BarItemVisibility

        Public Property Id As Integer
        Public Property Name As String
        Public Property RibbonStyle As Ribbon.RibbonItemStyles

        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                Refresh()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return _glyph
            End Get
            Set(ByVal value As Image)
                _glyph = value
                Refresh()
            End Set
        End Property

        Public Property LargeGlyph As Image
            Get
                Return _largeGlyph
            End Get
            Set(ByVal value As Image)
                _largeGlyph = value
                Refresh()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(ByVal value As BarItemVisibility)
                _visibility = value
                Refresh()
            End Set
        End Property

        ' Shows this item through a ToolStrip item for the given link; a click on it is a click on the item.
        Friend Sub Attach(ByVal tsi As ToolStripItem, ByVal link As BarItemLink)
            tsi.Tag = Me
            AddHandler tsi.Click, Sub() OnClick(link)
            shown.Add(tsi)
            Show(tsi)
        End Sub

        Friend Sub Detach(ByVal tsi As ToolStripItem)
            shown.Remove(tsi)
        End Sub

        Protected Overridable Sub OnClick(ByVal link As BarItemLink)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub

        Private Sub Refresh()
            For Each tsi In shown
                Show(tsi)
            Next
        End Sub

        Private Sub Show(ByVal tsi As ToolStripItem)
            ' A large ribbon button puts its caption on two lines, as the ribbon does.
            If TypeOf tsi.Owner Is Ribbon.RibbonPageStrip AndAlso _largeGlyph IsNot Nothing Then
                Dim text = _caption.Trim()
                Dim cut = text.IndexOf(" "c, text.Length \ 2)
                If cut < 0 Then cut = text.LastIndexOf(" "c)
                tsi.Text = If(cut < 0, text & vbLf & " ", text.Substring(0, cut) & vbLf & text.Substring(cut + 1))
                tsi.Image = _largeGlyph
            Else
                tsi.Text = _caption
                tsi.Image = If(_glyph, _largeGlyph)
            End If
            tsi.Visible = _visibility <> BarItemVisibility.Never
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(ByVal value As Boolean)
                If _checked = value Then Return
                _checked = value
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        ' A click toggles the check, then raises ItemClick.
        Protected Overrides Sub OnClick(ByVal link As BarItemLink)
            Checked = Not Checked
            MyBase.OnClick(link)
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property Alignment As BarItemLinkAlignment
        Public Property TextAlignment As StringAlignment
    End Class

    Public Class BarHeaderItem
        Inherits BarItem
    End Class

    ' One appearance of a bar item inside a ribbon group, page header or status bar.
    Public Class BarItemLink
        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
    End Class

    ' The links of a ribbon group, the page header or the status bar; the owner redraws on each change.
    Public Class BarItemLinkCollection
        Inherits Collection(Of BarItemLink)

        Private ReadOnly changed As Action

        Friend Sub New(ByVal changed As Action)
            Me.changed = changed
        End Sub

        Public Overloads Function Add(ByVal item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Overloads Function Add(ByVal item As BarItem, ByVal beginGroup As Boolean) As BarItemLink
            Dim link As New BarItemLink(item, beginGroup)
            MyBase.Add(link)
            Return link
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BarItemLink)
            MyBase.InsertItem(index, item)
            changed()
        End Sub
    End Class

    ' All the bar items a ribbon owns.
    Public Class BarItems
        Inherits Collection(Of BarItem)

        Public Sub AddRange(ByVal items As BarItem())
            For Each x In items
                Add(x)
            Next
        End Sub
    End Class

End Namespace
