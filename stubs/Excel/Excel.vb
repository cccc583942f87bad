' Stand-in for Microsoft.Office.Interop.Excel (Excel driven through COM). There is no Excel here: the workbook
' is built and saved as an .xlsx file by ClosedXML (NuGet). Only the members plantilla.crearplantilla calls.
Imports System.IO
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        Public Sub Quit()
            For Each Libro In Workbooks.Abiertos
                Libro.Libro.Dispose()
            Next
            Workbooks.Abiertos.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Abiertos As New List(Of Workbook)

        ''' <summary>A new workbook with one empty sheet, as Excel makes it.</summary>
        Public Function Add() As Workbook
            Dim Nuevo As New Workbook
            Abiertos.Add(Nuevo)
            Return Nuevo
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Libro As New XLWorkbook

        Public Sub New()
            Libro.Worksheets.Add("Hoja1")
        End Sub

        Public ReadOnly Property Sheets(ByVal Index As Integer) As Worksheet
            Get
                Return New Worksheet(Libro.Worksheet(Index))
            End Get
        End Property

        ''' <summary>Saves as .xlsx; like Excel, a name without extension gets ".xlsx" and a name without folder
        ''' goes to the user's documents folder.</summary>
        Public Sub SaveAs(ByVal Filename As String)
            If Path.GetExtension(Filename) = "" Then Filename &= ".xlsx"
            Libro.SaveAs(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), Filename))
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly Hoja As IXLWorksheet

        Friend Sub New(ByVal Hoja As IXLWorksheet)
            Me.Hoja = Hoja
        End Sub

        Public WriteOnly Property Cells(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Object
            Set(ByVal value As Object)
                Hoja.Cell(RowIndex, ColumnIndex).Value = value
            End Set
        End Property
    End Class

End Namespace
