' Handles order entry for a workshop order grid, where Enter acts as a cell-by-cell workflow. A
' product code typed in column 0 is looked up in the Producto table (ADODB) and checked before the
' row is filled, and quantity, price and discount are then checked as the cursor advances. Each
' accepted step recomputes the row total in column 7 and calls CalTotaliza. Row state is shared
' with the rest of the form through form-level fields such as xValueExis, xValueInve, xValueExFi,
' xCelPrecio_bd and xDescuento, so a later column relies on what the code step left in them. The
' other handlers gate saving and payment, check that required fields are filled, and open the
' authorization panel Panel5.
Imports ADODB

Partial Public Class frmPedidoTaller
    Inherits System.Windows.Forms.Form

    ' Sobrecargamos un evento, para cuando se haga pulso sobre la tecla Intro
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As Keys) As Boolean
        'inicializamos variables que usaremos en el evento 
        Dim codigo As String
        ' Becomes False when any other grid row already holds the code being entered.
        Dim StaIventa As Boolean
        ' xDesPor is the discount amount, and xPreUniIva starts as the discounted line amount
        ' before tax is added. xImpues holds either a tax divisor such as 1.07 or a tax amount,
        ' depending on the step.
        Dim xPreUni, xCanExis, xCanVta, xDesPor, xPreUniIva, xImpues As Double
        Dim xNewPrecio As String
        Dim xItbms As Double
        Dim Fila As Long
        Dim xValEX As String
        Dim xCodFila As String
        Dim xVerifica As Boolean
        ' Only when this ends True is the row total recomputed after the cursor moves, so each
        ' rejection path leaves it False.
        Dim xInventa As Boolean = False
        Dim xStaInventa As String
        Dim celda As DataGridViewCell
        Dim Col1, Fil1 As Integer
        Dim row As DataGridViewRow
        Dim xCanDev As Double
        Dim xValorIVA As Double
        Dim rs As Recordset
        Try

            ' This runs for every key, before the focus check decides whether the key is handled
            ' here.
            DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect

            'Si el DataGridView no tiene el foco ni esta en modo edición no continuamos
            If DataGridView1.Focused = False And DataGridView1.IsCurrentCellInEditMode = False Then Return MyBase.ProcessCmdKey(msg, keyData)

            'Solo interceptamos la tecla Intro
            If keyData <> Keys.Enter Then Return MyBase.ProcessCmdKey(msg, keyData)

            ' celda is the cell the cursor lands on at the end. When Enter is pressed in columns 1
            ' and 2, no branch reassigns it, so the cursor stays where it is.
            celda = DataGridView1.CurrentCell

            'Asignamos a las variables la Columna y Fila actual de la celda donde está el cursor
            Col1 = celda.ColumnIndex
            ' Every later branch reads and writes cells of this row, and the discount branch also
            ' uses the row after it.
            Fil1 = celda.RowIndex

            'Si se encuentra en la última columna 
            If Col1 = DataGridView1.Columns.Count() - 1 Then

                'Y en la última fila 
                If Fil1 = DataGridView1.Rows.Count() - 1 Then

                    'Pasamos a la primera columna de la primera fila 
                    celda = DataGridView1.Rows(0).Cells(0)

                Else

                    'Pasamos a la primera columna de la siguiente fila 
                    celda = DataGridView1.Rows(Fil1 + 1).Cells(0)

                End If

            Else

                'Si estamos en la primera columna
                If Col1 = 0 Then

                    'Establecemos en el DataGridView la celda actual (columna y fila) y pasamos a la siguiente columna
                    celda = DataGridView1.Rows(Fil1).Cells(Col1 + 1)
                    DataGridView1.CurrentCell = celda

                    ' Column 0 holds the product code that is used as Cod_arti in the query.
                    codigo = Convert.ToString(DataGridView1.Rows(Fil1).Cells(Col1).Value)
                    StaIventa = True
                    ' Fila counts rows from 0, so this compares column 0 of every row except the
                    ' current one. A match in any other row sets StaIventa to False.
                    For Each row In DataGridView1.Rows
                        If Fila <> Fil1 Then
                            xCodFila = Convert.ToString(row.Cells(0).Value)
                            If xCodFila = codigo Then
                                StaIventa = False
                            End If

                        End If
                        Fila = Fila + 1
                    Next


                    ' The description cell can be edited only for the code "NA". For any other
                    ' code it is locked and filled from the database.
                    If codigo = "NA" Then
                        DataGridView1.Rows(Fil1).Cells(2).ReadOnly = False
                    ElseIf codigo <> "NA" Then
                        DataGridView1.Rows(Fil1).Cells(2).ReadOnly = True
                    End If

                    rs = ConexionesBD.Rs
                    ' Single quotes in the code are doubled before it is concatenated into the SQL
                    ' literal.
                    rs.Open("Select *From Producto Where Cod_arti = '" & Replace(codigo, "'", "''") & "'", ConexionesBD.Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)

                    If Not rs.EOF Then
                        xVerifica = True
                        ' xPrecioOferta picks the price list: 0 reads PVP_ARTI, and 1 to 3 read
                        ' PVP_ARTI1 to PVP_ARTI3. Any other value leaves xValEX with its earlier
                        ' value.
                        If xPrecioOferta = 0 Then
                            If Not IsDBNull(rs.Fields("PVP_ARTI").Value) Then
                                xValEX = CStr(rs.Fields("PVP_ARTI").Value)
                            Else
                                xValEX = Nothing
                            End If
                        ElseIf xPrecioOferta = 1 Then
                            If Not IsDBNull(rs.Fields("PVP_ARTI1").Value) Then
                                xValEX = CStr(rs.Fields("PVP_ARTI1").Value)
                            Else
                                xValEX = Nothing
                            End If
                        ElseIf xPrecioOferta = 2 Then
                            If Not IsDBNull(rs.Fields("PVP_ARTI2").Value) Then
                                xValEX = CStr(rs.Fields("PVP_ARTI2").Value)
                            Else
                                xValEX = Nothing
                            End If
                        ElseIf xPrecioOferta = 3 Then
                            If Not IsDBNull(rs.Fields("PVP_ARTI3").Value) Then
                                xValEX = CStr(rs.Fields("PVP_ARTI3").Value)
                            Else
                                xValEX = Nothing
                            End If
                        End If

                        If Not IsDBNull(rs.Fields("CAN_EXIS").Value) Then
                            xCanExis = CDbl(rs.Fields("CAN_EXIS").Value)
                        Else
                            xCanExis = 0.0
                        End If

                        If Not IsDBNull(rs.Fields("CAN_RESE").Value) Then
                            xCelCanRes = CDbl(rs.Fields("CAN_RESE").Value)
                        Else
                            xCelCanRes = 0.0
                        End If

                        If Not IsDBNull(rs.Fields("STA_INV").Value) Then
                            xStaInventa = CStr(rs.Fields("STA_INV").Value)
                        Else
                            xStaInventa = Nothing
                        End If

                        If Not IsDBNull(rs.Fields("INVENTARIO").Value) Then
                            xValueInve = CStr(rs.Fields("INVENTARIO").Value)
                        Else
                            xValueInve = Nothing
                        End If

                        If Not IsDBNull(rs.Fields("VTAS_GRAV").Value) Then
                            xValueExFi = CStr(rs.Fields("VTAS_GRAV").Value)
                        Else
                            xValueExFi = Nothing
                        End If

                        If Not IsDBNull(rs.Fields("DES_Arti").Value) Then
                            DataGridView1.Rows(Fil1).Cells(2).Value = rs.Fields("DES_Arti").Value
                        Else
                            DataGridView1.Rows(Fil1).Cells(2).Value = Nothing
                        End If

                        If Not IsDBNull(rs.Fields("CAN_VTAS").Value) Then
                            DataGridView1.Rows(Fil1).Cells(3).Value = rs.Fields("CAN_VTAS").Value
                        Else
                            DataGridView1.Rows(Fil1).Cells(3).Value = Nothing
                        End If

                        If Not IsDBNull(rs.Fields("DESCUENTO").Value) Then
                            xDescuento = CDbl(rs.Fields("DESCUENTO").Value)
                        Else
                            xDescuento = 0.0
                        End If

                        ' The price is converted using the rate xTasaVigen. When sPVP_MonEXT is
                        ' Nothing and xTipoMenda is not "x", the price is divided by the rate: 100
                        ' at a rate of 4 gives 25. When both are "x", it is multiplied: 25 gives
                        ' 100. The other combinations keep the price.
                        If Globalvariables.sPVP_MonEXT = Nothing Then
                            If xTipoMenda = "x" Then
                                xValEX = xValEX
                            Else
                                xValEX = Convert.ToDouble(xValEX) / xTasaVigen
                            End If
                        ElseIf Globalvariables.sPVP_MonEXT = "x" Then
                            If xTipoMenda = "x" Then
                                xValEX = Convert.ToDouble(xValEX) * xTasaVigen
                            Else
                                xValEX = xValEX
                            End If
                        End If

                        ' When prices are stored with tax included and the item is taxed ("S"),
                        ' the price is reduced by the item's tax rate. Example: 107 at Impuesto 7
                        ' divides by 1.07 and gives 100.00.
                        If Globalvariables.sPVPMonImp = "x" And xValueExFi = "S" Then
                            xImpues = (rs.Fields("Impuesto").Value / 100) + 1
                            xValEX = CDbl(xValEX) / xImpues
                            xValEX = Math.Round(Convert.ToDouble(xValEX), 2)
                        End If

                        DataGridView1.Rows(Fil1).Cells(4).Value = xValEX

                        If Not IsDBNull(rs.Fields("IMPUESTO").Value) Then
                            DataGridView1.Rows(Fil1).Cells(8).Value = rs.Fields("IMPUESTO").Value
                        Else
                            DataGridView1.Rows(Fil1).Cells(8).Value = Nothing
                        End If

                        If Not IsDBNull(rs.Fields("TIPO_PRO").Value) Then
                            DataGridView1.Rows(Fil1).Cells(9).Value = rs.Fields("TIPO_PRO").Value
                        Else
                            DataGridView1.Rows(Fil1).Cells(9).Value = Nothing
                        End If

                        ' Available stock is existence minus reserved. Example: 10 − 3 gives 7,
                        ' which the quantity step later checks against.
                        xValueExis = xCanExis - xCelCanRes

                    Else
                        ' An unknown code resets the shared stock and flag fields, so no earlier
                        ' product's values are carried into the checks below.
                        xValueExis = 0.0
                        xValueExFi = Nothing
                        xValueInve = Nothing
                        xStaInventa = Nothing
                        xVerifica = False
                    End If

                    rs.Close()
                    rs = Nothing

                    ' The price as loaded is kept so the price step can tell whether the user
                    ' typed a different one.
                    xCelPrecio_bd = CDbl(xValEX)

                    ' A taxed item shows "G" in column 5. "N" shows "E" and clears the tax rate in
                    ' column 8, so the row total adds no tax. Any other value leaves both cells as
                    ' they were.
                    If xValueExFi = "S" Then
                        DataGridView1.Rows(Fil1).Cells(5).Value = "G"
                    ElseIf xValueExFi = "N" Then
                        DataGridView1.Rows(Fil1).Cells(8).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(5).Value = "E"
                    End If


                    ' Checks run in this order: no stock for inventoried items, repeated code,
                    ' unknown code, then a product held by inventory. Code 4999999 skips the stock
                    ' and held checks. An availability of 0 or less is caught here.
                    If xValueInve = "I" And xValueExis <= 0.0 And codigo <> "4999999" Then
                        ' Every rejection clears columns 0 and 2 to 9 of the row and leaves column
                        ' 1 untouched.
                        MsgBox("La cantidad es superior a la existencia...", MsgBoxStyle.Information)
                        DataGridView1.Rows(Fil1).Cells(0).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(2).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(3).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(4).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(5).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(6).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(7).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(8).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(9).Value = Nothing
                        ' The cursor goes back to the code cell so another code can be typed.
                        celda = DataGridView1.Rows(Fil1).Cells(0)
                        xInventa = False
                    ElseIf StaIventa = False Then
                        MsgBox("Ya selecciono este producto con anterioridad...", MsgBoxStyle.Information)
                        DataGridView1.Rows(Fil1).Cells(0).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(2).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(3).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(4).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(5).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(6).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(7).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(8).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(9).Value = Nothing
                        celda = DataGridView1.Rows(Fil1).Cells(0)
                        xInventa = False

                    ElseIf xVerifica = False Then
                        MsgBox("No Existe Código de Producto ó el campo esta en blanco...", MsgBoxStyle.Information)
                        DataGridView1.Rows(Fil1).Cells(0).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(2).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(3).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(4).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(5).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(6).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(7).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(8).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(9).Value = Nothing
                        celda = DataGridView1.Rows(Fil1).Cells(0)
                        xInventa = False
                    ElseIf xStaInventa = "R" And codigo <> "4999999" Then
                        MsgBox("producto retenido por proceso de inventario...", MsgBoxStyle.Information)
                        DataGridView1.Rows(Fil1).Cells(0).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(2).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(3).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(4).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(5).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(6).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(7).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(8).Value = Nothing
                        DataGridView1.Rows(Fil1).Cells(9).Value = Nothing
                        xInventa = False
                    Else


                        ' The discount percentage already in column 6 is read so the row total
                        ' computed at the end includes it.
                        xValorIVA = Convert.ToDouble(DataGridView1.Rows(Fil1).Cells(6).Value)

                        If cmbMoneda.Enabled = True Then
                            ' Once a product is accepted, the currency selector is turned off.
                            cmbMoneda.Enabled = False
                        End If

                        If xValueInve = "S" Then
                            ' Products whose INVENTARIO flag is "S" are shown in red.
                            DataGridView1.Rows(Fil1).DefaultCellStyle.ForeColor = System.Drawing.Color.Red
                        End If

                        ' Col1 is 0 here, so the cursor moves to column 3, the quantity.
                        celda = DataGridView1.Rows(Fil1).Cells(Col1 + 3)
                        xInventa = True
                    End If
                ElseIf Col1 = 3 Then
                    ' Stock and the inventory flag are cleared and reread for this row's code
                    ' before the quantity is checked.
                    xValueExis = 0.0
                    xValueInve = Nothing
                    If xValueExis = 0.0 Then
                        codigo = Convert.ToString(DataGridView1.Rows(Fil1).Cells(0).Value)

                        ' The quantity cell is read before the quantity check. The same variable
                        ' is written back to the cell when the quantity exceeds stock.
                        xCanDev = Convert.ToDouble(DataGridView1.Rows(Fil1).Cells(3).Value)
                        xValorIVA = Convert.ToDouble(DataGridView1.Rows(Fil1).Cells(6).Value)


                        rs = ConexionesBD.Rs
                        rs.Open("Select *From Producto Where Cod_arti = '" & Replace(codigo, "'", "''") & "'", ConexionesBD.Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)

                        If Not rs.EOF Then

                            If Not IsDBNull(rs.Fields("CAN_EXIS").Value) Then
                                xCanExis = CDbl(rs.Fields("CAN_EXIS").Value)
                            Else
                                xCanExis = 0.0
                            End If

                            If Not IsDBNull(rs.Fields("CAN_RESE").Value) Then
                                xCelCanRes = CDbl(rs.Fields("CAN_RESE").Value)
                            Else
                                xCelCanRes = 0.0
                            End If

                            If Not IsDBNull(rs.Fields("INVENTARIO").Value) Then
                                xValueInve = CStr(rs.Fields("INVENTARIO").Value)
                            Else
                                xValueInve = Nothing
                            End If

                            xValueExis = xCanExis - xCelCanRes

                        End If

                        rs.Close()
                        rs = Nothing

                    End If

                    celda = DataGridView1.Rows(Fil1).Cells(Col1 + 1)
                    'Importante, obligamos al grid a ponerse en modo edición a continuación del cambio de celda
                    DataGridView1.CurrentCell = celda

                    xCanVta = Convert.ToDouble(DataGridView1.Rows(Fil1).Cells(3).Value)

                    ' Example with 7 available and the flag "I": 0 or less goes back to the
                    ' quantity cell, 9 shows the stock message and also returns there, and 5 moves
                    ' on to the price in column 4.
                    If xCanVta <= 0.0 Then
                        MsgBox("Cantidad debe ser superior a 0...", MsgBoxStyle.Information)
                        celda = DataGridView1.Rows(Fil1).Cells(3)
                    ElseIf xCanVta > xValueExis And xValueInve = "I" Then
                        MsgBox("La cantidad es superior a la existencia...", MsgBoxStyle.Information)
                        DataGridView1.Rows(Fil1).Cells(3).Value = xCanDev
                        celda = DataGridView1.Rows(Fil1).Cells(3)
                    Else
                        celda = DataGridView1.Rows(Fil1).Cells(Col1 + 1)
                    End If

                    ' The row total is recomputed in every outcome of the quantity check,
                    ' including a rejected quantity.
                    xInventa = True
                ElseIf Col1 = 4 Then

                    celda = DataGridView1.Rows(Fil1).Cells(Col1 + 1)
                    'Importante, obligamos al grid a ponerse en modo edición a continuación del cambio de celda
                    DataGridView1.CurrentCell = celda

                    xValorIVA = Convert.ToDouble(DataGridView1.Rows(Fil1).Cells(6).Value)
                    xNewPrecio = Convert.ToString(DataGridView1.Rows(Fil1).Cells(Col1).Value)
                    ' The typed price is passed through Funciones.CalPrecio before any comparison
                    ' or tax reduction.
                    xNewPrecio = Funciones.CalPrecio(xNewPrecio)

                    ' A typed price that differs from the loaded one is taken as tax-inclusive. It
                    ' is reduced with the row's own rate. Example: at 16, 116
                    ' becomes 100.00.
                    If Globalvariables.sPVPMonImp = "x" And xValueExFi = "S" And xCelPrecio_bd <> CDbl(xNewPrecio) Then
                        xImpues = (Convert.ToDouble(DataGridView1.Rows(Fil1).Cells(8).Value) / 100) + 1
                        xNewPrecio = CDbl(xNewPrecio) / xImpues
                        xNewPrecio = Math.Round(Convert.ToDouble(xNewPrecio), 2)
                    End If

                    ' Val parses the text, and the stored price is rounded to 2 decimals.
                    DataGridView1.Rows(Fil1).Cells(Col1).Value = Math.Round(Val(xNewPrecio), 2)
                    ' The cursor jumps to column 6, the discount, and skips column 5.
                    celda = DataGridView1.Rows(Fil1).Cells(Col1 + 2)

                    xInventa = True
                ElseIf Col1 = 5 Then
                    celda = DataGridView1.Rows(Fil1).Cells(Col1 + 1)
                ElseIf Col1 = 6 Then
                    celda = DataGridView1.Rows(Fil1).Cells(Col1 + 1)
                    'Importante, obligamos al grid a ponerse en modo edición a continuación del cambio de celda
                    DataGridView1.CurrentCell = celda

                    ' In this grid, column 6 holds a discount percentage, and xValorIVA carries it
                    ' into the line total.
                    xValorIVA = Convert.ToDouble(DataGridView1.Rows(Fil1).Cells(Col1).Value)

                    ' The limit is read again for this row's code: another product may have been
                    ' loaded since.
                    rs = ConexionesBD.Rs
                    ' The product code is passed to CreaComando as a separate argument for the ?
                    ' placeholder, not concatenated into the SQL.
                    rs.Open(CreaComando("Select DESCUENTO From Producto Where Cod_arti = ?", Convert.ToString(DataGridView1.Rows(Fil1).Cells(0).Value)))
                    If Not rs.EOF AndAlso Not IsDBNull(rs.Fields("DESCUENTO").Value) Then
                        xDescuento = CDbl(rs.Fields("DESCUENTO").Value)
                    Else
                        xDescuento = 0.0
                    End If
                    rs.Close()
                    rs = Nothing

                    ' Example with a product limit of 10: 120 is rejected and cleared, 15 opens
                    ' the authorization panel, and 8 moves to the next row and recomputes the
                    ' total.
                    If xValorIVA > 100.0 Then
                        MsgBox("Descuento Supera al precio de venta...", MsgBoxStyle.Information)
                        ' The cursor moves to column 0 of the next row.
                        celda = DataGridView1.Rows(Fil1 + 1).Cells(0)
                        DataGridView1.Rows(Fil1).Cells(6).Value = Nothing
                        xValorIVA = 0.0
                        xInventa = True
                    ElseIf xValorIVA > xDescuento Then
                        Panel5.Visible = True
                        Panel5.Left = 704
                        Panel5.Top = 35
                        txtClave.Focus()
                    Else
                        celda = DataGridView1.Rows(Fil1 + 1).Cells(0)
                        xInventa = True
                    End If
                ElseIf Col1 = 7 Then
                    ' Enter on the total column starts the next row and does not recompute
                    ' anything.
                    celda = DataGridView1.Rows(Fil1 + 1).Cells(0)
                    xInventa = False
                End If

                ' Whether the price cell can be edited is reapplied on every Enter except in the
                ' price column itself. It depends on sPVPMonLib being "x".
                If Col1 <> 4 Then
                    If Globalvariables.sPVPMonLib = "x" Then
                        DataGridView1.Rows(Fil1).Cells(4).ReadOnly = False
                    Else
                        DataGridView1.Rows(Fil1).Cells(4).ReadOnly = True
                    End If
                End If
            End If

            ' All branches only choose celda. Setting the current cell once here applies the move.
            DataGridView1.CurrentCell = celda

            If xInventa = True Then

                xCanVta = Convert.ToDouble(DataGridView1.Rows(Fil1).Cells(3).Value)
                xPreUni = Convert.ToDouble(DataGridView1.Rows(Fil1).Cells(4).Value)
                xItbms = Convert.ToDouble(DataGridView1.Rows(Fil1).Cells(8).Value)

                ' Example: quantity 2, price 50, discount 10% and tax 7: 100 − 10 gives 90, then
                ' 90 + 6.30 gives 96.30 in column 7.
                xDesPor = xCanVta * xPreUni * xValorIVA / 100
                xPreUniIva = xCanVta * xPreUni - xDesPor
                xImpues = (xPreUniIva * xItbms) / 100
                xPreUniIva = xPreUniIva + xImpues
                xPreUniIva = Math.Round(xPreUniIva, 2)

                DataGridView1.Rows(Fil1).Cells(7).Value = xPreUniIva
                ' The grand totals are refreshed after each row total changes.
                CalTotaliza()

            End If

        Catch ex As Exception

            ' Any error, including a failed query or conversion, is only shown as a message. The
            ' key still counts as handled.
            MsgBox(ex.Message)

        End Try

        ' Returning True marks Enter as handled, so the grid does not also apply its own Enter
        ' move on top of the one chosen above.
        Return True

    End Function

    Private Sub DataGridView1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        Dim c As DataGridViewCell = DataGridView1.CurrentCell
        Dim Col1, Fil1 As Integer

        Col1 = c.ColumnIndex
        Fil1 = c.RowIndex

        ' Every cell click sets FormAct to 7, whatever cell is clicked.
        Globalvariables.FormAct = 7

        If Col1 = 1 Then
            ' A click in column 1 calls BusInv.
            Call BusInv()
        End If

        If xDevueRes = True Then
            Call DevuelveRese()
        End If

    End Sub

    Private Sub cmbTCliente_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbTCliente.SelectedIndexChanged

        ' Only the first character of the selected customer type is kept in xTpoClient.
        xTpoClient = Mid(cmbTCliente.Text, 1, 1)

    End Sub

    Private Sub txtpaciente_Validated(sender As Object, e As System.EventArgs) Handles txtpaciente.Validated

        Try

            ' An empty text shows the required-field message on the error icon, and a non-empty
            ' one clears it. The two combo boxes below follow the same rule.
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If

        Catch ex As Exception
            ' If the check itself fails, the error description is shown on the icon instead.
            erroricono.SetError(sender, Err.Description)
        End Try

    End Sub

    Private Sub cmbAsesor_Validated(sender As Object, e As System.EventArgs) Handles cmbAsesor.Validated

        Try

            If CType(sender, ComboBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If

        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try

    End Sub

    Private Sub cmbTCliente_Validated(sender As Object, e As System.EventArgs) Handles cmbTCliente.Validated

        Try

            If CType(sender, ComboBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If

        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try

    End Sub

    Private Sub btRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btRefresh.Click

        Call Limpiar()

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        ' The button and Enter in txtClave both submit the password entered in Panel5 through
        ' AutoAcceso.
        AutoAcceso()

    End Sub

    Private Sub txtClave_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtClave.KeyPress

        ' Chr(13) is the Enter key.
        If e.KeyChar = Chr(13) Then
            AutoAcceso()
        End If

    End Sub

    Private Sub cmbNroOrden_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbNroOrden.SelectedIndexChanged

        ' The grid and xValBtGua are reset on every change of order number, even when no order is
        ' selected.
        DataGridView1.Rows.Clear()
        xValBtGua = False
        ' In VB, comparing a String with Nothing treats Nothing as an empty string, so an empty
        ' selection skips the search.
        If cmbNroOrden.Text <> Nothing Then

            ' BusOrden runs first and ValidBusOrden after it.
            BusOrden()
            ValidBusOrden()

        End If

    End Sub

    Private Sub btBusClie_Click(sender As System.Object, e As System.EventArgs) Handles btBusClie.Click
        bTF3()
    End Sub

    Private Sub btActCliente_Click(sender As System.Object, e As System.EventArgs) Handles btActCliente.Click
        bTF4()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' The radio button works like a push button. It acts only when it becomes checked and then
        ' unchecks itself. The second event that this raises exits at this guard.
        If RadioButton1.Checked = False Then Exit Sub
        ConsCliente()
        RadioButton1.Checked = False
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = False Then Exit Sub
        BusVehiculo()
        BusSeguro()
        ' Vehicle lookup runs before insurance lookup, and then the button resets itself as in
        ' RadioButton1.
        RadioButton2.Checked = False
    End Sub

    Private Sub btGuarda_Click(sender As Object, e As System.EventArgs) Handles btGuarda.Click

        ' Totals of zero are blocked as well as negative ones.
        If Convert.ToDouble(txtTotal.Text) <= 0.0 Then
            MsgBox("Venta no aplica para montos negativos", MsgBoxStyle.Critical)
        Else
            bTf10()
        End If

    End Sub

    Private Sub btDsPagos_Click(sender As System.Object, e As System.EventArgs) Handles btDsPagos.Click

        If Convert.ToDouble(txtTotal.Text) <= 0.0 Then
            MsgBox("Venta no aplica para montos negativos", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Payments are allowed only when the exchange rate was last changed today.
        If Globalvariables.FecCambioTasa <> Today Then
            MsgBox("Favor actualiza tasa de cambio para preceder", MsgBoxStyle.Information)
            Exit Sub
        End If

        bTF9()

    End Sub

    Private Sub cmbAsesor_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbAsesor.SelectedIndexChanged

        ' The first five characters of the selected advisor are used as the seller code.
        xCodVended = Mid(cmbAsesor.Text, 1, 5)
        xCambioVendedor = False

        ' When an existing order is modified and the seller differs from xVenMod, the change flags
        ' are set and the password panel is shown for authorization.
        If Modifica = True Then

            If xCodVended <> xVenMod Then

                xCambioOptometr = False
                xCambioVendedor = True
                xAutorizaVendor = False
                Panel5.Visible = True
                Panel5.Left = 704
                Panel5.Top = 35
                txtClave.Focus()
            End If
        End If
    End Sub
End Class
