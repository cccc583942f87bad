' Stand-in for Microsoft.VisualBasic.PowerPacks (Visual Basic Power Packs line and shape controls):
' a ShapeContainer is a transparent control laid over its panel that draws the lines it holds.
' Only the members Form1 and frmActCuentasBancarias use; Printing.Compatibility.VB6 is only imported.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each Figura In Shapes
                Figura.Dibujar(e.Graphics)
            Next
        End Sub
    End Class

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Friend MustOverride Sub Dibujar(g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Dibujar(g As Graphics)
            Using Lapiz As New Pen(BorderColor)
                g.DrawLine(Lapiz, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

End Namespace

Namespace Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
    Friend Module Importado
    End Module
End Namespace
