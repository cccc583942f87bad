Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet

''' <summary>
''' Reads the goods-receipt template that plantilla.crearplantilla writes back into a grid.
''' </summary>
Module Importar

    ''' <summary>
    ''' Asks for an .xlsx and loads its first sheet into grilla: the first row gives the column
    ''' headers, each later row one grid row. Numeric cells arrive as numbers, the rest as text.
    ''' The grid is emptied first, so a cancelled dialog leaves it without columns.
    ''' </summary>
    Public Sub importarExcel(ByVal grilla As DataGridView)
        grilla.Rows.Clear()
        grilla.Columns.Clear()
        Dim fichero As New OpenFileDialog()
        fichero.Filter = "Archivos de Excel (*.xlsx)|*.xlsx"
        fichero.Title = "Importar entrada de mercancía"
        If fichero.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            Using libro As SpreadsheetDocument = SpreadsheetDocument.Open(fichero.FileName, False)
                Dim parteLibro As WorkbookPart = libro.WorkbookPart
                Dim primera As Sheet = parteLibro.Workbook.Sheets.Elements(Of Sheet)().First()
                Dim hoja As WorksheetPart = CType(parteLibro.GetPartById(primera.Id.Value), WorksheetPart)
                Dim textos As SharedStringTable = Nothing
                If parteLibro.SharedStringTablePart IsNot Nothing Then textos = parteLibro.SharedStringTablePart.SharedStringTable

                Dim encabezado As Boolean = True
                For Each fila As Row In hoja.Worksheet.Descendants(Of Row)()
                    Dim valores As New Dictionary(Of Integer, Object)
                    For Each celda As Cell In fila.Elements(Of Cell)()
                        valores(Columna(celda.CellReference.Value)) = Valor(celda, textos)
                    Next
                    If encabezado Then
                        ' Header cells in column order; a gap keeps its place with an empty title.
                        Dim ultima As Integer = If(valores.Count = 0, -1, valores.Keys.Max())
                        For i As Integer = 0 To ultima
                            Dim titulo As String = If(valores.ContainsKey(i), Convert.ToString(valores(i)), "")
                            grilla.Columns.Add("Col" & i, titulo)
                        Next
                        encabezado = False
                    ElseIf valores.Count > 0 Then
                        Dim n As Integer = grilla.Rows.Add()
                        For Each par As KeyValuePair(Of Integer, Object) In valores
                            If par.Key < grilla.Columns.Count Then grilla.Rows(n).Cells(par.Key).Value = par.Value
                        Next
                    End If
                Next
            End Using
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Zero-based column of a cell reference: "A1" gives 0, "H1" gives 7, "AA3" gives 26.
    ''' </summary>
    Private Function Columna(ByVal referencia As String) As Integer
        Dim n As Integer = 0
        For Each c As Char In referencia
            If Not Char.IsLetter(c) Then Exit For
            n = n * 26 + (AscW(Char.ToUpperInvariant(c)) - AscW("A"c) + 1)
        Next
        Return n - 1
    End Function

    Private Function Valor(ByVal celda As Cell, ByVal textos As SharedStringTable) As Object
        If celda.DataType IsNot Nothing Then
            If celda.DataType.Value = CellValues.SharedString Then
                Return textos.ElementAt(Integer.Parse(celda.CellValue.Text)).InnerText
            ElseIf celda.DataType.Value = CellValues.InlineString Then
                Return celda.InlineString.InnerText
            ElseIf celda.DataType.Value = CellValues.String Or celda.DataType.Value = CellValues.Boolean Then
                Return If(celda.CellValue Is Nothing, "", celda.CellValue.Text)
            End If
        End If
        If celda.CellValue Is Nothing Then Return Nothing
        ' Stored numbers use the invariant form ("12.5") whatever the culture.
        Dim numero As Double
        If Double.TryParse(celda.CellValue.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, numero) Then Return numero
        Return celda.CellValue.Text
    End Function

End Module
