' Drives a sales-order form: pressing Enter in the item grid runs a column-by-column entry
' workflow, while the other handlers validate header fields, load an existing order, and gate the
' step to payments. A product code typed in column 0 is looked up in the Producto table through
' the shared recordset Rs on connection Cn, checked, and used to fill description, price, tax and
' type. Quantity, price and discount are then checked in columns 3, 4 and 6. Form-level fields
' such as xValueExis, xValueInve, xValueExFi and xCelPrecio_bd carry values from one column step
' to the next. Each accepted step recomputes the row total and calls CalTotaliza.
Partial Public Class frmPedido
    Inherits System.Windows.Forms.Form

#Region "Declaracion de variables"
#End Region

#Region "Procedimientos del Sistema"
    ''' <summary>
    ''' Takes over the Enter key inside DataGridView1 and decides the next cell itself. Each branch
    ''' either rejects the input by clearing the row or refocusing the bad cell, or accepts it and
    ''' sets KeyProcess so the row total is rebuilt at the end. Every other key, and any key while
    ''' the grid is neither focused nor editing, goes to the base class unchanged.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            Datagridview1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect

            ' While a cell is being edited the editing control has focus, not the grid, so the
            ' edit-mode test is needed to catch Enter typed into a cell.
            If DataGridView1.Focused = False AndAlso DataGridView1.IsCurrentCellInEditMode = False Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If

            ' Only Enter is handled here. Returning the base result for other keys keeps normal
            ' typing and arrow navigation working.
            If Not keyData = Keys.Enter Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If

            Dim dgvCell As DataGridViewCell = DataGridView1.CurrentCell
            Dim colIndex As Integer = dgvCell.ColumnIndex
            Dim rowIndex As Integer = dgvCell.RowIndex
            Dim desto As Long
            Dim xDescuentoAc As Double
            Dim KeyProcess As Boolean = False

            ' The last column wraps to column 0 of the next row, and from the last row it wraps
            ' back to row 0. No total is computed on this path.
            If colIndex = DataGridView1.Columns.Count - 1 Then 'AQUI NOS ASEGURAMOS SI LA CELULA ACTIVA ES LA ULTIMA DE LA FILA, YA QUE SI TELEMOS


                If rowIndex = DataGridView1.Rows.Count - 1 Then
                    dgvCell = DataGridView1.Rows(0).Cells(0)
                Else
                    'ACTIVA ES LA ULTIMA COLUMNA, NO ESTAMOS EN LA ULTIMA FILA, PASAMOS A LA PRIMERA DE LA SIGUENTE FILA Y NO MUESTRE EL ERROR  
                    dgvCell = DataGridView1.Rows(rowIndex + 1).Cells(0)
                End If
            Else
                ' Product code entered. Setting CurrentCell to column 1 first ends edit mode and
                ' commits the typed code, so the value read just below is what the user typed.
                If colIndex = 0 Then
                    dgvCell = DataGridView1.Rows(rowIndex).Cells(colIndex + 1)
                    DataGridView1.CurrentCell = dgvCell

                    Dim Cod_Art As String = Convert.ToString(DataGridView1.Rows(rowIndex).Cells(colIndex).Value)
                    Dim xProd As Boolean = True

                    ' Duplicate check. desto counts rows from 0 so the row being edited is
                    ' skipped. For example, with codes A, B, A and the user on row 2, row 0
                    ' matches and xProd becomes False.
                    For Each fila As DataGridViewRow In DataGridView1.Rows
                        If rowIndex <> desto Then
                            Dim Cod_Art1 As String = Convert.ToString(fila.Cells(0).Value)
                            If Cod_Art1 = Cod_Art Then
                                xProd = False
                            End If
                        End If
                        desto = desto + 1
                    Next fila

                    ' The description in column 2 can be edited by hand only for the code "NA".
                    ' For any other code it is locked and comes from the database.
                    If Cod_Art = "NA" Then
                        DataGridView1.Rows(rowIndex).Cells(2).ReadOnly = False
                    Else
                        If Not Cod_Art = "NA" Then
                            DataGridView1.Rows(rowIndex).Cells(2).ReadOnly = True
                        End If
                    End If

                    Dim xValid As Boolean
                    Dim xPrecio As String
                    Dim xStatusInve As String

                    ' Single quotes in the code are doubled so they stay inside the SQL string
                    ' literal.
                    Rs.Open("Select *From Producto Where Cod_arti = '" & Replace(Cod_Art, "'", "''") & "'", Cn)

                    If Not Rs.EOF Then
                        xValid = True

                        ' xPrecioOferta picks one of four price columns, 0 to 3. Any other value
                        ' leaves xPrecio unset.
                        If xPrecioOferta = 0 Then
                            If Not IsDBNull(Rs.Fields("PVP_ARTI").Value) Then
                                xPrecio = Rs.Fields("PVP_ARTI").Value
                            Else
                                xPrecio = Nothing
                            End If
                        ElseIf xPrecioOferta = 1 Then
                            If Not IsDBNull(Rs.Fields("PVP_ARTI1").Value) Then
                                xPrecio = Rs.Fields("PVP_ARTI1").Value
                            Else
                                xPrecio = Nothing
                            End If
                        ElseIf xPrecioOferta = 2 Then
                            If Not IsDBNull(Rs.Fields("PVP_ARTI2").Value) Then
                                xPrecio = Rs.Fields("PVP_ARTI2").Value
                            Else
                                xPrecio = Nothing
                            End If
                        ElseIf xPrecioOferta = 3 Then
                            If Not IsDBNull(Rs.Fields("PVP_ARTI3").Value) Then
                                xPrecio = Rs.Fields("PVP_ARTI3").Value
                            Else
                                xPrecio = Nothing
                            End If
                        End If

                        Dim xExistencia As Double

                        If Not IsDBNull(Rs.Fields("CAN_EXIS").Value) Then
                            xExistencia = Rs.Fields("CAN_EXIS").Value
                        Else
                            xExistencia = 0
                        End If

                        ' Reserved quantity is kept in the form-level xCelCanRes and is subtracted
                        ' from stock below to give the quantity actually available.
                        If Not IsDBNull(Rs.Fields("CAN_RESE").Value) Then
                            xCelCanRes = Rs.Fields("CAN_RESE").Value
                        Else
                            xCelCanRes = 0
                        End If

                        If Not IsDBNull(Rs.Fields("STA_INV").Value) Then
                            xStatusInve = Rs.Fields("STA_INV").Value
                        Else
                            xStatusInve = Nothing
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
                            DataGridView1.Rows(rowIndex).Cells(2).Value = Rs.Fields("DES_Arti").Value
                        Else
                            DataGridView1.Rows(rowIndex).Cells(2).Value = Nothing
                        End If

                        If Not IsDBNull(Rs.Fields("CAN_VTAS").Value) Then
                            DataGridView1.Rows(rowIndex).Cells(3).Value = Rs.Fields("CAN_VTAS").Value
                        Else
                            DataGridView1.Rows(rowIndex).Cells(3).Value = Nothing
                        End If

                        If Not IsDBNull(Rs.Fields("DESCUENTO").Value) Then
                            xDescuento = Rs.Fields("DESCUENTO").Value
                        Else
                            xDescuento = 0
                        End If

                        ' The database price is converted only when the sPVP_MonEXT and xTipoMenda
                        ' flags disagree. With a price of 100 and xTasaVigen 4, a blank
                        ' sPVP_MonEXT with xTipoMenda other than "x" gives 25. An sPVP_MonEXT of
                        ' "x" with xTipoMenda "x" gives 400.
                        If sPVP_MonEXT = Nothing Then
                            If xTipoMenda = "x" Then
                                xPrecio = xPrecio
                            Else
                                xPrecio = Convert.ToDouble(xPrecio) / xTasaVigen
                            End If

                        ElseIf sPVP_MonEXT = "x" Then
                            If xTipoMenda = "x" Then
                                xPrecio = Convert.ToDouble(xPrecio) * xTasaVigen
                            Else
                                xPrecio = xPrecio
                            End If
                        End If

                        Dim xImpuest As Double


                        ' For taxed products when prices include tax, the tax is stripped. At 16
                        ' percent, 116 becomes 116 / 1.16 = 100, rounded to 2 decimals.
                        If sPVPMonImp = "x" And xValueExFi = "S" Then
                            xImpuest = Rs.Fields("Impuesto").Value / 100 + 1
                            xPrecio = CDbl(xPrecio) / xImpuest
                            xPrecio = Math.Round(Convert.ToDouble(xPrecio), 2)
                        End If

                        DataGridView1.Rows(rowIndex).Cells(4).Value = xPrecio

                        If Not IsDBNull(Rs.Fields("IMPUESTO").Value) Then
                            DataGridView1.Rows(rowIndex).Cells(8).Value = Rs.Fields("IMPUESTO").Value
                        Else
                            DataGridView1.Rows(rowIndex).Cells(8).Value = Nothing
                        End If

                        If Not IsDBNull(Rs.Fields("TIPO_PRO").Value) Then
                            DataGridView1.Rows(rowIndex).Cells(9).Value = Rs.Fields("TIPO_PRO").Value
                        Else
                            DataGridView1.Rows(rowIndex).Cells(9).Value = Nothing
                        End If

                        ' Available stock is existence minus reserved. For example, 10 in stock
                        ' with 4 reserved leaves 6.
                        xValueExis = xExistencia - xCelCanRes
                    Else
                        ' An unknown code clears every lookup field, so the checks below see no
                        ' stock rule, no retention and xValid False.
                        xValueExis = 0
                        xValueExFi = Nothing
                        xValueInve = Nothing
                        xStatusInve = Nothing
                        xValid = False
                    End If

                    Rs.Close()
                    ' The converted, tax-stripped price is remembered so the column 4 step can
                    ' tell an untouched database price from one the user typed.
                    xCelPrecio_bd = xPrecio

                    ' Column 5 gets "G" for taxed products and "E" for exempt ones. Exempt rows
                    ' also lose their tax rate in column 8, so no tax is added to their total.
                    If xValueExFi = "S" Then
                        DataGridView1.Rows(rowIndex).Cells(5).Value = "G"
                    ElseIf xValueExFi = "N" Then
                        DataGridView1.Rows(rowIndex).Cells(8).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(5).Value = "E"
                    End If


                    ' The checks run in this order and only the first failure is reported: no
                    ' stock for stock-controlled items, then a duplicate, then an unknown code,
                    ' then a retained product. Code "4999999" bypasses the stock and retention
                    ' checks. Each failure blanks the row and sends the cursor back to column 0.
                    If xValueInve = "I" And xValueExis <= 0 And Not (Cod_Art = "4999999") Then
                        MsgBox("La cantidad es superior a la existencia...", MsgBoxStyle.Information)
                        DataGridView1.Rows(rowIndex).Cells(0).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(2).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(3).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(4).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(5).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(6).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(7).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(8).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(9).Value = Nothing
                        dgvCell = DataGridView1.Rows(rowIndex).Cells(0)
                        KeyProcess = False
                    ElseIf xProd = False Then
                        MsgBox("Ya selecciono este producto con anterioridad...", MsgBoxStyle.Information)
                        DataGridView1.Rows(rowIndex).Cells(0).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(2).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(3).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(4).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(5).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(6).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(7).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(8).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(9).Value = Nothing
                        dgvCell = DataGridView1.Rows(rowIndex).Cells(0)
                        KeyProcess = False
                    ElseIf xValid = False Then
                        MsgBox("No Existe Código de Producto ó el campo esta en blanco...", MsgBoxStyle.Information)
                        DataGridView1.Rows(rowIndex).Cells(0).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(2).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(3).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(4).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(5).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(6).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(7).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(8).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(9).Value = Nothing
                        dgvCell = DataGridView1.Rows(rowIndex).Cells(0)
                        KeyProcess = False
                    ElseIf xStatusInve = "R" And Not (Cod_Art = "4999999") Then
                        MsgBox("producto retenido por proceso de inventario...", MsgBoxStyle.Information)
                        DataGridView1.Rows(rowIndex).Cells(0).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(2).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(3).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(4).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(5).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(6).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(7).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(8).Value = Nothing
                        DataGridView1.Rows(rowIndex).Cells(9).Value = Nothing
                        KeyProcess = False
                    Else
                        ' The code is accepted. Any discount already in column 6 is picked up so
                        ' the total computed below includes it.
                        xDescuentoAc = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(6).Value)
                        ' The currency selector is locked once a line is accepted, so prices
                        ' already converted at one rate are not mixed with another currency.
                        If cmbMoneda.Enabled = True Then
                            cmbMoneda.Enabled = False
                        End If

                        If xValueInve = "S" Then
                            DataGridView1.Rows(rowIndex).DefaultCellStyle.ForeColor = Color.Red
                        End If

                        ' colIndex is 0 here, so the cursor jumps to column 3, the quantity.
                        dgvCell = DataGridView1.Rows(rowIndex).Cells(colIndex + 3)
                        KeyProcess = True
                    End If

                ElseIf colIndex = 3 Then
                    ' Quantity entered. The stock rule is always enforced against fresh figures,
                    ' because xValueExis is zeroed just before the test.
                    Dim xCantArti As Double
                    ' Stock is read again for this row's code before the quantity is checked
                    ' against it.
                    xValueExis = 0
                    xValueInve = Nothing
                    If xValueExis = 0 Then
                        Dim xCodigoArti As String
                        xCodigoArti = Convert.ToString(DataGridView1.Rows(rowIndex).Cells(0).Value)
                        xCantArti = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(3).Value)
                        xDescuentoAc = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(6).Value)

                        Rs.Open("Select *From Producto Where Cod_arti = '" & Replace(xCodigoArti, "'", "''") & "'", Cn)

                        If Not Rs.EOF Then
                            Dim xExistencia As Double

                            If Not IsDBNull(Rs.Fields("CAN_EXIS").Value) Then
                                xExistencia = Rs.Fields("CAN_EXIS").Value
                            Else
                                xExistencia = 0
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

                            xValueExis = xExistencia - xCelCanRes
                        End If

                        Rs.Close()
                    End If

                    ' Moving the current cell commits the edited quantity, so xCanti below reads
                    ' the value the user just typed.
                    dgvCell = DataGridView1.Rows(rowIndex).Cells(colIndex + 1)
                    DataGridView1.CurrentCell = dgvCell
                    Dim xCanti As Double
                    xCanti = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(3).Value)
                    ' Zero or negative quantities are refused and the cursor stays on column 3.
                    If xCanti <= 0 Then
                        MsgBox("Cantidad debe ser superior a 0...", MsgBoxStyle.Information)
                        dgvCell = DataGridView1.Rows(rowIndex).Cells(3)
                    Else
                        If xCanti > xValueExis _
                            And xValueInve = "I" Then
                            MsgBox("La cantidad es superior a la existencia...", MsgBoxStyle.Information)
                            ' An excess quantity on a stock-controlled item is capped, not
                            ' cleared. For example, typing 10 with 6 available sets the cell to 6
                            ' and keeps the cursor on column 3.
                            DataGridView1.Rows(rowIndex).Cells(3).Value = xValueExis
                            dgvCell = DataGridView1.Rows(rowIndex).Cells(3)
                        Else
                            dgvCell = DataGridView1.Rows(rowIndex).Cells(colIndex + 1)
                        End If
                    End If


                    ' The total is rebuilt even when the quantity was refused or capped, using
                    ' whatever value column 3 now holds.
                    KeyProcess = True
                ElseIf colIndex = 4 Then
                    ' Price entered. Moving to column 5 commits the edit before the price and
                    ' discount are read.
                    dgvCell = DataGridView1.Rows(rowIndex).Cells(colIndex + 1)
                    DataGridView1.CurrentCell = dgvCell


                    xDescuentoAc = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(6).Value)
                    Dim xPrecio_vta As String
                    xPrecio_vta = Convert.ToString(DataGridView1.Rows(rowIndex).Cells(colIndex).Value)
                    ' The typed text is passed through CalPrecio before any tax handling.
                    xPrecio_vta = CalPrecio(xPrecio_vta)
                    ' A typed price is treated as tax-included and reduced by the row's tax rate
                    ' (at 16, 116 becomes 100). It is skipped when the price still
                    ' equals the converted database price, which has already had tax removed, so
                    ' that price is not divided twice.
                    If sPVPMonImp = "x" And xValueExFi = "S" And Not xCelPrecio_bd = CDbl(xPrecio_vta) Then
                        Dim xImp As Double
                        xImp = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(8).Value) / 100 + 1
                        xPrecio_vta = CDbl(xPrecio_vta) / xImp
                        xPrecio_vta = Math.Round(Convert.ToDouble(xPrecio_vta), 2)
                    End If
                    ' Val reads the leading numeric part of the string and the stored price is
                    ' rounded to 2 decimals.
                    DataGridView1.Rows(rowIndex).Cells(colIndex).Value = Math.Round(Val(xPrecio_vta), 2)
                    ' The cursor skips the tax-class column 5 and lands on the discount in column
                    ' 6.
                    dgvCell = DataGridView1.Rows(rowIndex).Cells(colIndex + 2)
                    KeyProcess = True
                ElseIf colIndex = 5 Then
                    ' Enter on column 5 only moves to column 6. KeyProcess stays False, so no
                    ' total is computed.
                    dgvCell = DataGridView1.Rows(rowIndex).Cells(colIndex + 1)

                ElseIf colIndex = 6 Then
                    ' Discount entered, as a percentage. Moving to column 7 commits it before it
                    ' is read.
                    dgvCell = DataGridView1.Rows(rowIndex).Cells(colIndex + 1)
                    DataGridView1.CurrentCell = dgvCell
                    xDescuentoAc = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(colIndex).Value)

                    ' The limit is read again for this row's code: another product may have been
                    ' loaded since.
                    Rs.Open(CreaComando("Select DESCUENTO From Producto Where Cod_arti = ?", Convert.ToString(DataGridView1.Rows(rowIndex).Cells(0).Value)))
                    If Not Rs.EOF AndAlso Not IsDBNull(Rs.Fields("DESCUENTO").Value) Then
                        xDescuento = Rs.Fields("DESCUENTO").Value
                    Else
                        xDescuento = 0
                    End If
                    Rs.Close()

                    ' A discount above 100 percent is dropped to 0, and the total is rebuilt
                    ' without it.
                    If xDescuentoAc > 100 Then
                        MsgBox("Descuento Supera al precio de venta...", MsgBoxStyle.Information)
                        dgvCell = DataGridView1.Rows(rowIndex + 1).Cells(0)
                        DataGridView1.Rows(rowIndex).Cells(6).Value = Nothing
                        xDescuentoAc = 0
                        KeyProcess = True
                    Else

                        ' A discount above the product's limit shows the Panel5 key prompt and
                        ' puts focus on txtClave. KeyProcess stays False, so the total waits until
                        ' authorization.
                        If xDescuentoAc > xDescuento Then
                            Panel5.Visible = True
                            Panel5.Left = 704
                            Panel5.Top = 35
                            txtClave.Focus()
                        Else
                            dgvCell = DataGridView1.Rows(rowIndex + 1).Cells(0)
                            KeyProcess = True
                        End If
                    End If

                ElseIf colIndex = 7 Then
                    ' Enter on the total column moves to column 0 of the next row without
                    ' recomputing anything.
                    dgvCell = DataGridView1.Rows(rowIndex + 1).Cells(0)
                    KeyProcess = False
                End If

                ' After every step except the price step, the price cell is made editable only
                ' when sPVPMonLib is "x".
                If Not colIndex = 4 Then
                    If sPVPMonLib = "x" Then
                        DataGridView1.Rows(rowIndex).Cells(4).ReadOnly = False
                    Else
                        DataGridView1.Rows(rowIndex).Cells(4).ReadOnly = True
                    End If
                End If
            End If

            ' Applies whichever target cell the branch above chose.
            DataGridView1.CurrentCell = dgvCell

            ' Row total is quantity times price, minus the discount percentage, plus the tax
            ' percentage on the net. For example, 2 at 50 with 10 percent off and 16 percent tax
            ' gives 100 - 10 = 90, plus 14.4, so 104.4.
            If KeyProcess = True Then
                Dim xCantTota, xDespro, xImpuest, xTotRegis As Double

                xCantTota = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(3).Value)
                xDespro = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(4).Value)
                xImpuest = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(8).Value)

                xDescuentoAc = xCantTota * xDespro * xDescuentoAc / 100
                xTotRegis = (xCantTota * xDespro) - xDescuentoAc
                xImpuest = xTotRegis * xImpuest / 100
                xTotRegis = Math.Round(xTotRegis + xImpuest, 2)
                DataGridView1.Rows(rowIndex).Cells(7).Value = xTotRegis
                ' Once the row total is stored, the form totals are recalculated.
                CalTotaliza()
            End If

        Catch ex As Exception
            ' The shared recordset is closed when an error left it open, so the next Rs.Open does
            ' not fail on an already open recordset.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            MsgBox(ex.Message)
        End Try

        ' Enter is always reported as handled, including after an error, so the grid's own Enter
        ' behaviour of moving down a row never runs.
        Return True
    End Function

    ''' <summary>
    ''' Clicking column 1 opens the product search. The reservation step runs after any click while
    ''' xDevueRes is set.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        Dim dgvCell As DataGridViewCell = DataGridView1.CurrentCell
        Dim colIndex As Integer = dgvCell.ColumnIndex
        Dim rowIndex As Integer = dgvCell.RowIndex
        ' FormAct is set to 7 before BusInv runs, on every click, whatever column was clicked.
        FormAct = 7

        If colIndex = 1 Then
            BusInv()

        End If

        If xDevueRes = True Then
            DevuelveRese()
        End If
    End Sub

    ''' <summary>
    ''' Keeps only the first character of the chosen customer type. For example, a text starting
    ''' with "A" stores "A".
    ''' </summary>
    Private Sub cmbTCliente_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTCliente.SelectedIndexChanged
        xTpoClient = Mid(cmbTCliente.Text, 1, 1)
    End Sub

    ''' <summary>
    ''' Sets a required-field error icon when the field is left empty and clears it when it has
    ''' text.
    ''' </summary>
    Private Sub txtpaciente_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpaciente.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same required-field rule as the patient box, applied to the adviser combo.
    ''' </summary>
    Private Sub cmbAsesor_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAsesor.Validated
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

    ''' <summary>
    ''' Same required-field rule, applied to the customer-type combo.
    ''' </summary>
    Private Sub cmbTCliente_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTCliente.Validated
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

    ''' <summary>
    ''' Resets the form through Limpiar.
    ''' </summary>
    Private Sub btRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRefresh.Click
        Limpiar()
    End Sub

    ''' <summary>
    ''' Button5 and Enter in txtClave both submit the key typed into the Panel5 prompt through
    ''' AutoAcceso.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        AutoAcceso()
    End Sub

    Private Sub txtClave_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClave.KeyPress
        ' Chr(13) is the Enter key.
        If e.KeyChar = Chr(13) Then
            AutoAcceso()
        End If
    End Sub

    ''' <summary>
    ''' Any change of order number clears the grid and the save and returned-reservation flags. A
    ''' non-blank number is then loaded with BusOrden and checked with ValidBusOrden, in that order.
    ''' </summary>
    Private Sub cmbNroOrden_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbNroOrden.SelectedIndexChanged
        DataGridView1.Rows.Clear()
        xValBtGua = False
        xReseDevuelta = False

        If Not cmbNroOrden.Text = Nothing Then
            BusOrden()
            ValidBusOrden()
        End If
    End Sub

    Private Sub btBusClie_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btBusClie.Click
        bTF3()
    End Sub

    Private Sub btActCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btActCliente.Click
        bTF4()
    End Sub

    ''' <summary>
    ''' Acts as a push button: it runs only on becoming checked, then unchecks itself. The second
    ''' CheckedChanged that this raises exits at the guard.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = False Then Exit Sub
        ConsCliente()
        RadioButton1.Checked = False
    End Sub

    ''' <summary>
    ''' The checks run in order and the first failure stops the process: the total must be above 0
    ''' (zero is refused too), the exchange rate must be dated today, and the day-close flag must be
    ''' set. Only then is bTF9 called.
    ''' </summary>
    Private Sub btDsPagos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btDsPagos.Click
        If Convert.ToDouble(txtTotal.Text) <= 0 Then
            MsgBox("Venta no aplica para montos negativos", MsgBoxStyle.Critical)
        ElseIf Not FecCambioTasa = Today Then
            MsgBox("Favor actualiza tasa de cambio para preceder", MsgBoxStyle.Information)
        ElseIf FecCierredia = False Then
            MsgBox("Cierre de día es requerido", MsgBoxStyle.Information)
        Else
            bTF9()
        End If
    End Sub

    ''' <summary>
    ''' The adviser code is the first 5 characters of the selection. For example, "00123 ..." gives
    ''' "00123".
    ''' </summary>
    Private Sub cmbAsesor_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAsesor.SelectedIndexChanged
        xCodVended = Mid(cmbAsesor.Text, 1, 5)
        xCambioVendedor = False

        ' While an order is being modified, choosing an adviser other than xVenMod marks a seller
        ' change, clears the authorization flags and shows the same Panel5 key prompt that is used
        ' for discounts above the limit.
        If Modifica = True And Not xCodVended = xVenMod Then
            xCambioOptometr = False
            xCambioVendedor = True
            xAutorizaVendor = False
            Panel5.Visible = True
            Panel5.Left = 704
            Panel5.Top = 35
            txtClave.Focus()
        End If
    End Sub
#End Region
End Class
