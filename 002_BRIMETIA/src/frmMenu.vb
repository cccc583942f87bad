Imports System.Data.SqlClient
Imports TfhkaNet.IF.VE
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMenu
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The fiscal printer fields below are declared with Dim, so at class level they are Private to
    ''' this form. Impresora is created with the form, like the other forms' printer objects.
    ''' </summary>
    Dim Impresora As New Tfhka
    ''' <summary>
    ''' A Boolean field starts as False, so a check made before any printer call has run reads as a
    ''' failed response.
    ''' </summary>
    Dim Respuesta As Boolean
    ''' <summary>
    ''' Reporte holds one ReportData, while ReporteArray and cadena hold arrays of it. An unassigned
    ''' array field is Nothing, not an empty array, so test it for Nothing before reading Length or
    ''' looping over it.
    ''' </summary>
    Dim Reporte As ReportData
    Dim ReporteArray As ReportData()
    Dim cadena As ReportData()
    ''' <summary>
    ''' Each of these status readings has its own field of its own TfhkaNet type, so one reading
    ''' does not overwrite another. Each stays Nothing until its reading has been stored.
    ''' </summary>
    Dim ReporteS1 As S1PrinterData
    Dim ReporteS2 As S2PrinterData
    Dim ReporteS3 As S3PrinterData
    Dim ReporteS4 As S4PrinterData
    Dim ReporteS5 As S5PrinterData
    Dim ReporteS8E As S8EPrinterData
    Dim ReporteS8P As S8PPrinterData
    ''' <summary>
    ''' A class-level PrinterStatus can be overwritten by a later printer call on this form, so read
    ''' it right after the call whose outcome it records.
    ''' </summary>
    Dim StatusError As TfhkaNet.IF.PrinterStatus

    ''' <summary>
    ''' This type and PrinterStatus are written in full because the Imports at the top brings in
    ''' only TfhkaNet.IF.VE, not its parent namespace TfhkaNet.IF.
    ''' </summary>
    Dim ModeloPais As TfhkaNet.IF.SVPrinterData

    ''' <summary>
    ''' A String field starts as Nothing. With VB's = operator, Nothing compares equal to an empty
    ''' string, but calling a method on it throws.
    ''' </summary>
    Dim localizador As String

    ''' <summary>
    ''' This field also starts as Nothing until code on this form assigns it, so guard any method
    ''' call on it the same way as localizador.
    ''' </summary>
    Dim xAcceso As String


End Class
