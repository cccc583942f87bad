' Partial Windows Forms class whose constructor builds its controls through InitializeComponent,
' and whose Dispose releases the designer's component container before disposing the base form. It
' also holds private form-level fields of string, numeric and flag types.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmpresupuesto
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if releasing the
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim xNomClie As String
    Dim xApelClie As String
    Dim xRazonClie As String
    Dim xRifClie As String
    Dim xCedClie As String
    Dim xTpoClie As String
    Dim xDirClie As String
    Dim xTlfClie As String
    Dim xCelCanRes As Double
    Dim xValueExis As Double
    Dim xValueInve As String
    Dim xUlt_Presu As Integer
    Dim xCodVended As String
    Dim xNomVended As String
    ''' <summary>
    ''' These two flags start with set values, while every other field starts as Nothing or zero.
    ''' </summary>
    Dim xBusPreDB As Boolean = False
    Dim xGuardaPr As Boolean = True
    Dim xCodDivisa As String
    Dim xTipoMenda As String
    Dim xTasaVigen As Double
    Dim xSimbolo As String

    Dim xCodClie As String
    Dim xValueExFi As String

    Dim xCelPrecio_bd As Double
End Class
