Imports TfhkaNet.IF
Imports TfhkaNet.IF.VE
Imports TfhkaNet.IF.Epson
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPedido
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first. Every control field below stays Nothing until it creates
    ''' them, so any code that touches a control has to come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes MyBase.Dispose run even if disposing a component throws, so the form's
        ' own handle is still released.
        Try
            ' Components are disposed only when disposing is True. When it is False the call comes
            ' from the finalizer, where other managed objects may already be gone. components
            ' stays Nothing when the designer added nothing that needs it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents btActualiza As System.Windows.Forms.Button
    Friend WithEvents cmbOptometrista As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Class-level Dim fields are Private to this form and keep their values for as long as it
    ''' lives, so they carry state from one event handler to the next.
    ''' </summary>
    Dim xCodVended As String
    Dim xNomVended As String

    ''' <summary>
    ''' Starts as Nothing rather than an empty string, so a test for an unset code must allow for
    ''' Nothing.
    ''' </summary>
    Dim xCodMedico As String = Nothing

    Dim xValVisiMe As Boolean = False

    'Variables para el DataTable
    Dim xNombrePac, xApelliPac As String
    Dim xTpoClient As String

    Dim xUlt_Orden As Integer 'Numero de la ultima orden
    Dim xTpoLente As Integer 'Variable donde almacena el tipo de lente 1=ROC,2=FT28...
    'Variable para almacenar la Cantidad de Lentes a los que se generara la reserva
    Dim xCelCanRes, xValueExis As Double
    Dim xValueInve As String
    Dim xCodClient As String
    Dim xRifClien As String
    Dim TempRep As Boolean
    Dim Modifica As Boolean

    Dim xValBtGua As Boolean

    Dim xSaldoOrd As Double

    Dim xDevueRes As Boolean

    Dim xTpoTecno As String
    Dim xTpoVisio As Int64

    Dim xColoCont As String

    Dim xDescuento As Double

    Dim xVenMod, xOptMod As String
    ''' <summary>
    ''' All three start False, the Boolean default, until something sets them.
    ''' </summary>
    Dim xCambioVendedor, xCambioOptometr, xAutorizaVendor As Boolean
    Dim xIrDesglose As Boolean

    Dim xCodDivisa As String
    Dim xTipoMenda As String

    ''' <summary>
    ''' Starts at 0, the Double default, and holds no real rate until one is assigned, so amounts
    ''' worked out before then use 0.
    ''' </summary>
    Dim xTasaVigen As Double
    Dim xSimbolo As String

    Dim xPrecioOferta As Int64
    Dim xValueExFi As String

    Dim xCelPrecio_bd As Double 'almacena el precio del articulo original antes de hacer el cambio
End Class
