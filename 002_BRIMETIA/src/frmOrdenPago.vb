Imports System.Data.OleDb


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmOrdenPago

    Inherits System.Windows.Forms.Form
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' This DataView is created empty with the form and has no Table until one is assigned.
    ''' </summary>
    Dim dv As New DataView
    Dim Procede As Boolean
    Dim xCod_Ban As String 'Para Almacenar el Banco que pueda estar seleccionado
    Dim FecComp As Date
    ''' <summary>
    ''' Numeric fields start at 0 and String fields at Nothing for each new form instance. Being
    ''' instance fields, they keep their values between payments made on the same form.
    ''' </summary>
    Dim xNroPaCTA As Double
    Dim xCodCtaB As String
    Dim xCodProvc As String
    Dim xConFactu As String
    Dim xTpoPagoF As Long
    Dim xUltComEg As Double
    Dim xImpuFac As Double
    Dim xMontFac As Double
    Dim xNetoFac As Double
    Dim xMontFacPro As Double
    Dim xAjusimpo As Double 'Almacena ajuste por No Aplicar Iva y/o ISLR
    Dim aAbonFac As Double
    Dim aImpuFac As Double
    Dim aMontFac As Double
    Dim aNetoFac As Double 'Almacena los Montos de las Facturas, para luego multiplicarlo por -1 y restarle al Neto de las Facturas
    Dim aISLRReb As Double 'Almacena valor para ajuste por rebajas ISLR
    Dim xRetChk1 As Double
    Dim xRetChk2 As Double
    Dim xRetChk3 As Double
    Dim xRetChk7 As Double
    Dim xRetChk7IVA As Double
    Dim xSustraendo As Double 'Monto para ajuste de Sustraendo en ISLR
    Dim ValChk As Boolean
    Dim xMonIniCta As Double 'Para Saldo caja
    Dim xMonFinCta As Double 'Para Saldo caja
    Dim xTotAjusImp As Double 'total ajuste por rebajas impositivas
    Dim FecCheq As String 'Para almacenar fecha del Cheque
    Dim X As Long
    Dim xX As Long
    Dim xOrdLote As Boolean
    Dim xMonPago As Double  'Se usa al momento de CHECK el Pago Multiple
    Dim xAddpago As Double  'Se usa al momento de CHECK el Pago Multiple
    Dim PrintMontoChe As Double  'Se usa al momento de imprimir el Comprobante de Pago
    Dim PrintMontoTra As Double  'Se usa al momento de imprimir el Comprobante de Pago
    Dim PrintMontoEfe As Double  'Se usa al momento de imprimir el Comprobante de Pago
    Dim PrintMontoDep As Double  'Se usa al momento de imprimir el Comprobante de Pago
    Dim PrintBancoChe As String   'Se usa al momento de imprimir el Comprobante de Pago
    Dim PrintBenefChe As String   'Se usa al momento de imprimir el Comprobante de Pago
    Dim PtintNumerChe As String   'Se usa al momento de imprimir el Comprobante de Pago
    Dim PtintNumerTra As String   'Se usa al momento de imprimir el Comprobante de Pago
    Dim PtintNumerDep As String   'Se usa al momento de imprimir el Comprobante de Pago

    ''' <summary>
    ''' The control fields below are declared without New and stay Nothing until assigned, so any
    ''' constructor code that touches a control must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the component list throws.
        Try
            ' The component list is released only on an explicit Dispose call, when disposing is
            ' True. The Nothing check also covers a form with no designer components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

End Class
