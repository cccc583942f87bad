' Handles the quote form's item grid and its buttons. ProcessCmdKey takes over Enter inside
' DataGridView1 and moves the cursor along the row. A code in column 0 is looked up in Producto
' and fills description, quantity, price, taxable flag and tax. Column 3 checks the quantity
' against free stock, column 4 rewrites the price, and column 6 takes a percent discount. After
' each accepted step it recomputes the row total in column 7 and calls CalTotaliza. The lookups
' share the form-level recordset Rs and connection Cn. Fields such as xValueExis, xValueInve,
' xValueExFi and xCelPrecio_bd carry values from the code step to later steps on the same row. The
' code step reads xTipoMenda as cmbMoneda last set it. The other handlers send buttons and Enter
' keys to client, product and quote searches, saving, printing and clearing.
Imports System.Data.SqlClient
Imports ADODB
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Partial Public Class frmpresupuesto
    Inherits System.Windows.Forms.Form

    '========================================================================
    'Botones
    '========================================================================
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim xCel, xPvp As String
        ' xRep stays False unless a branch accepts the row's input; only then are column 7 and the
        ' form totals recomputed at the end.
        Dim xRep As Boolean = False
        Dim xEstado As String
        Dim xExis As Boolean

        Dim xCanpre, xImpuAdi, xCantidad, xTaxAdici, xdes, xCala As Double
        Dim IvaPorce As Double
        Try

            ' Runs for every key the form processes, before the grid itself sees it.
            DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            ' While a cell is being edited the focus sits on the editing control, not the grid, so
            ' edit mode is checked as well as Focused; keys pressed outside the grid go to the
            ' base handler unchanged.
            If DataGridView1.Focused = False And DataGridView1.IsCurrentCellInEditMode = False Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            ' Only Enter is taken over; every other key keeps its normal grid behaviour.
            If Not keyData = Keys.Enter Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If

            ' MiCelda is the cell that gets focus at the end; each branch below reassigns it, so
            ' Enter moves along the row instead of down the column.
            Dim MiCelda As DataGridViewCell = DataGridView1.CurrentCell
            Dim index_col As Integer = MiCelda.ColumnIndex
            Dim index_fil As Integer = MiCelda.RowIndex

            ' On the last column Enter wraps to the first cell of the next row, or from the last
            ' row to the top-left cell, with no lookup or total.
            If index_col = DataGridView1.Columns.Count - 1 Then  'si es ultimo boton
                If index_fil = DataGridView1.Rows.Count - 1 Then ' si es última fila
                    MiCelda = DataGridView1.Rows(0).Cells(0) 'le paso el foco a la primera celda
                Else 'si no es última fila
                    MiCelda = DataGridView1.Rows(index_fil + 1).Cells(0)
                End If
            Else
                ' Column 0 holds the product code; focus moves to column 1 first, and some
                ' rejections below send it back to column 0.
                If index_col = 0 Then
                    MiCelda = DataGridView1.Rows(index_fil).Cells(index_col + 1)
                    DataGridView1.CurrentCell = MiCelda 'le doy el foco a la celda
                    Dim xXCodigo As String
                    xXCodigo = Convert.ToString(DataGridView1.Rows(index_fil).Cells(index_col).Value)
                    Dim lExisCodigo As Boolean = True
                    Dim xLineaCod As New Long
                    ' xLineaCod counts rows from 0 so the current row is skipped; any other row
                    ' with the same code text marks the code as repeated. Example: code A1 in rows
                    ' 0 and 2, editing row 2 finds row 0 and sets lExisCodigo False.
                    For Each xrow As DataGridViewRow In DataGridView1.Rows 'buscar coincidencias
                        If Not index_fil = xLineaCod Then
                            xCel = Convert.ToString(xrow.Cells(0).Value)
                            If xCel = xXCodigo Then
                                lExisCodigo = False
                            End If
                        End If
                        xLineaCod += 1
                    Next
                    ' Only the code NA opens the description cell for typing; any other code keeps
                    ' it locked to the catalogue text.
                    If xXCodigo = "NA" Then
                        DataGridView1.Rows(index_fil).Cells(2).ReadOnly = False
                    ElseIf Not xXCodigo = "NA" Then
                        DataGridView1.Rows(index_fil).Cells(2).ReadOnly = True
                    End If

                    ' Single quotes in the code are doubled before it is placed inside the SQL
                    ' literal.
                    Rs.Open("Select *From Producto Where Cod_arti = '" & Replace(xXCodigo, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    ' Null fields fall back to Nothing or 0, so a product with missing data still
                    ' loads; xCelCanRes, xValueInve and xValueExFi are form fields that later
                    ' steps read again.
                    If Not Rs.EOF Then
                        xExis = True
                        If Not IsDBNull(Rs.Fields("PVP_ARTI").Value) Then
                            xPvp = Rs.Fields("PVP_ARTI").Value
                        Else
                            xPvp = Nothing
                        End If
                        If Not IsDBNull(Rs.Fields("CAN_EXIS").Value) Then
                            xCanpre = Rs.Fields("CAN_EXIS").Value
                        Else
                            xCanpre = 0
                        End If
                        If Not IsDBNull(Rs.Fields("CAN_RESE").Value) Then
                            xCelCanRes = Rs.Fields("CAN_RESE").Value
                        Else
                            xCelCanRes = 0
                        End If
                        If Not IsDBNull(Rs.Fields("STA_INV").Value) Then
                            xEstado = Rs.Fields("STA_INV").Value
                        Else
                            xEstado = Nothing
                        End If
                        If Not IsDBNull(Rs.Fields("INVENTARIO").Value) Then
                            xValueInve = Rs.Fields("INVENTARIO").Value
                        Else
                            xValueInve = Nothing
                        End If
                        If Not IsDBNull(Rs.Fields("VTAS_GRAV").Value) Then
                            xValueExFi = Rs.Fields("VTAS_GRAV").Value
                        Else
                            xValueExFi = Nothing
                        End If
                        If Not IsDBNull(Rs.Fields("DES_Arti").Value) Then
                            DataGridView1.Rows(index_fil).Cells(2).Value = Rs.Fields("DES_Arti").Value
                        Else
                            DataGridView1.Rows(index_fil).Cells(2).Value = Nothing
                        End If
                        If Not IsDBNull(Rs.Fields("CAN_VTAS").Value) Then
                            DataGridView1.Rows(index_fil).Cells(3).Value = Rs.Fields("CAN_VTAS").Value
                        Else
                            DataGridView1.Rows(index_fil).Cells(3).Value = Nothing
                        End If

                        ' Converts the stored price with xTasaVigen only when the stored currency
                        ' differs from the selected one: sPVP_MonEXT "x" marks prices stored in the
                        ' foreign currency, xTipoMenda "x" the local one. Example: 100 with a rate
                        ' of 4 becomes 25 when divided, or 400 when multiplied.
                        If sPVP_MonEXT = "" Then
                            If xTipoMenda = "x" Then
                                xPvp = xPvp
                            Else
                                xPvp = Convert.ToDouble(xPvp) / xTasaVigen
                            End If
                        ElseIf sPVP_MonEXT = "x" Then
                            If xTipoMenda = "x" Then
                                xPvp = Convert.ToDouble(xPvp) * xTasaVigen
                            Else
                                xPvp = xPvp
                            End If
                        End If
                        'calcula si el costo lleva impuesto, lo sustrae y lo divide para mostrarlo si es iva incluido
                        If sPVPMonImp = "x" And xValueExFi = "S" Then
                            ' Prices stored with tax included on taxable items are divided by one
                            ' plus the rate. Example: Impuesto 12 gives 1.12, and 224 becomes 200
                            ' after rounding to two decimals.
                            IvaPorce = (Rs.Fields("Impuesto").Value / 100) + 1  'calcula el porcentaje para el impuesto
                            xPvp = xPvp / IvaPorce  'divide el PVP total por el impuesto
                            xPvp = Math.Round(Convert.ToDouble(xPvp), 2)
                        End If

                        ' Column 4 gets the price after the currency and tax adjustments, column 8
                        ' the tax rate and column 9 the product type.
                        DataGridView1.Rows(index_fil).Cells(4).Value = xPvp
                        If Not IsDBNull(Rs.Fields("IMPUESTO").Value) Then
                            DataGridView1.Rows(index_fil).Cells(8).Value = Rs.Fields("IMPUESTO").Value
                        Else
                            DataGridView1.Rows(index_fil).Cells(8).Value = Nothing
                        End If
                        If Not IsDBNull(Rs.Fields("TIPO_PRO").Value) Then
                            DataGridView1.Rows(index_fil).Cells(9).Value = Rs.Fields("TIPO_PRO").Value
                        Else
                            DataGridView1.Rows(index_fil).Cells(9).Value = Nothing
                        End If
                        ' Free stock is existence minus reserved. Example: 10 on hand and 3
                        ' reserved leaves 7.
                        xValueExis = xCanpre - xCelCanRes
                    Else
                        ' An unknown code resets the shared fields, so values from an earlier
                        ' lookup do not carry into the checks below.
                        xValueExis = 0
                        xValueExFi = Nothing
                        xValueInve = Nothing
                        xEstado = Nothing
                        xExis = False
                    End If

                    ' The recordset is closed before any message box, so the next Open on Rs finds
                    ' it closed.
                    Rs.Close()

                    ' The adjusted price is kept so the column 4 step can tell an untouched price
                    ' from one typed by hand.
                    xCelPrecio_bd = xPvp 'Del producto 
                    ' S marks the row taxable (G in column 5). N marks it exempt (E) and clears
                    ' the tax rate, so the row total adds no tax.
                    If xValueExFi = "S" Then
                        DataGridView1.Rows(index_fil).Cells(5).Value = "G"
                    ElseIf xValueExFi = "N" Then
                        DataGridView1.Rows(index_fil).Cells(8).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(5).Value = "E"
                    End If
                    ' The tests run in order and the first match wins: no free stock on an
                    ' inventoried item, a repeated code, an unknown code, a held product, then the
                    ' code 4999999. Each rejection blanks every cell but column 1 and leaves xRep
                    ' False. The first three return focus to column 0; the last two leave it on
                    ' column 1. The code 4999999 passes the stock and hold tests but is still
                    ' rejected further down.
                    If xValueInve = "I" And xValueExis <= 0 And Not xXCodigo = "4999999" Then
                        MsgBox("La cantidad es superior a la existencia...", MsgBoxStyle.Information)
                        DataGridView1.Rows(index_fil).Cells(0).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(2).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(3).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(4).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(5).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(6).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(7).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(8).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(9).Value = Nothing
                        MiCelda = DataGridView1.Rows(index_fil).Cells(0)
                        xRep = False
                    ElseIf lExisCodigo = False Then
                        MsgBox("Ya selecciono este producto con anterioridad...", MsgBoxStyle.Information)
                        DataGridView1.Rows(index_fil).Cells(0).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(2).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(3).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(4).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(5).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(6).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(7).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(8).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(9).Value = Nothing
                        MiCelda = DataGridView1.Rows(index_fil).Cells(0)
                        xRep = False
                    ElseIf xExis = False Then
                        ' With sTaller set to x, an unknown code is accepted as a free-text line.
                        ' The description becomes editable and gets focus, and the tax rate comes
                        ' from the IVA row of type G.
                        If sTaller = "x" Then
                            MiCelda = DataGridView1.Rows(index_fil).Cells(2)
                            DataGridView1.Rows(index_fil).Cells(2).ReadOnly = False
                            ' xdes takes the discount percent already in column 6, so the total at
                            ' the end uses it.
                            xdes = Convert.ToDouble(DataGridView1.Rows(index_fil).Cells(6).Value)
                            ' Once an item line is accepted the currency combo is disabled;
                            ' nothing in this method enables it again.
                            If cmbMoneda.Enabled = True Then cmbMoneda.Enabled = False
                            '=====================================
                            'Cargar el iva de grabado para el Código
                            '======================================
                            If xValueInve = "S" Then DataGridView1.Rows(index_fil).DefaultCellStyle.ForeColor = Color.Red
                            Rs.Open("Select *From IVA Where TIPO = 'G'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            If Not Rs.EOF Then
                                If Not IsDBNull(Rs.Fields("IMPUESTO").Value) Then DataGridView1.Rows(index_fil).Cells(8).Value = Rs.Fields("IMPUESTO").Value

                            End If
                            Rs.Close()
                            xRep = True
                        Else
                            MsgBox("No Existe Código de Producto ó el campo esta en blanco...", MsgBoxStyle.Information)
                            DataGridView1.Rows(index_fil).Cells(0).Value = Nothing
                            DataGridView1.Rows(index_fil).Cells(2).Value = Nothing
                            DataGridView1.Rows(index_fil).Cells(3).Value = Nothing
                            DataGridView1.Rows(index_fil).Cells(4).Value = Nothing
                            DataGridView1.Rows(index_fil).Cells(5).Value = Nothing
                            DataGridView1.Rows(index_fil).Cells(6).Value = Nothing
                            DataGridView1.Rows(index_fil).Cells(7).Value = Nothing
                            DataGridView1.Rows(index_fil).Cells(8).Value = Nothing
                            DataGridView1.Rows(index_fil).Cells(9).Value = Nothing
                            MiCelda = DataGridView1.Rows(index_fil).Cells(0)
                            xRep = False
                        End If
                    ElseIf xEstado = "R" And Not xXCodigo = "4999999" Then
                        MsgBox("producto retenido por proceso de inventario...", MsgBoxStyle.Information)
                        DataGridView1.Rows(index_fil).Cells(0).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(2).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(3).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(4).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(5).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(6).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(7).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(8).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(9).Value = Nothing
                        xRep = False
                    ElseIf xXCodigo = "4999999" Then
                        MsgBox("Código exclusivo para Orden de Trabajo...", MsgBoxStyle.Information)
                        DataGridView1.Rows(index_fil).Cells(0).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(2).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(3).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(4).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(5).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(6).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(7).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(8).Value = Nothing
                        DataGridView1.Rows(index_fil).Cells(9).Value = Nothing
                        xRep = False
                    Else
                        xdes = Convert.ToDouble(DataGridView1.Rows(index_fil).Cells(6).Value)
                        If cmbMoneda.Enabled = True Then cmbMoneda.Enabled = False
                        If xValueInve = "S" Then DataGridView1.Rows(index_fil).DefaultCellStyle.ForeColor = Color.Red
                        ' For an accepted known code, focus skips to column 3 (quantity), since
                        ' column 2 was filled from the catalogue.
                        MiCelda = DataGridView1.Rows(index_fil).Cells(index_col + 3)
                        xRep = True
                    End If

                ElseIf index_col = 2 Then
                    ' Enter on the description only moves to quantity, with no total.
                    MiCelda = DataGridView1.Rows(index_fil).Cells(index_col + 1)
                ElseIf index_col = 3 Then

                    ' Stock and the inventory flag are cleared and re-read for the row's code
                    ' before the quantity is checked.
                    xValueExis = 0
                    xValueInve = Nothing
                    If xValueExis = 0 Then
                        xCel = Convert.ToString(DataGridView1.Rows(index_fil).Cells(0).Value)
                        xCantidad = Convert.ToDouble(DataGridView1.Rows(index_fil).Cells(3).Value)
                        xdes = Convert.ToDouble(DataGridView1.Rows(index_fil).Cells(6).Value)
                        ' If the code is not found, xValueExis stays 0 and xValueInve stays
                        ' Nothing, so the stock test below cannot fire.
                        Rs.Open("Select *From Producto Where Cod_arti = '" & Replace(xCel, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        If Not Rs.EOF Then
                            If Not IsDBNull(Rs.Fields("CAN_EXIS").Value) Then
                                xCanpre = Rs.Fields("CAN_EXIS").Value
                            Else
                                xCanpre = 0
                            End If
                            If Not IsDBNull(Rs.Fields("CAN_RESE").Value) Then
                                xCelCanRes = Rs.Fields("CAN_RESE").Value
                            Else
                                xCelCanRes = 0
                            End If
                            If Not IsDBNull(Rs.Fields("INVENTARIO").Value) Then
                                xValueInve = Rs.Fields("INVENTARIO").Value
                            Else
                                xValueInve = Nothing
                            End If
                            xValueExis = xCanpre - xCelCanRes
                        End If
                        Rs.Close()
                    End If

                    MiCelda = DataGridView1.Rows(index_fil).Cells(index_col + 1)

                    DataGridView1.CurrentCell = MiCelda 'le doy el foco a la celda
                    xCanpre = Convert.ToDouble(DataGridView1.Rows(index_fil).Cells(3).Value)
                    ' A zero or negative quantity keeps focus on column 3. Above free stock on an
                    ' item whose INVENTARIO is I, the quantity is cleared. Example: with free
                    ' stock 7, typing 8 is rejected and 7 is accepted.
                    If xCanpre <= 0 Then
                        MsgBox("Cantidad debe ser superior a 0...", MsgBoxStyle.Information)
                        MiCelda = DataGridView1.Rows(index_fil).Cells(3)

                    ElseIf xCanpre > xValueExis And xValueInve = "I" Then
                        MsgBox("La cantidad es superior a la existencia...", MsgBoxStyle.Information)
                        DataGridView1.Rows(index_fil).Cells(3).Value = Nothing
                        MiCelda = DataGridView1.Rows(index_fil).Cells(3)
                    Else
                        MiCelda = DataGridView1.Rows(index_fil).Cells(index_col + 1)
                    End If
                    ' xRep is True for every outcome here, so the total is recomputed even after a
                    ' rejected quantity; a cleared quantity converts to 0 and gives a total of 0.
                    xRep = True

                ElseIf index_col = 4 Then
                    MiCelda = DataGridView1.Rows(index_fil).Cells(index_col + 1)
                    DataGridView1.CurrentCell = MiCelda 'le doy el foco a la celda
                    xdes = Convert.ToDouble(DataGridView1.Rows(index_fil).Cells(6).Value)
                    ' The price typed in column 4 is passed through CalPrecio before the tax test.
                    xPvp = Convert.ToString(DataGridView1.Rows(index_fil).Cells(index_col).Value)
                    xPvp = CalPrecio(xPvp)

                    ' A price typed over the looked-up one is treated as tax-included and divided
                    ' by one plus the row's own rate. Example: at 16, 116 becomes
                    ' 100. A price equal to xCelPrecio_bd is left alone, since it was already
                    ' adjusted at lookup.
                    If sPVPMonImp = "x" And xValueExFi = "S" And xCelPrecio_bd <> xPvp Then
                        xImpuAdi = (Convert.ToDouble(DataGridView1.Rows(index_fil).Cells(8).Value) / 100) + 1
                        xPvp = xPvp / xImpuAdi
                        xPvp = Math.Round(Convert.ToDouble(xPvp), 2)
                    End If


                    ' Val reads the leading numeric text of xPvp. Focus then jumps to column 6
                    ' (discount), passing over the flag in column 5.
                    DataGridView1.Rows(index_fil).Cells(index_col).Value = Math.Round(Val(xPvp), 2)
                    MiCelda = DataGridView1.Rows(index_fil).Cells(index_col + 2)
                    xRep = True
                ElseIf index_col = 5 Then
                    ' Enter on the taxable flag only moves to the discount, with no total.
                    MiCelda = DataGridView1.Rows(index_fil).Cells(index_col + 1)
                ElseIf index_col = 6 Then

                    MiCelda = DataGridView1.Rows(index_fil).Cells(index_col + 1)
                    DataGridView1.CurrentCell = MiCelda 'le doy el foco a la celda
                    xdes = Convert.ToDouble(DataGridView1.Rows(index_fil).Cells(index_col).Value)
                    ' The discount is a percent of the line amount. A value above 100 is cleared
                    ' and counted as 0. Either way focus goes to column 0 of the next row.
                    If xdes > 100 Then
                        MsgBox("Descuento Supera al precio de venta...", MsgBoxStyle.Information)
                        MiCelda = DataGridView1.Rows(index_fil + 1).Cells(0) 'pasa el foco a la fila siguiente
                        DataGridView1.Rows(index_fil).Cells(6).Value = Nothing
                        xdes = 0
                        xRep = True
                    Else
                        MiCelda = DataGridView1.Rows(index_fil + 1).Cells(0) 'pasa el foco a la fila siguiente
                        xRep = True
                    End If

                ElseIf index_col = 7 Then
                    ' Column 7 holds the computed total; Enter there only moves to the next row.
                    MiCelda = DataGridView1.Rows(index_fil + 1).Cells(0) 'pasa el foco a la fila siguiente
                    xRep = False
                End If

                ' After every column but 4, sPVPMonLib set to x unlocks the price cell for typing,
                ' and any other value locks it. The column 4 step leaves the lock as it was.
                If Not index_col = 4 Then
                    If sPVPMonLib = "x" Then
                        DataGridView1.Rows(index_fil).Cells(4).ReadOnly = False
                    Else
                        DataGridView1.Rows(index_fil).Cells(4).ReadOnly = True
                    End If
                End If
            End If



            ' Focus is set here once for all branches.
            DataGridView1.CurrentCell = MiCelda 'le doy el foco a la celda

            If xRep = True Then
                ' Line total is quantity times price, less the discount percent, plus the tax
                ' percent on the discounted amount. Example: 2 × 50 = 100; a discount of 10 takes
                ' off 10, leaving 90; tax 16 adds 14.4, so column 7 gets 104.4.
                xCanpre = Convert.ToDouble(DataGridView1.Rows(index_fil).Cells(3).Value)
                xImpuAdi = Convert.ToDouble(DataGridView1.Rows(index_fil).Cells(4).Value)
                xTaxAdici = Convert.ToDouble(DataGridView1.Rows(index_fil).Cells(8).Value)
                xdes = xCanpre * xImpuAdi * xdes / 100
                xCala = (xCanpre * xImpuAdi) - xdes
                'calcula el impuesto por linea
                xTaxAdici = xCala * xTaxAdici / 100
                xCala = Math.Round(xCala + xTaxAdici, 2)
                DataGridView1.Rows(index_fil).Cells(7).Value = xCala
                '===================================================================

                CalTotaliza()
            End If

        Catch ex As Exception
            ' Any error, a failed query included, lands here. Rs is closed if still open so later
            ' lookups can reopen it, and the message is shown.
            If Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
            MsgBox(ex.Message)
        End Try
        ' Returning True marks Enter as handled, so the grid does not also move the cursor down;
        ' this holds after an error too.
        Return True
    End Function
    Private Sub btAddClie_Click(sender As Object, e As System.EventArgs) Handles btAddClie.Click
        ' Globalvariables.FormAct is set to 1 before each dialog or search opened from this form.
        Globalvariables.FormAct = 1
        frmAddCliente.ShowDialog()
    End Sub
    Private Sub btBusPro_Click(sender As Object, e As EventArgs) Handles btBusPro.Click
        BusInv()
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim MiCelda As DataGridViewCell = DataGridView1.CurrentCell
        Dim index_col As Integer = MiCelda.ColumnIndex
        Dim index_fil As Integer = MiCelda.RowIndex
        Globalvariables.FormAct = 1
        ' Clicking a cell in column 1 opens the product search, as the product search button does.
        If index_col = 1 Then
            BusInv()
        End If
    End Sub

    Private Sub txtCedula_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCedula.KeyPress
        ' Enter in the ID box runs the client search.
        If e.KeyChar = Chr(13) Then
            Globalvariables.FormAct = 1
            BusClie()
        End If
    End Sub
    Private Sub cmdVendedor_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmdVendedor.SelectedIndexChanged
        ' The seller code is the first five characters of the combo text.
        xCodVended = Mid(cmdVendedor.Text, 1, 5)
    End Sub
    Private Sub cmbMoneda_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbMoneda.SelectedIndexChanged
        Try
            ' Moneda seleccionada: code, symbol and local flag, then the rate of that currency.
            Dim cmdMoneda As New ADODB.Command
            cmdMoneda.ActiveConnection = Cn
            cmdMoneda.CommandText = "Select *from SUMON Where Tip_Moneda = ?"
            ' The currency name goes in as an ADO parameter. Its size is at least 1, so an empty
            ' text still gets a non-zero size.
            cmdMoneda.Parameters.Append(cmdMoneda.CreateParameter("TIP_MONEDA", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(Len(cmbMoneda.Text), 1), cmbMoneda.Text))
            Rc.Open(cmdMoneda)
            ' If no SUMON row matches, xCodDivisa, xSimbolo and xTipoMenda keep their old values,
            ' and the labels are rebuilt with the old symbol.
            If Not Rc.EOF Then
                xCodDivisa = Rc.Fields("Codigo").Value
                xSimbolo = Rc.Fields("SIMBOLO").Value
                ' xTipoMenda is what the product lookup compares with x when choosing whether to
                ' multiply or divide a price by xTasaVigen.
                If Not IsDBNull(Rc.Fields("MONEDA_LOCAL").Value) Then xTipoMenda = Rc.Fields("MONEDA_LOCAL").Value Else xTipoMenda = Nothing
            End If
            Rc.Close()
            Label11.Text = "Descuento " & xSimbolo
            Label10.Text = "Exento " & xSimbolo
            Label9.Text = "Gravable " & xSimbolo
            Label7.Text = "Impuesto " & xSimbolo
            Label12.Text = "Total " & xSimbolo
            ' Mostrar_Tasa runs after the currency fields and labels are set, so it sees the new
            ' selection.
            Mostrar_Tasa()
        Catch ex As Exception
            ' Rc is closed on error only if it is still open, so the next selection can open it
            ' again.
            If Rc.State <> ObjectStateEnum.adStateClosed Then Rc.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub btBusClie_Click(sender As Object, e As EventArgs) Handles btBusClie.Click
        ' Clears the form, opens the client query dialog modally, then puts focus on the client
        ' code box.
        Limpiar()
        Globalvariables.FormAct = 1
        With frmConsultaCliente
            .TextBox1.Focus()
            .ShowDialog()
        End With
        txtCodigo.Focus()
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The button and Enter in txtClave both run AutoAcceso.
        AutoAcceso()
    End Sub
    Private Sub txtClave_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClave.KeyPress
        If e.KeyChar = Chr(13) Then
            AutoAcceso()
        End If
    End Sub
    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        ' The form is cleared before it closes.
        Limpiar()
        Me.Close()
    End Sub
    Private Sub btConsPresu_Click(sender As System.Object, e As System.EventArgs) Handles btConsPresu.Click
        ' Clears the form and its totals, then enters quote search mode: xBusPreDB True, xGuardaPr
        ' False, and Panel6 shown at 336,3 for the quote number.
        Limpiar()
        CalTotaliza()
        xBusPreDB = True
        xGuardaPr = False
        Panel6.Visible = True
        Panel6.Left = 336
        Panel6.Top = 3
        txtPresu.Focus()

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Limpiar()
        CalTotaliza()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        txtPresu.Focus()
        Globalvariables.FormAct = 1
        ' Opens the quote query dialog modally, with focus first placed on the quote number box.
        ConsultaPresupuesto.ShowDialog()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The search runs only if a number was typed; the panel is hidden and search mode ends
        ' either way.
        If Not txtPresu.Text = Nothing Then
            BusPresu()
        End If
        Panel6.Visible = False
        xBusPreDB = False
    End Sub
    Private Sub txtPresu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPresu.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Enter runs BusPresu even when the box is empty, then hides the panel and ends search
            ' mode.
            BusPresu()
            Panel6.Visible = False
            xBusPreDB = False
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Prints the current quote.
        PrintPresu()
    End Sub
    Private Sub btGuarda_Click(sender As Object, e As EventArgs) Handles btGuarda.Click
        ' Saves through Actializa.
        Actializa()
    End Sub

    Private Sub txtCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The ID box and RadioButton1 are cleared before searching by code. If RadioButton1
            ' was checked, unchecking it raises CheckedChanged, which calls BusClie once more
            ' before the call below.
            txtCedula.Text = Nothing
            RadioButton1.Checked = False
            Globalvariables.FormAct = 1
            BusClie()
        End If
    End Sub
    Private Sub txtCodigo_TextChanged(sender As Object, e As EventArgs) Handles txtCodigo.TextChanged

    End Sub
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' BusClie runs on every change of the option, both when it is checked and when it is
        ' unchecked.
        BusClie()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
