' Builds an empty Excel template: a new workbook gets eight column headings in the first row of
' its first sheet, the user chooses a file name in a save dialog, and the workbook is saved there
' before Excel is closed. Any failure, including one raised by Excel automation, is shown in a
' message box.
Option Explicit On

Imports Microsoft.Office.Interop.Excel

Module plantilla
    Public Sub crearplantilla()
        Try
            Dim _excel As New Microsoft.Office.Interop.Excel.Application
            Dim _workbook As Microsoft.Office.Interop.Excel.Workbook

            Dim fichero As New SaveFileDialog()
            _workbook = _excel.Workbooks.Add

            ' Cells are addressed as (row, column) starting at 1, so these fill A1 through H1.
            _workbook.Sheets(1).cells(1, 1) = "Código"
            _workbook.Sheets(1).cells(1, 2) = "Descripción"
            _workbook.Sheets(1).cells(1, 3) = "Cantidad"
            _workbook.Sheets(1).cells(1, 4) = "Costo"
            _workbook.Sheets(1).cells(1, 5) = "Exp (G/E)"
            _workbook.Sheets(1).cells(1, 6) = "Impuesto"
            _workbook.Sheets(1).cells(1, 7) = "Descuento"
            _workbook.Sheets(1).cells(1, 8) = "Total"

            fichero.DefaultExt = "*.xlsx"
            fichero.FileName = "Registros"
            fichero.Filter = "Archivos de Excel (*.xlsx)|*.xlsx"
            fichero.ShowDialog()
            ' The path is the dialog's FileName, which starts as Registros.
            _workbook.SaveAs(fichero.FileName)
            ' Quit closes the Excel instance started by New Application before the references are
            ' cleared.
            _excel.Quit()
            _workbook = Nothing
            _excel = Nothing
        Catch excepcion As Exception
            MessageBox.Show(Err.Description)
            Exit Sub
        End Try
    End Sub

End Module
