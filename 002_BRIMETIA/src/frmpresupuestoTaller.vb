' Declares the controls of a Windows Forms window and the private state its event handlers share.
' The controls are buttons, labels, text boxes, combo boxes, a date picker, panels, a two-page tab
' control and a grid whose columns cover article code, description, quantity, price, discount,
' total and tax. Plain fields keep client, seller, currency, rate and stock values between handler
' calls. The constructor builds the controls through InitializeComponent, and Dispose releases the
' component container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmpresupuestoTaller
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly. WithEvents lets
    ''' Handles clauses attach handlers, and assigning a new control to the field moves those
    ''' handlers onto it.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btSalir As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btConsPresu As System.Windows.Forms.Button
    Friend WithEvents btAddClie As System.Windows.Forms.Button
    Friend WithEvents btGuarda As System.Windows.Forms.Button
    Friend WithEvents btBusPro As System.Windows.Forms.Button
    Friend WithEvents btBusClie As System.Windows.Forms.Button
    Friend WithEvents lblTasa As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbMoneda As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtImpuesto As System.Windows.Forms.TextBox
    Friend WithEvents txtGravable As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtDescuento As System.Windows.Forms.TextBox
    Friend WithEvents txtExento As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtTelefono As System.Windows.Forms.TextBox
    Friend WithEvents txtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtCodigo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdVendedor As System.Windows.Forms.ComboBox
    Friend WithEvents cmdTpoCliente As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblUlt_Presu As System.Windows.Forms.Label
    ''' <summary>
    ''' Only the declarations are here, so the grid's column order and layout come from whatever is
    ''' assigned to these fields.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CodArti As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewButtonColumn raises no Click event of its own. Its clicks reach the grid's
    ''' CellClick and CellContentClick events with this column's index, so handlers must check which
    ''' column was clicked.
    ''' </summary>
    Friend WithEvents BusPro As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Des_Arti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Can_Arti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pvp_Arti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExFis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dcto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Impuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tipo_Pro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCedula As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtPresu As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtClave As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents btVehiculo As System.Windows.Forms.Button
    Friend WithEvents btSeguro As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPlaca As System.Windows.Forms.TextBox
    Friend WithEvents txtCodPlaca As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSeguro As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSeguro As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level declares Private fields. Each one lives as long as the form, so a value
    ''' set by one handler stays visible to later handlers until it is overwritten. The strings
    ''' start as Nothing, not as empty text.
    ''' </summary>
    Dim xNomClie As String
    Dim xApelClie As String
    Dim xRazonClie As String
    Dim xRifClie As String
    Dim xCedClie As String
    Dim xTpoClie As String
    Dim xDirClie As String
    Dim xTlfClie As String
    ''' <summary>
    ''' Double fields start at zero, so any code that reads them before assignment gets 0.
    ''' </summary>
    Dim xCelCanRes As Double
    Dim xValueExis As Double
    Dim xValueInve As String
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Dim xUlt_Presu As Integer
    Dim xCodVended As String
    Dim xNomVended As String
    ''' <summary>
    ''' Field initializers run at the start of New, before InitializeComponent. These two flags
    ''' therefore already hold False and True when any handler fires while the controls are being
    ''' built.
    ''' </summary>
    Dim xBusPreDB As Boolean = False
    Dim xGuardaPr As Boolean = True
    Dim xCodDivisa As String
    Dim xTipoMenda As String
    ''' <summary>
    ''' Starts at zero, like the other Double fields.
    ''' </summary>
    Dim xTasaVigen As Double
    Dim xSimbolo As String
    Dim xCodClie As String
    Dim xValueExFi As String
    Dim xCelPrecio_bd As Double

    ''' <summary>
    ''' Calling InitializeComponent here creates the controls and assigns them to the WithEvents
    ''' fields above. Code in New that touches a control must come after this call, or it will meet
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the container
        ' throws.
        Try
            ' Managed components are released only on an explicit Dispose call, where disposing is
            ' True, and never from the finalizer path. Components can be Nothing when no component
            ' needed the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose frees the window handle and the child controls, so it must run on
            ' both the True and the False path.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
