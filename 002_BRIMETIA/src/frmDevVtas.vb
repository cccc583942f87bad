' Declares the controls and form-level state of a Windows Forms window: panels, labels, text
' boxes, two combo boxes, two timers and a grid whose first column is a check box followed by
' eight text columns. The constructor runs InitializeComponent before anything else, and Dispose
' frees the designer container before handing off to the base form. Next to the controls, each
' instance creates its own TfhkaNet fiscal printer object. It also holds slots for that library's
' report, status and printer data, plus strings, numbers, flags and dates kept between event
' handlers.
Imports System.Data.SqlClient
Imports System.Drawing.Graphics
Imports System.Drawing.Image
Imports System.Drawing.Drawing2D
Imports System.Drawing.Bitmap
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDevVtas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers such as the printer object below run before this body, so they exist
    ''' before any control does; code that touches a control must run after InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if releasing the container throws.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects must not be touched; components is Nothing when the form has no non-visual
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposal releases the window handle and disposes the child controls,
            ' so they need no separate cleanup here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Frame3 As System.Windows.Forms.Panel
    Friend WithEvents Frame23 As System.Windows.Forms.Panel
    Friend WithEvents btNroCont As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Combo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdaceptar As System.Windows.Forms.Button
    Friend WithEvents cmdcancelar As System.Windows.Forms.Button
    Friend WithEvents Frame4 As System.Windows.Forms.Panel
    Friend WithEvents txtneto5 As System.Windows.Forms.TextBox
    Friend WithEvents txtneto3 As System.Windows.Forms.TextBox
    Friend WithEvents txtneto1 As System.Windows.Forms.TextBox
    Friend WithEvents txtneto2 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.Panel
    Friend WithEvents txtcontrol As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents txtneto7 As System.Windows.Forms.TextBox
    Friend WithEvents txtneto6 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtneto0 As System.Windows.Forms.TextBox
    Friend WithEvents txtneto4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declared WithEvents so Tick handlers can bind with Handles clauses.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Text5 As System.Windows.Forms.TextBox
    Friend WithEvents Text6 As System.Windows.Forms.TextBox
    Friend WithEvents Text7 As System.Windows.Forms.TextBox
    Friend WithEvents Text8 As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Rows carry a check box in the first column and text in the other eight, in the order the
    ''' column fields are declared.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' A new printer object is built with every form instance, before the constructor body runs.
    ''' </summary>
    Dim Impresora As New TfhkaNet.IF.VE.Tfhka
    Dim Respuesta As Boolean
    Dim Reporte As TfhkaNet.IF.VE.ReportData
    ''' <summary>
    ''' Both arrays stay Nothing until assigned, so their length cannot be read before then.
    ''' </summary>
    Dim ReporteArray() As TfhkaNet.IF.VE.ReportData
    Dim cadena() As TfhkaNet.IF.VE.ReportData
    Dim ReporteS1 As TfhkaNet.IF.VE.S1PrinterData
    Dim ReporteS2 As TfhkaNet.IF.VE.S2PrinterData
    Dim ReporteS3 As TfhkaNet.IF.VE.S3PrinterData
    Dim ReporteS4 As TfhkaNet.IF.VE.S4PrinterData
    Dim ReporteS5 As TfhkaNet.IF.VE.S5PrinterData
    Dim ReporteS8E As TfhkaNet.IF.VE.S8EPrinterData
    Dim ReporteS8P As TfhkaNet.IF.VE.S8PPrinterData
    ''' <summary>
    ''' Stays Nothing until assigned, so its members cannot be read before that.
    ''' </summary>
    Dim StatusError As TfhkaNet.IF.PrinterStatus
    Dim ModeloPais As TfhkaNet.IF.SVPrinterData
    ''' <summary>
    ''' Every String field without an initializer starts as Nothing, not an empty string:
    ''' concatenation treats it as empty, but calling a method such as Length on it throws.
    ''' </summary>
    Dim localizador As String
    ''' <summary>
    ''' Numeric fields start at zero and Boolean fields at False until set.
    ''' </summary>
    Dim Nro_Docu As Integer
    Dim Ult_Fac As Integer
    Dim Valic_Fac As Boolean
    Dim Valic_Ord As Boolean
    Dim ABO As String
    Dim TPO As String
    Dim T_Cliente As String
    Dim Telefono As String
    Dim Direccion As String
    Dim Causa As String
    Dim Motivo As String
    Dim Aten As String
    Dim Entr As String
    Dim Opto As String
    Dim Emp1 As String
    Dim Emp2 As String
    Dim Emp3 As String
    ''' <summary>
    ''' An unset Date field holds Date.MinValue, which any comparison against it must allow for.
    ''' </summary>
    Dim FecFact As Date

    Dim xContVtas As String
    Dim VAL_ULT_PAGO As Boolean
    Dim BusPagoUlt As String
    Dim ValiNroDoc As String
    Dim Ban_Logic As Boolean
    Dim FecOrdenT As String
    Dim Act_InvVa As Boolean
    Dim xNroTpPago As String
    Dim FecNCActu As Date
    Dim BusMoneda As String
    Dim BusMonLoc As Boolean
    Dim Opc_Mot As Integer
    Dim Cod_Causa As String
    Dim Cod_Ori As String
    Dim ncCodEmpl As String
    Dim cmd As String
    Dim Nro_Cf As String
    Dim BusSerImp As String
    Dim xCod As String
    Dim xDes As String
    Dim xCan As String
    Dim xTpo As String
    Dim xpre As String
    Dim xBdes As String
    Dim xPdes As String
    ''' <summary>
    ''' Held as Double, so whole-number values stored here are exact only up to 2^53.
    ''' </summary>
    Dim Nro_Ref_Con As Double
    Dim Nro_Cf_Tmp As String
    Dim Loc_Fec As String
    Dim Ult_Cred As Integer
    Dim Pvp_Art As Double
    Dim Pvp_Imp As Double
    Dim Bus_ItemDivi As Double
    ''' <summary>
    ''' The explicit False matches the default a Boolean field would get anyway.
    ''' </summary>
    Dim StaPFPnp As Boolean = False
    Dim sIMP_TIGTF As String
    Dim sIMP_IGTF As Double
    Dim mPIGTF As String
    Dim sPagosDiv As Double
    Dim mIGTF As Double
    Dim BaseIGTF As Double
    Dim dllBaseIGTF As Double
    Dim MontoDiviFis As String
    Dim xCelAlter As Boolean
    Dim xTpoNotaGenera As Integer

    ''' <summary>
    ''' Created with the form but not declared WithEvents, so its events can only be hooked with
    ''' AddHandler.
    ''' </summary>
    Dim Checkboxheader As New CheckBox
    Dim xMonedaLocal As String
    ''' <summary>
    ''' Starts at zero until assigned, so multiplying by it before then gives zero and dividing by
    ''' it gives infinity or NaN.
    ''' </summary>
    Dim xTasaCambio As Double

End Class
