' Declares one part of a Windows Forms form that releases its component container on dispose,
' holds four data-grid text columns and private fields, and runs InitializeComponent when
' constructed.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCompServicios
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Form's Dispose run even if disposing the container throws.
        Try
            ' Owned components are disposed only on an explicit Dispose call, not from
            ' finalization, and only when the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Dcto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Impuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tipo_Pro As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Ult_Rece As String
    Private Ult_ID As Integer
    ''' <summary>
    ''' Fields without an initializer start at their type default: Nothing for strings, 0 for
    ''' numbers, False for Boolean.
    ''' </summary>
    Dim xValVisiMe As Boolean = False
    Dim xValueInve As String
    Dim Procede As Boolean
    Dim Sta_Entra, StCorr As String
    Dim xPorc_IVA As Double
    Dim xCodDivisa As String
    Dim xCodDiviPredo As String
    Dim xTipoMenda As String
    Dim xTasaVigen As Double
    Dim xSimbolo As String
    Dim xCodClie As String
    Dim addCodiProd, addCodiAlte As String
    Dim ActPanel5 As Boolean
    Dim Prod_Loc As Integer
    Dim Grup_Loc, Clas_Loc As String

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
