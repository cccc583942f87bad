' Declares a Windows Forms window with its controls, a fiscal printer driver object from the
' TfhkaNet library, and the private state its handlers share: document and reference numbers,
' payment amounts, currency symbol and rate, IGTF-named amounts and a cookie container. The
' constructor calls InitializeComponent, which builds every control, and Dispose releases the
' designer's component container before the base form tears down the window. The controls and the
' state fields are fields of the form instance, so every handler of the partial class reads and
' writes the same values for as long as the window lives.
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents so that Handles clauses in the partial class can attach
    ''' to its events. These fields stay Nothing until InitializeComponent has run in the
    ''' constructor, so no code may touch them before that.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.Panel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Combo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Pago As System.Windows.Forms.TextBox
    Friend WithEvents Combo2 As System.Windows.Forms.ComboBox
    Friend WithEvents Frame22 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Entregado As System.Windows.Forms.Label
    Friend WithEvents Atendido As System.Windows.Forms.Label
    ''' <summary>
    ''' A PowerPacks LineShape draws only when it belongs to a ShapeContainer, so each LineShape
    ''' field is paired with one of the ShapeContainer fields that hosts it on a panel.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Razon As System.Windows.Forms.TextBox
    Friend WithEvents Cedula As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtRet As System.Windows.Forms.TextBox
    Friend WithEvents txtNot As System.Windows.Forms.TextBox
    Friend WithEvents txtDiv As System.Windows.Forms.TextBox
    Friend WithEvents txtDep As System.Windows.Forms.TextBox
    Friend WithEvents txtTar As System.Windows.Forms.TextBox
    Friend WithEvents txtChe As System.Windows.Forms.TextBox
    Friend WithEvents txtEfe As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A second ShapeContainer is needed because a ShapeContainer covers a single parent control,
    ''' and its lines sit on a different panel from the first group.
    ''' </summary>
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Frame8 As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Control As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Frame3 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Five more line shapes need their own container for the same reason: each panel that draws
    ''' lines carries its own ShapeContainer.
    ''' </summary>
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Saldo As System.Windows.Forms.Label
    Friend WithEvents Total As System.Windows.Forms.Label
    Friend WithEvents Impuesto As System.Windows.Forms.Label
    Friend WithEvents Gravable As System.Windows.Forms.Label
    Friend WithEvents Exento As System.Windows.Forms.Label
    Friend WithEvents Igtf As System.Windows.Forms.Label
    Friend WithEvents btzcmdNotaEntr As System.Windows.Forms.Button
    Friend WithEvents btActualiza As System.Windows.Forms.Button
    Friend WithEvents Salir As System.Windows.Forms.Button
    Friend WithEvents Int24 As System.Windows.Forms.PictureBox
    Friend WithEvents Int16 As System.Windows.Forms.PictureBox
    Friend WithEvents Frame6 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Picture6 As System.Windows.Forms.PictureBox
    Friend WithEvents Frame4 As System.Windows.Forms.Panel
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Frame5 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Combo10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Frame2 As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ConVta As System.Windows.Forms.Label
    Friend WithEvents btInsRet As System.Windows.Forms.Button
    Friend WithEvents btInsNot As System.Windows.Forms.Button
    Friend WithEvents btInsDiv As System.Windows.Forms.Button
    Friend WithEvents btInsDep As System.Windows.Forms.Button
    Friend WithEvents btInsTar As System.Windows.Forms.Button
    Friend WithEvents btInsChe As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtmonto As System.Windows.Forms.TextBox
    Friend WithEvents txtcod_valid As System.Windows.Forms.TextBox
    Friend WithEvents txtdoc_finan As System.Windows.Forms.TextBox
    Friend WithEvents Combo3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lblCab4 As System.Windows.Forms.Label
    Friend WithEvents lblCab3 As System.Windows.Forms.Label
    Friend WithEvents lblCab2 As System.Windows.Forms.Label
    Friend WithEvents lblCab1 As System.Windows.Forms.Label
    ''' <summary>
    ''' These column fields let code refer to grid columns by name. Their on-screen order comes from
    ''' the order in which they are added to a grid's Columns collection, not from the order of
    ''' these declarations.
    ''' </summary>
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtDscto As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtImpu As System.Windows.Forms.TextBox
    Friend WithEvents txtGrab As System.Windows.Forms.TextBox
    Friend WithEvents txtExen As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can update labels and
    ''' grids directly without Invoke, but a long handler freezes the window while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    'ADVERTENCIA : OJO CON LAS PC DONDE ESTE CONECTADA UNA IMPRESORA VIRTUAL COMO POR EJEMPLO FAXES ELECTRANICOS,EMAIL
    'COMO LA IMPRESORA FISCAL SE INSTALA COMO UN PUERTO USB Y EN WINDOWS SE CATALOGA USB001 EL FACT-EQUIPO USA EN SU SERVER EL 
    'PUERTO USB y USA ESE 001 PARA COMUNICACIONES NO PUEDE ESTAR CONECTADA UNA IMPRESORA VIRTUAL ,NI CUALQUIER OTRA IMPRESORA TERMICA 
    'EN ESA PC PORQUE JAMAS DEJARA CONECTAR EL SERVIDOR DE FACT-EQUIPO CON LA IMPRESORA FISCAL .

    Private Impresora As New TfhkaNet.[IF].VE.Tfhka()
    ''' <summary>
    ''' The driver object declared just above is built by a field initializer, so it exists once the
    ''' form is constructed and is owned by this form instance alone. Respuesta is a shared Boolean
    ''' slot that handlers can reuse to hold a call's outcome.
    ''' </summary>
    Dim Respuesta As Boolean
    ''' <summary>
    ''' One ReportData holder and two ReportData arrays are kept as fields, so a report can be read
    ''' in one handler and used in another.
    ''' </summary>
    Dim Reporte As TfhkaNet.[IF].VE.ReportData
    Dim ReporteArray As TfhkaNet.[IF].VE.ReportData()
    Dim cadena As TfhkaNet.[IF].VE.ReportData()
    ''' <summary>
    ''' The printer data structures from S1 to S8P are typed holders from the TfhkaNet library. As
    ''' fields they start as Nothing and hold a value only after code assigns one.
    ''' </summary>
    Dim ReporteS1 As TfhkaNet.[IF].VE.S1PrinterData
    Dim ReporteS2 As TfhkaNet.[IF].VE.S2PrinterData
    Dim ReporteS3 As TfhkaNet.[IF].VE.S3PrinterData
    Dim ReporteS4 As TfhkaNet.[IF].VE.S4PrinterData
    Dim ReporteS5 As TfhkaNet.[IF].VE.S5PrinterData
    Dim ReporteS8E As TfhkaNet.[IF].VE.S8EPrinterData
    Dim ReporteS8P As TfhkaNet.[IF].VE.S8PPrinterData
    ''' <summary>
    ''' StatusError holds a PrinterStatus from the same library, and ModeloPais holds an
    ''' SVPrinterData, so both can be checked after a call to the printer.
    ''' </summary>
    Dim StatusError As TfhkaNet.[IF].PrinterStatus
    Dim ModeloPais As TfhkaNet.[IF].SVPrinterData
    ''' <summary>
    ''' String fields with no initializer start as Nothing, not as an empty string. Concatenation
    ''' and the VB comparison operators treat Nothing as empty, but member calls such as .Length or
    ''' .Trim throw until the field is assigned.
    ''' </summary>
    Private localizador As String
    Private Cedu_cli As String
    Private xDFi As String
    Private xTFi As String
    Private Bus_Ate As String
    Private Bus_Ent As String
    Private Bus_Opt As String
    Private Cond_Vta As String
    Private xTipo_Pago As String
    ''' <summary>
    ''' Boolean fields with no initializer start as False, so flags such as these read as not set
    ''' until a handler sets them.
    ''' </summary>
    Private Asig_Sob As Boolean
    Private T_DOC1 As String
    Private Val_CodGen As Boolean
    Private Val_ConCre As Boolean
    Private Val_Print As Boolean
    Private ErrFACUsa As Boolean
    Private CodCliVta As String
    Private DiasResta As String
    Private xCodDivisa As String
    Private xTipoMenda As String
    ''' <summary>
    ''' Numeric fields start at zero. Code that divides by the rate or multiplies by it must expect
    ''' 0 until the rate is loaded.
    ''' </summary>
    Private xTasaVigen As Double
    Private xSimbolo As String
    Private xSimbProc As String
    Private Nro_Docu As Double
    Private Mon_Pag As Double
    Private Con_Doc As String
    Private Nro_Ref_Abo As Double
    Private Nro_Ref_Fac As Double
    Private Nro_Ref_Con As Double
    Private Nro_Ref_Not As Double
    Private Cod_Pago As String
    Private Cod_Desc As String
    ''' <summary>
    ''' Nro_Pago is a Long, unlike the Double document and reference numbers above, so it holds
    ''' whole values only.
    ''' </summary>
    Private Nro_Pago As Long
    Private EtiqPago As String
    Private ActContrFac As Boolean
    Private ActProPagos As Boolean
    Private ArVal_Div As Boolean
    Private ArVal_Efe As Boolean
    Private xCod As String
    Private xCosSAli As Double
    Private xTPrecio As Double
    Private xTBrutoB As Double
    Private xTDescue As Double
    Private xTImpues As Double
    Private xTNetoFa As Double
    Private cmd As String
    Private cantidad As String
    Private monto As String
    Private Nro_Cf_Tmp As String
    Private Nro_Cf As String
    ''' <summary>
    ''' StaPFPnp is the only flag here given an explicit False initializer. That value matches the
    ''' default, so removing the initializer would not change behaviour.
    ''' </summary>
    Private StaPFPnp As Boolean = False
    Private forma As String
    Private xTpo As String
    ''' <summary>
    ''' Fiscal is declared as an abstract Stream and no stream is opened here. Whatever assigns it
    ''' decides which concrete stream it holds and when that stream is closed.
    ''' </summary>
    Private Fiscal As Stream
    Private CFDesItem As String
    Private CFCanItem As String
    Private CFPreItem As String
    Private CFImpItem As String
    Private KeysValue As Boolean
    Private xPrintCodDisa As String
    Private tImp_Rete As Double
    ''' <summary>
    ''' OfLinePrintFiscal is Public, so code outside this form can read or set it on a Form1
    ''' instance, for example before showing the window.
    ''' </summary>
    Public OfLinePrintFiscal As Boolean

    ''' <summary>
    ''' This group of fields is named for IGTF: a flag, string and Double amounts, and two base
    ''' values. It mirrors the Igtf label above so that amounts computed in one handler can be shown
    ''' or printed in another.
    ''' </summary>
    Private ActIGTF As Boolean
    Private sIMP_TIGTF As String
    Private sIMP_IGTF As Double
    Private mPIGTF As String
    Private mIGTF As Double
    Private BaseIGTF As Double
    Private dllBaseIGTF As Double
    Private MontoDiviFis As String
    Private vD_IGTF As Double

    ''' <summary>
    ''' cookies is a Public string, so other code can hand cookie text to this form or read it back.
    ''' </summary>
    Public cookies As String

    ''' <summary>
    ''' One CookieContainer per form instance keeps cookies between web requests, but only when the
    ''' same container is assigned to each request's CookieContainer property. A new form starts
    ''' with an empty jar.
    ''' </summary>
    Dim CookieJar As New System.Net.CookieContainer()
    Dim StringURL As String

    ''' <summary>
    ''' InitializeComponent must stay the first statement, because it creates and places all the
    ''' WithEvents controls, and any setup that touches them has to come after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects such as
            ' the container are left alone and only the base class runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form.Dispose releases the window handle and disposes child controls, so it
            ' must run on every path.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
