''' <summary>
''' Edits the item lines stored in CARGO_1 under the code in lblCodigo, and saves them back. The
''' grid columns hold code (0), description (2), quantity (3), price (4), G/E mark (5), discount
''' percent (6), net with tax (7), tax percent (8) and the TIPO_PRO value (9). Loading runs Load →
''' ConectADO → Limpiar → BusCarga → CalTotaliza. Enter in the grid is handled in ProcessCmdKey,
''' which moves the cursor column by column, looks codes up in Producto, validates entries and
''' recalculates the totals. The Producto lookup leaves stock and tax flags in the class fields, and
''' the quantity and price steps read them later. Saving deletes and re-inserts the CARGO_1 lines in
''' one transaction, and every query goes through CrearComando on the shared Cn and Rs.
''' </summary>
Public Class frmItemFacCred
    ''' <summary>
    ''' Stock left for the product looked up last in column 0: CAN_EXIS minus CAN_RESE, or 0 when
    ''' the code was not found. The quantity check in column 3 compares against it, whichever row is
    ''' being edited.
    ''' </summary>
    Private xValueExis As Double
    ''' <summary>
    ''' INVENTARIO of the last looked-up product; only the value "I" turns on the stock checks at
    ''' lookup and at quantity entry.
    ''' </summary>
    Private xValueInve As String
    ''' <summary>
    ''' CAN_RESE of the last looked-up product, 0 when null; it is subtracted from CAN_EXIS to give
    ''' xValueExis.
    ''' </summary>
    Private xCelCanRes As Double

    ''' <summary>
    ''' VTAS_GRAV of the last looked-up product: "S" marks the row G and allows the tax-inclusive
    ''' price conversion in column 4, "N" marks it E and clears its tax percent, and it is Nothing
    ''' when the code was not found.
    ''' </summary>
    Private xValueExFi As String
    ''' <summary>
    ''' Catalogue PVP_ARTI of the last looked-up product; a typed price equal to it is kept as is in
    ''' column 4, and a different one may be converted.
    ''' </summary>
    Private xCelPrecio_bd As Double

    ''' <summary>
    ''' Builds a command on the shared Cn whose ? placeholders are bound by position to aValores, in
    ''' order, each as a Unicode text input parameter. Nothing is sent as an empty string, and the
    ''' parameter size is kept at least 1 so an empty value still gets a positive size.
    ''' </summary>
    Private Function CrearComando(ByVal sSql As String, ByVal ParamArray aValores() As String) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandText = sSql
        For Each sValor As String In aValores
            Dim sTexto As String = If(sValor, "")
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, sTexto.Length), sTexto))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Rebuilds all five totals from the grid rather than adjusting them, so it can be called after
    ''' any change. Per row: gross = qty × price, discount = gross × column 6 / 100, net = gross −
    ''' discount. Example: qty 2, price 50, 10% discount, 16% tax gives discount 10, net 90, tax
    ''' 14.40. Empty cells convert to 0.
    ''' </summary>
    Public Sub CalTotaliza()
        DataGridView1.Focus()

        Dim nCurrentCell As DataGridViewCell = DataGridView1.CurrentCell

        Dim i As DataGridViewRow

        Dim nCelDcto As Double
        Dim nCelCanArt As Double
        Dim nCelImpuesto As Double
        Dim nCelPrecio As Double

        Dim nTotalDcto As Double
        Dim nTotalExento As Double
        Dim nTotalGravable As Double
        Dim nTotalImpuesto As Double
        Try
            For Each i In DataGridView1.Rows
                nCelDcto = Convert.ToDouble(i.Cells(6).Value)
                nCelImpuesto = Convert.ToDouble(i.Cells(8).Value)

                nCelCanArt = Convert.ToDouble(i.Cells(3).Value)
                nCelPrecio = Convert.ToDouble(i.Cells(4).Value)


                ' From here nCelCanArt holds the line amount, not the quantity: first the gross,
                ' then the net after discount.
                nCelCanArt = nCelCanArt * nCelPrecio

                nCelDcto = nCelCanArt * nCelDcto / 100

                nCelCanArt = nCelCanArt - nCelDcto

                ' Rows with no tax percent, including empty rows, fall on the exempt side; a row
                ' with no price adds 0.
                If nCelImpuesto = 0 Then
                    'exento

                    nTotalExento = nTotalExento + nCelCanArt

                Else
                    ' Tax is rounded per row before summing, so the total tax can differ by cents
                    ' from taxing the summed taxable amount once.
                    If nCelImpuesto <> 0 Then
                        'gravable

                        nTotalImpuesto = nTotalImpuesto + CDbl(Math.Round(nCelCanArt * nCelImpuesto / 100, 2))
                        nTotalGravable = nTotalGravable + nCelCanArt
                    End If
                End If

                nTotalDcto = nTotalDcto + nCelDcto

            Next

            txtExento.Text = FormatNumber(nTotalExento, 2)
            txtDescuento.Text = FormatNumber(nTotalDcto, 2)
            txtImpuesto.Text = FormatNumber(nTotalImpuesto, 2)
            txtGravable.Text = FormatNumber(nTotalGravable, 2)

            ' The total is exempt + taxable + tax; the discount is already out of both bases and
            ' is shown only for information. With the example above: 90 + 14.40 = 104.40.
            txtTotal.Text = FormatNumber(nTotalExento + nTotalGravable + nTotalImpuesto, 2)
        Catch ex As Exception
            ' A failed conversion, such as text in a numeric cell, stops the loop before any box
            ' is written, so all five boxes keep their previous values.
            MessageBox.Show(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Prepares the grid for a pick from the product search form. It adds one blank row, puts the
    ''' cursor on column 0 of the row that was current, sets FormAct to 4 and opens frmconsultaInv
    ''' modeless, so this method returns at once.
    ''' </summary>
    Public Sub BusInv()
        Try
            DataGridView1.Focus()
            ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
            If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)

            Dim nCurrentCell As DataGridViewCell = DataGridView1.CurrentCell
            ' The row index is taken before the add, so the cursor goes back to that row and not
            ' to the one just added.
            Dim nRowIndex As Integer = nCurrentCell.RowIndex

            DataGridView1.Rows.Add(1)

            Globalvariables.FormAct = 4

            nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(0)
            DataGridView1.CurrentCell = nCurrentCell

            DataGridView1.Focus()

            frmconsultaInv.Show()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Appends one grid row per CARGO_1 record whose CODIGO equals lblCodigo.Text. Stored fields
    ''' are copied into columns 0, 2, 3, 4, 6, 8 and 9, with nulls left as empty cells; column 7 is
    ''' computed, then the totals are refreshed. It only appends, so callers clear the grid first,
    ''' as Limpiar does.
    ''' </summary>
    Public Sub BusCarga()

        DataGridView1.Focus()

        Dim nCurrentCell As DataGridViewCell = DataGridView1.CurrentCell

        Dim CanArt As Double
        Dim PvPDcto As Double
        Dim Precio As Double
        Dim Impuesto As Double

        Dim nPvPDcto As Double
        Dim nPvPNeto As Double
        Dim nPrecio_bd As Double

        Dim nRows As Integer

        Dim xNumRegistros As Integer = 0
        Try
            With Rs
                ' Rs is shared. It has to be closed before the next Open, and it is closed
                ' after the last record or when an error ends the load.
                .Open(CrearComando("SELECT *FROM CARGO_1 where CODIGO = ?", lblCodigo.Text))
                Do While Not .EOF

                    ' Rows.Add returns the index of the new row, which every cell assignment for
                    ' this record uses.
                    nRows = DataGridView1.Rows.Add(1)
                    If Not IsDBNull(.Fields("COD_ARTI").Value) Then
                        DataGridView1.Rows(nRows).Cells(0).Value = .Fields("COD_ARTI").Value
                    Else
                        DataGridView1.Rows(nRows).Cells(0).Value = Nothing
                    End If

                    If Not IsDBNull(.Fields("DES_ARTI").Value) Then
                        DataGridView1.Rows(nRows).Cells(2).Value = .Fields("DES_ARTI").Value
                    Else
                        DataGridView1.Rows(nRows).Cells(2).Value = Nothing
                    End If

                    If Not IsDBNull(.Fields("CAN_ARTI").Value) Then
                        DataGridView1.Rows(nRows).Cells(3).Value = .Fields("CAN_ARTI").Value
                    Else
                        DataGridView1.Rows(nRows).Cells(3).Value = Nothing
                    End If

                    If Not IsDBNull(.Fields("PVP_ARTI").Value) Then
                        DataGridView1.Rows(nRows).Cells(4).Value = .Fields("PVP_ARTI").Value
                    Else
                        DataGridView1.Rows(nRows).Cells(4).Value = Nothing
                    End If

                    If Not IsDBNull(.Fields("P_DESC").Value) Then
                        DataGridView1.Rows(nRows).Cells(6).Value = .Fields("P_DESC").Value
                    Else
                        DataGridView1.Rows(nRows).Cells(6).Value = Nothing
                    End If

                    If Not IsDBNull(.Fields("P_IMPUESTO").Value) Then
                        DataGridView1.Rows(nRows).Cells(8).Value = .Fields("P_IMPUESTO").Value
                    Else
                        DataGridView1.Rows(nRows).Cells(8).Value = Nothing
                    End If

                    If Not IsDBNull(.Fields("TIPO_PRO").Value) Then
                        DataGridView1.Rows(nRows).Cells(9).Value = .Fields("TIPO_PRO").Value
                    Else
                        DataGridView1.Rows(nRows).Cells(9).Value = Nothing
                    End If

                    ' These four fields are read without a null check. A null makes the assignment
                    ' to Double throw, which ends the load through the Catch and leaves the rows
                    ' read so far in the grid.
                    CanArt = .Fields("CAN_ARTI").Value
                    PvPDcto = .Fields("P_DESC").Value

                    Precio = .Fields("PVP_ARTI").Value

                    Impuesto = .Fields("P_IMPUESTO").Value

                    ' Column 7 is the net line amount with tax, rounded to 2 decimals: (qty ×
                    ' price − discount) × (1 + tax / 100). Example: qty 3, price 10, 5% discount,
                    ' 12% tax gives 30 − 1.50 = 28.50, plus 3.42 tax = 31.92. ProcessCmdKey uses
                    ' the same formula for column 6.
                    nPvPDcto = CanArt * Precio
                    nPvPDcto = nPvPDcto * PvPDcto / 100

                    nPvPNeto = CanArt * Precio
                    nPvPNeto = nPvPNeto - nPvPDcto

                    nPrecio_bd = Impuesto

                    nPrecio_bd = nPvPNeto * nPrecio_bd / 100

                    nPvPNeto = Math.Round(nPvPNeto + nPrecio_bd, 2)

                    DataGridView1.Rows(nRows).Cells(7).Value = nPvPNeto

                    .MoveNext()
                Loop

                .Close()
            End With

            CalTotaliza()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            ' Rs is closed only when open, since the error may have come before Open succeeded or
            ' after Close ran.
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Resets the form to what is stored: empties the grid and the total boxes, then reloads the
    ''' lines for lblCodigo through BusCarga, which recomputes the totals when the load completes.
    ''' </summary>
    Public Sub Limpiar()

        DataGridView1.Rows.Clear()

        txtTotal.Text = Nothing

        txtDescuento.Text = Nothing
        txtExento.Text = Nothing
        txtGravable.Text = Nothing
        txtImpuesto.Text = Nothing

        BusCarga()
    End Sub


    ''' <summary>
    ''' Delete removes the current line only when the grid has focus and is not editing a cell, so
    ''' Delete inside a cell still edits text. The uncommitted new row is never removed, and the
    ''' totals are recomputed afterwards.
    ''' </summary>
    Private Sub frmItemFacCred_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Delete AndAlso DataGridView1.Focused AndAlso Not DataGridView1.IsCurrentCellInEditMode AndAlso DataGridView1.CurrentRow IsNot Nothing AndAlso Not DataGridView1.CurrentRow.IsNewRow Then
            DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
            CalTotaliza()
        End If
    End Sub

    ''' <summary>
    ''' ConectADO runs before Limpiar, whose load reads CARGO_1 through Cn and Rs.
    ''' </summary>
    Private Sub frmItemFacCred_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub

    ''' <summary>
    ''' Takes over Enter in the grid to drive data entry column by column. Each handled column picks
    ''' the next current cell and validates or looks up data, and the method ends by recalculating
    ''' the totals. Enter is handled when the grid has focus or a cell is being edited; all other
    ''' keys go to the base class. Returning True consumes Enter even after an error, so the grid's
    ''' own Enter move never happens.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try

            ' Selection mode is set again on every command key, before the filters below.
            DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect

            If Not DataGridView1.Focused AndAlso Not DataGridView1.IsCurrentCellInEditMode Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            If Not (keyData = Keys.Enter) Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If

            Dim nCurrentCell As DataGridViewCell = DataGridView1.CurrentCell


            Dim nColumnIndex As Integer = nCurrentCell.ColumnIndex
            Dim nRowIndex As Integer = nCurrentCell.RowIndex

            Dim nCanArt As Double
            Dim nPvpArti As String
            Dim nDBCantExis As Double
            Dim nDBIpuesto As String

            Dim nCodArticulo As String

            ' Enter on the last column wraps to column 0 of the next row, or to column 0 of row 0
            ' from the last row.
            If nColumnIndex = DataGridView1.Columns.Count - 1 Then 'codigo de articulo
                If nRowIndex = DataGridView1.Rows.Count - 1 Then
                    nCurrentCell = DataGridView1.Rows(0).Cells(0)
                Else
                    nCurrentCell = DataGridView1.Rows(nRowIndex + 1).Cells(0)
                End If
            ElseIf nColumnIndex = 0 Then
                ' Column 0 holds the product code. The cursor first moves to column 1, then the
                ' lookup picks the final cell: column 3 on success, back to column 0 after any
                ' rejection.
                nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(nColumnIndex + 1) 'descri articulo

                DataGridView1.CurrentCell = nCurrentCell

                nCodArticulo = Convert.ToString(DataGridView1.Rows(nRowIndex).Cells(nColumnIndex).Value)


                Dim Existe As Boolean

                Existe = True

                Dim nSuCodArti As Long = 0
                Dim nCodArti As String

                ' Duplicate check: nSuCodArti counts rows so that the edited row is skipped, and
                ' any other row with the same code sets Existe to False. An empty code also
                ' matches any other row whose code is empty.
                For Each nFila As DataGridViewRow In DataGridView1.Rows

                    If Not nRowIndex = nSuCodArti Then
                        nCodArti = Convert.ToString(nFila.Cells(0).Value)

                        If nCodArti = nCodArticulo Then
                            Existe = False
                        End If


                    End If
                    nSuCodArti = nSuCodArti + 1
                Next

                Dim Existae As Boolean
                Dim nPrecio As String
                Dim nSTa_inv As String

                With Rs
                    .Open(CrearComando("Select *From Producto Where Cod_arti = ?", nCodArticulo))
                    ' On a hit, the row gets the description, CAN_VTAS as quantity, the price, the
                    ' tax percent and column 9. The class fields get the stock and tax flags that
                    ' the later steps read.
                    If Not .EOF Then

                        Existae = True
                        If Not IsDBNull(.Fields("PVP_ARTI").Value) Then
                            nPrecio = .Fields("PVP_ARTI").Value
                        Else
                            nPrecio = Nothing
                        End If
                        If Not IsDBNull(.Fields("CAN_EXIS").Value) Then
                            nCanArt = .Fields("CAN_EXIS").Value
                        Else
                            nCanArt = 0
                        End If
                        If Not IsDBNull(.Fields("CAN_RESE").Value) Then
                            xCelCanRes = .Fields("CAN_RESE").Value
                        Else
                            xCelCanRes = 0
                        End If


                        If Not IsDBNull(.Fields("STA_INV").Value) Then
                            nSTa_inv = .Fields("STA_INV").Value
                        Else
                            nSTa_inv = Nothing
                        End If

                        If Not IsDBNull(.Fields("INVENTARIO").Value) Then
                            xValueInve = .Fields("INVENTARIO").Value
                        Else
                            xValueInve = Nothing
                        End If

                        If Not IsDBNull(.Fields("VTAS_GRAV").Value) Then
                            xValueExFi = .Fields("VTAS_GRAV").Value
                        Else
                            xValueExFi = Nothing
                        End If

                        If Not IsDBNull(.Fields("DES_Arti").Value) Then
                            DataGridView1.Rows(nRowIndex).Cells(2).Value = .Fields("DES_Arti").Value
                        Else
                            DataGridView1.Rows(nRowIndex).Cells(2).Value = Nothing
                        End If

                        If Not IsDBNull(.Fields("CAN_VTAS").Value) Then
                            DataGridView1.Rows(nRowIndex).Cells(3).Value = .Fields("CAN_VTAS").Value
                        Else
                            DataGridView1.Rows(nRowIndex).Cells(3).Value = Nothing
                        End If

                        DataGridView1.Rows(nRowIndex).Cells(4).Value = nPrecio

                        If Not IsDBNull(.Fields("IMPUESTO").Value) Then
                            DataGridView1.Rows(nRowIndex).Cells(8).Value = .Fields("IMPUESTO").Value
                        Else
                            DataGridView1.Rows(nRowIndex).Cells(8).Value = Nothing
                        End If

                        If Not IsDBNull(.Fields("TIPO_PRO").Value) Then
                            DataGridView1.Rows(nRowIndex).Cells(9).Value = .Fields("TIPO_PRO").Value
                        Else
                            DataGridView1.Rows(nRowIndex).Cells(9).Value = Nothing
                        End If

                        ' Available stock is existence minus reserved. Example: CAN_EXIS 10 and
                        ' CAN_RESE 4 give 6; a result of 0 or less triggers the stock message when
                        ' INVENTARIO is "I".
                        xValueExis = nCanArt - xCelCanRes

                    Else
                        ' A miss resets the fields, so neither the stock check nor the G/E marking
                        ' uses the previous product.
                        xValueExis = 0
                        xValueExFi = Nothing
                        xValueInve = Nothing

                        nSTa_inv = Nothing

                        Existae = False
                    End If
                    .Close()
                End With

                ' Kept for the price step in column 4, which compares the typed price against it.
                xCelPrecio_bd = nPrecio

                ' Any other VTAS_GRAV value leaves column 5 and the tax percent as loaded.
                If xValueExFi = "S" Then
                    DataGridView1.Rows(nRowIndex).Cells(5).Value = "G"

                ElseIf xValueExFi = "N" Then
                    DataGridView1.Rows(nRowIndex).Cells(8).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(5).Value = "E"
                End If

                ' Rejections are tried in order and only the first match applies: no stock,
                ' duplicate, unknown code, held (STA_INV "R"), then code 4999999. Each one clears
                ' columns 0 and 2 to 9 and returns to column 0. Code 4999999 skips the stock and
                ' hold checks but still reaches its own rejection unless an earlier one fires.
                If xValueInve = "I" And xValueExis <= 0 And Not nCodArticulo = "4999999" Then
                    MsgBox("La cantidad es superior a la existencia...", vbInformation)
                    DataGridView1.Rows(nRowIndex).Cells(0).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(2).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(3).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(4).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(5).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(6).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(7).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(8).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(9).Value = Nothing

                    nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(0)

                ElseIf Existe = False Then
                    MsgBox("Ya selecciono este producto con anterioridad...", vbInformation)

                    DataGridView1.Rows(nRowIndex).Cells(0).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(2).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(3).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(4).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(5).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(6).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(7).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(8).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(9).Value = Nothing

                    nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(0)
                ElseIf Existae = False Then
                    MsgBox("No Existe Código de Producto ó el campo esta en blanco...", vbInformation)

                    DataGridView1.Rows(nRowIndex).Cells(0).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(2).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(3).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(4).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(5).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(6).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(7).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(8).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(9).Value = Nothing

                    nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(0)

                ElseIf nSTa_inv = "R" And Not nCodArticulo = "4999999" Then
                    MsgBox("producto retenido por proceso de inventario...", vbInformation)

                    DataGridView1.Rows(nRowIndex).Cells(0).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(2).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(3).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(4).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(5).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(6).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(7).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(8).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(9).Value = Nothing

                    nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(0)
                ElseIf nCodArticulo = "4999999" Then
                    MsgBox("Código exclusivo para Orden de Trabajo...", vbInformation)

                    DataGridView1.Rows(nRowIndex).Cells(0).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(2).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(3).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(4).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(5).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(6).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(7).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(8).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(9).Value = Nothing

                    nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(0)

                Else
                    ' All checks passed, so the cursor moves on to column 3, the quantity.
                    nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(nColumnIndex + 3)
                End If

            ElseIf nColumnIndex = 3 Then 'qty articulo
                ' Column 3 is the quantity. It must be above 0 and, when INVENTARIO is "I", not
                ' above xValueExis; on failure the cursor stays on column 3.
                nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(nColumnIndex + 1)
                DataGridView1.CurrentCell = nCurrentCell

                nCanArt = Convert.ToDouble(DataGridView1.Rows(nRowIndex).Cells(3).Value)

                If nCanArt <= 0 Then
                    MsgBox("Cantidad debe ser superior a 0...", vbInformation)
                    nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(3)
                ElseIf nCanArt > xValueExis And xValueInve = "I" Then
                    MsgBox("La cantidad es superior a la existencia...", vbInformation)
                    nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(3)
                Else
                    nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(nColumnIndex + 1)
                End If
            ElseIf nColumnIndex = 4 Then 'precio articulo
                ' Column 4 is the price. The typed text goes through Funciones.CalPrecio first and
                ' is stored rounded to 2 decimals.
                nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(nColumnIndex + 1)
                DataGridView1.CurrentCell = nCurrentCell

                nPvpArti = Convert.ToString(DataGridView1.Rows(nRowIndex).Cells(nColumnIndex).Value)

                nPvpArti = Funciones.CalPrecio(nPvpArti)

                ' With sPVPMonImp "x", a typed price for a taxable product that differs from the
                ' catalogue price is taken as tax-inclusive at the rate in column 8. Example: at
                ' 16%, 116.00 / 1.16 = 100.00.
                If Globalvariables.sPVPMonImp = "x" And xValueExFi = "S" And Not xCelPrecio_bd = CDbl(nPvpArti) Then
                    Dim FactorImpuesto As Double

                    FactorImpuesto = 1 + Convert.ToDouble(DataGridView1.Rows(nRowIndex).Cells(8).Value) / 100
                    nPvpArti = CStr(CDbl(nPvpArti) / FactorImpuesto)

                    nPvpArti = Math.Round(Convert.ToDouble(nPvpArti), 2)

                End If
                ' Val reads the leading number of the text, so an empty value is stored as 0.
                DataGridView1.Rows(nRowIndex).Cells(nColumnIndex).Value = Math.Round(Val(nPvpArti), 2)


                ' Skips column 5, the G/E mark, and goes to the discount.
                nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(nColumnIndex + 2)


            ElseIf nColumnIndex = 5 Then
                ' Column 5 only advances to the discount column.
                nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(nColumnIndex + 1)

            ElseIf nColumnIndex = 6 Then

                ' Column 6 is the discount percent. Column 7 is recomputed with the same formula
                ' as in BusCarga, and a negative result rejects the discount.
                nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(nColumnIndex + 1) 'descto

                DataGridView1.CurrentCell = nCurrentCell

                Dim PvPDcto As Double
                Dim CanArt As Double
                Dim Precio As Double
                Dim Impuesto As Double

                Dim nPvPDcto As Double
                Dim nPvPNeto As Double
                Dim nPrecio_bd As Double

                PvPDcto = Convert.ToDouble(DataGridView1.Rows(nRowIndex).Cells(nColumnIndex).Value)

                CanArt = Convert.ToDouble(DataGridView1.Rows(nRowIndex).Cells(3).Value)
                Precio = Convert.ToDouble(DataGridView1.Rows(nRowIndex).Cells(4).Value)

                Impuesto = Convert.ToDouble(DataGridView1.Rows(nRowIndex).Cells(8).Value)

                nPvPDcto = CanArt * Precio
                nPvPDcto = nPvPDcto * PvPDcto / 100

                nPvPNeto = CanArt * Precio
                nPvPNeto = nPvPNeto - nPvPDcto

                nPrecio_bd = Impuesto

                nPrecio_bd = nPvPNeto * nPrecio_bd / 100

                nPvPNeto = Math.Round(nPvPNeto + nPrecio_bd, 2)

                DataGridView1.Rows(nRowIndex).Cells(7).Value = nPvPNeto
                ' Only a discount above 100% makes the net negative. Example: price 100, discount
                ' 120%, tax 16% gives (100 − 120) × 1.16 = −23.20.
                If nPvPNeto < 0 Then
                    MsgBox("Descuento Supera al precio de venta...", vbInformation)
                    DataGridView1.Rows(nRowIndex).Cells(6).Value = Nothing
                    DataGridView1.Rows(nRowIndex).Cells(7).Value = Nothing

                    nCurrentCell = DataGridView1.Rows(nRowIndex).Cells(6)
                Else
                    ' A valid discount ends the line and moves the cursor to column 0 of the
                    ' following row.
                    nCurrentCell = DataGridView1.Rows(nRowIndex + 1).Cells(0)
                End If
            End If
            ' Every handled branch sets the cursor here, after any earlier temporary move to the
            ' next column.
            DataGridView1.CurrentCell = nCurrentCell


            CalTotaliza()
        Catch ex As Exception
            ' An error skips the cursor move and the totals; the key is still consumed by the
            ' Return below.
            MsgBox(ex.Message)
        End Try
        Return True
    End Function


    ''' <summary>
    ''' The search button goes through BusInv, so each press also adds a blank row.
    ''' </summary>
    Private Sub btBusPro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBusPro.Click
        BusInv()


    End Sub

    ''' <summary>
    ''' Clicking a cell in column 1 opens the product search for that row; a click in any column
    ''' sets FormAct to 4.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim nCurrentCell As DataGridViewCell = DataGridView1.CurrentCell
        Dim nColumnIndex As Integer = nCurrentCell.ColumnIndex
        Dim nRowIndex As Integer = nCurrentCell.RowIndex

        Globalvariables.FormAct = 4

        If nColumnIndex = 1 Then
            BusInv()
        End If
    End Sub


    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


    ''' <summary>
    ''' Stores the grid as the lines of lblCodigo.Text in CARGO_1, refusing totals of 0 or less. For
    ''' each line it derives the gross, tax and discount amounts from the grid and takes the net
    ''' from column 7.
    ''' </summary>
    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        ' A grid with no priced lines totals 0.00 and is refused here as well.
        If Convert.ToDouble(txtTotal.Text) <= 0 Then
            MsgBox("Venta no aplica para montos negativos", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim CanArt As Double
        Dim PvPDcto As Double
        Dim Precio As Double
        Dim Impuesto As Double
        Dim Exento As Integer

        Dim nPvPBruto As Double
        Dim nPvPDcto As Double
        Dim nPvPNeto As Double
        Dim nPrecio_bd As Double

        Dim nCodArti As String
        Dim nDesArti As String
        Dim nIngresados As Integer

        Try
            ' Saving replaces the lines: every stored line for this code is deleted first, then
            ' each grid row is inserted. A failure partway rolls everything back, so the stored
            ' lines stay as they were.
            Cn.BeginTrans()
            CrearComando("DELETE FROM CARGO_1 WHERE CODIGO = ?", lblCodigo.Text).Execute()
            Dim rn As DataGridViewRow
            For Each rn In DataGridView1.Rows
                nCodArti = Convert.ToString(rn.Cells(0).Value)
                nDesArti = Convert.ToString(rn.Cells(2).Value)

                CanArt = Convert.ToDouble(rn.Cells(3).Value)
                Precio = Convert.ToDouble(rn.Cells(4).Value)

                PvPDcto = Convert.ToDouble(rn.Cells(6).Value)
                nPvPNeto = Convert.ToDouble(rn.Cells(7).Value)
                Impuesto = Convert.ToDouble(rn.Cells(8).Value)
                Exento = Convert.ToDouble(rn.Cells(9).Value)

                ' Tax and discount amounts are both taken on the gross. Example: qty 2, price 50,
                ' 16% tax, 10% discount gives PVP_BRUTO 100, B_IMPUESTO 16.00 and B_DESC 10.00,
                ' while PVP_NETO is column 7, 104.40.
                nPvPBruto = CanArt * Precio

                nPrecio_bd = nPvPBruto * Impuesto / 100
                nPvPDcto = nPvPBruto * PvPDcto / 100

                ' FormatNumber returns text that is converted back to Double, so each value is
                ' left rounded to 2 decimals before CStr.
                Precio = FormatNumber(Precio, 2)
                PvPDcto = FormatNumber(PvPDcto, 2)
                nPvPNeto = FormatNumber(nPvPNeto, 2)
                Impuesto = FormatNumber(Impuesto, 2)

                nPvPBruto = FormatNumber(nPvPBruto, 2)
                nPrecio_bd = FormatNumber(nPrecio_bd, 2)
                nPvPDcto = FormatNumber(nPvPDcto, 2)

                ' Comparing a String to Nothing is also true for an empty string, so rows with a
                ' blank code are skipped.
                If Not nCodArti = Nothing Then


                    ' Values are bound in the order of the column list; numbers and the date are
                    ' sent as strings made by CStr in the current culture.
                    CrearComando("Insert into cargo_1" & _
                               " " & _
                               "(CODIGO,COD_SUC,COD_ARTI,CAN_ARTI,PVP_ARTI,P_IMPUESTO,B_IMPUESTO,B_DESC,P_DESC,PVP_BRUTO,PVP_NETO,FECHREG,DES_ARTI)" & _
                               " values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                               lblCodigo.Text, Globalvariables.innCod_Suc, nCodArti, CStr(CanArt), CStr(Precio), CStr(Impuesto), CStr(nPrecio_bd), CStr(nPvPDcto), CStr(PvPDcto), CStr(nPvPBruto), CStr(nPvPNeto), CStr(Today), nDesArti).Execute()

                    nIngresados += 1

                End If
            Next
            ' The commit comes only after every row has been inserted.
            Cn.CommitTrans()
            ' One message per stored line, shown once the transaction is closed.
            For i As Integer = 1 To nIngresados
                MsgBox("Registro ingresado satisfactoriamente", vbInformation)
            Next
        Catch e1 As Exception
            ' The confirmation messages are never reached on this path.
            Cn.RollbackTrans()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

End Class
