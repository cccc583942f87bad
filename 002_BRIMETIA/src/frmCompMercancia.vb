' Declares the designer-managed half of a Windows Forms form. The constructor builds the controls
' through InitializeComponent, and Dispose releases the designer's component container. The
' WithEvents fields hold those controls so that Handles clauses elsewhere in the partial class can
' bind to their events. The private fields after them hold form-level state for the class's other
' members; none of them is read or written in this part.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCompMercancia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because every WithEvents
    ''' field stays Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form invalida a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is only created when the designer adds non-visual components, so it can
            ' be Nothing. disposing is False on the finalizer path, where managed objects must not
            ' be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure the base form still releases its handle and child
            ' controls even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, Handles-based handlers follow the field. Assigning a new control to one of
    ''' these fields detaches the handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents btImportXML As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents btPlantilla As System.Windows.Forms.Button
    Friend WithEvents btPreCarga As System.Windows.Forms.Button
    Friend WithEvents lblMsgSafe As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btEliminaPreCarga As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CodArti As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicks on a button column arrive through the grid's CellContentClick or CellClick events,
    ''' not through a Click event of the column.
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
    Friend WithEvents Fila As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Ult_Rece As String
    Private Ult_ID As Integer
    ''' <summary>
    ''' Only this field and xValidPreCarga get explicit initial values. The others start at the
    ''' language defaults: Nothing, 0 or False.
    ''' </summary>
    Private xValVisiMe As Boolean = False
    Private xValueInve As String
    Private Procede As Boolean
    Private Sta_Entra As String
    Private xPorc_IVA As Double
    Private xCodDiviPredo As String
    Private xCodDivisa As String
    Private xTipoMenda As String
    Private xTasaVigen As Double
    Private xSimbolo As String
    Private xCodClie As String
    Private addCodiProd As String
    Private addCodiAlte As String
    Private ActPanel5 As Boolean
    Private Prod_Loc As Integer
    Private Grup_Loc As String
    Private StCorr As String
    Private Clas_Loc As String
    Private xMaximoProgr, xMinimoProgr As Object
    Private xValTransporte As Boolean
    Private Usuario As String
    Private xFactorGanancia As Double
    ''' <summary>
    ''' This is the only Public field, so code outside the form can read or replace it.
    ''' </summary>
    Public cookies As String
    Private StringURL As String
    ''' <summary>
    ''' Dim at class level makes this field Private. One container exists per form instance, so
    ''' cookies stored in it stay available to every request that uses it while the form lives.
    ''' </summary>
    Dim CookieJar As New System.Net.CookieContainer
    Private xValidPreCarga As Boolean = True
    Private xStatuPreCarga As String = Nothing
    Private xPedidoPrecarga As String
    Private xPedidoProvienePrecarga As Boolean
End Class
