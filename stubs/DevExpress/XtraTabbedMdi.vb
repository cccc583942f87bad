' Stand-in for DevExpress.XtraTabbedMdi (XtraTabbedMdiManager: MDI child forms shown as tabs) and the
' DevExpress.XtraTab enum it is set with, used by the main menu frmMenu.
' The manager watches the MDI parent's client area: each child form that joins it becomes a page (a tab
' at the top of the client area with a close button, the form filling the area below), each child that
' leaves it (closed) drops its page; PageAdded/PageRemoved are raised after Pages changed.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevExpress.XtraTab

    Public Enum ClosePageButtonShowMode
        [Default] = 0
        InAllTabPageHeaders = 2
    End Enum

End Namespace

Namespace DevExpress.XtraTabbedMdi

    Public Class XtraMdiTabPage
        Friend Sub New(ByVal child As Form)
            MdiChild = child
        End Sub

        Public ReadOnly Property MdiChild As Form
        ' The tab and its close button.
        Friend ReadOnly Tab As New ToolStripButton
        Friend ReadOnly CloseButton As New ToolStripButton("×")
    End Class

    Public Class XtraMdiTabPageCollection
        Inherits Collection(Of XtraMdiTabPage)
    End Class

    Public Class MdiTabPageEventArgs
        Inherits EventArgs

        Public Sub New(ByVal page As XtraMdiTabPage)
            Me.Page = page
        End Sub

        Public ReadOnly Property Page As XtraMdiTabPage
    End Class

    Public Delegate Sub MdiTabPageEventHandler(ByVal sender As Object, ByVal e As MdiTabPageEventArgs)

    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Private _mdiParent As Form
        Private client As MdiClient
        Private ReadOnly strip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top, .Visible = False, .Font = Control.DefaultFont}

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ClosePageButtonShowMode As XtraTab.ClosePageButtonShowMode
        Public ReadOnly Property Pages As New XtraMdiTabPageCollection

        Public Event PageAdded As MdiTabPageEventHandler
        Public Event PageRemoved As MdiTabPageEventHandler

        Public Property MdiParent As Form
            Get
                Return _mdiParent
            End Get
            Set(ByVal value As Form)
                _mdiParent = value
                ' The client area appears when the form becomes an MDI container, which may be later.
                AddHandler value.ControlAdded, Sub(s, e) Watch(TryCast(e.Control, MdiClient))
                AddHandler value.MdiChildActivate, Sub() MarkActive()
                Watch(value.Controls.OfType(Of MdiClient)().FirstOrDefault())
            End Set
        End Property

        Private Sub Watch(ByVal found As MdiClient)
            If found Is Nothing OrElse found Is client Then Return
            client = found
            AddHandler client.ControlAdded, Sub(s, e) AddPage(CType(e.Control, Form))
            AddHandler client.ControlRemoved, Sub(s, e) RemovePage(CType(e.Control, Form))
            ' The tab row is docked last, so it sits under the other bars, on top of the client area.
            _mdiParent.Controls.Add(strip)
            _mdiParent.Controls.SetChildIndex(strip, 0)
        End Sub

        Private Sub AddPage(ByVal child As Form)
            Dim page As New XtraMdiTabPage(child)
            page.Tab.Text = child.Text
            AddHandler child.TextChanged, Sub() page.Tab.Text = child.Text
            AddHandler page.Tab.Click, Sub() child.Activate()
            AddHandler page.CloseButton.Click, Sub() child.Close()
            strip.Items.AddRange({page.Tab, page.CloseButton})
            ' The form fills the client area under the tabs, without its own frame.
            child.FormBorderStyle = FormBorderStyle.None
            child.Dock = DockStyle.Fill
            Pages.Add(page)
            strip.Visible = True
            RaiseEvent PageAdded(Me, New MdiTabPageEventArgs(page))
        End Sub

        Private Sub RemovePage(ByVal child As Form)
            Dim page = Pages.FirstOrDefault(Function(p) p.MdiChild Is child)
            If page Is Nothing Then Return
            strip.Items.Remove(page.Tab)
            strip.Items.Remove(page.CloseButton)
            Pages.Remove(page)
            strip.Visible = Pages.Count > 0
            RaiseEvent PageRemoved(Me, New MdiTabPageEventArgs(page))
        End Sub

        Private Sub MarkActive()
            For Each page In Pages
                page.Tab.Checked = page.MdiChild Is _mdiParent.ActiveMdiChild
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
