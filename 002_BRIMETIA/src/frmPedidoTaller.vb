<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPedidoTaller
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent has to run first: until it does, every WithEvents control field below is
    ''' Nothing, so touching one earlier throws NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed and its window handle released
        ' even if disposing the component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be finalized, so the container is disposed only on an explicit
            ' Dispose. The container can also be Nothing when the designer added no components
            ' that need it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtVerSiniestro As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtSiniestro As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPlaca As System.Windows.Forms.TextBox
    Friend WithEvents txtCodPlaca As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtSeguro As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSeguro As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btVehiculo As System.Windows.Forms.Button
    Friend WithEvents btSeguro As System.Windows.Forms.Button
    Friend WithEvents txtpoliza As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btSiniestro As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents txtVerPlaca As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

#Region "Declaracion de Variables"
   ''' <summary>
   ''' Fields declared with Dim at class level are Private and belong to each form instance, so two
   ''' open copies of this form keep separate order state.
   ''' </summary>
   Dim xCodVended As String
   Dim xNomVended As String
   ''' <summary>
   ''' Initializing to Nothing changes nothing, since an uninitialized String field already starts
   ''' as Nothing.
   ''' </summary>
   Dim xCodMedico As String = Nothing
   Dim xNombrePac As String
   Dim xApelliPac As String
   Dim xTpoClient As String
   Dim xUlt_Orden As Integer
   Dim xTpoLente As Integer
   Dim xCelCanRes As Double
   Dim xValueExis As Double
   Dim xValueInve As String
   Dim xCodClient As String
   Dim xRifClien As String
   ''' <summary>
   ''' These flags start False on every new instance, so each one reads as unset until code assigns
   ''' it.
   ''' </summary>
   Dim TempRep As Boolean
   Dim Modifica As Boolean
   Dim xValBtGua As Boolean
   Dim xSaldoOrd As Double
   Dim xDevueRes As Boolean
   Dim xTpoTecno As String
   Dim xTpoVisio As Long
   Dim xColoCont As String
   Dim xDescuento As Double
   Dim xVenMod As String 'Guarda el vendedor existene en el pedido a modificar
   Dim xOptMod As String 'Variable que guarda el optometrista
   Dim xCambioVendedor As Boolean 'Para saber si hubo cambio de vendedor
   Dim xCambioOptometr As Boolean
   Dim xAutorizaVendor As Boolean
   Dim xIrDesglose As Boolean
   Dim xCodDivisa As String 'Guarda el codigo de la moneda propia del pedido sete ene en cuenta que todo cliente tiene una moneda ya sea dolar, euro y al momento de elaborar un pedido la misma moneda del cliente queda utilizada como la moneda del pedido. Nunca queda una moneda en blanco sea cual sea el cliente que seleccione es parte de el.
   Dim xTipoMenda As String
   ''' <summary>
   ''' Until assigned, the rate is 0. Multiplying by it yields 0, and dividing by it yields Infinity
   ''' or NaN instead of an exception, because Double division never throws.
   ''' </summary>
   Dim xTasaVigen As Double 'Capta la tasa vigente del dia
   Dim xSimbolo As String 'Capta el simbolo de la moneda
   Dim xPrecioOferta As Long 'Variables para guardar temporalmente precio y oferta del pedido
   Dim xValueExFi As String
   Dim xCelPrecio_bd As Double 'Guarda el precio en moneda independiente
#End Region

End Class
