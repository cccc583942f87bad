' Stand-in for DevExpress.Utils (AppearanceObject, DefaultBoolean, WorkspaceManager and its PushTransition)
' and DevExpress.LookAndFeel (DefaultLookAndFeel skins), used by the main menu frmMenu.
' Skins and animated transitions are looks only: these hold what the designer sets and WinForms draws as usual.
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class WorkspaceManager
        Inherits Component

        Public Property TargetControl As Control
        Public Property TransitionType As Animation.PushTransition
    End Class

End Namespace

Namespace DevExpress.Utils.Animation

    Public Class PushTransition
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Property SkinName As String
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

End Namespace
