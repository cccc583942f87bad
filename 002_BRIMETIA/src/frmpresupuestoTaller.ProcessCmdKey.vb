' Handles line entry on a quotation grid. Pressing Enter inside DataGridView1 moves the cursor to
' the next cell and, depending on the column being left, looks up the typed product code, checks
' quantity, price or discount, and recomputes the line total before calling CalTotaliza. Product
' and currency lookups go through AbrirConParametro, which runs a parameterized query on Cn into a
' recordset that each caller closes afterwards. Class-level fields such as xValueExFi, xValueExis,
' xCelCanRes and xTipoMenda carry state between keystrokes and from the currency combo to the
' grid, so price conversion depends on a currency having been chosen first. The remaining handlers
' open search dialogs, several of them after setting Globalvariables.FormAct to 1, and send
' clearing, saving, printing and quotation lookup to other members of the form.
Imports ADODB
Partial Public Class frmpresupuestoTaller
    Inherits System.Windows.Forms.Form

    ' Datos de Monedas

    Private Sub AbrirConParametro(ByVal rsDatos As ADODB.Recordset, ByVal sSql As String, ByVal sValor As String)
        ' Builds a command with one bound parameter, so the value never becomes part of the SQL
        ' text. sSql is expected to hold a single ? placeholder, matched by the parameter appended
        ' below.
        Dim cmdSql As New ADODB.Command
        cmdSql.ActiveConnection = Cn
        cmdSql.CommandText = sSql
        ' The size is the string length but never below 1, so an empty code still gets a valid
        ' variable-length parameter: Len("") is 0, and Math.Max turns it into 1.
        cmdSql.Parameters.Append(cmdSql.CreateParameter("pValor", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(Len(sValor), 1), sValor))
        ' rsDatos must be closed on entry. It is left open here, and each caller closes it after
        ' reading.
        rsDatos.Open(cmdSql)
    End Sub

    ''' <summary>
    ''' Handles Enter only while the grid has focus or a cell is being edited; other keys and other
    ''' controls go to the base form. For Enter it chooses the next cell itself and returns True,
    ''' even after an exception, so the grid never applies its own Enter move.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            Dim xPrecio As Double
            Dim fila As Int64
            Dim xRow As DataGridViewRow
            Dim ptxt As String
            Dim xFlag_Prod_Se As Boolean = False
            Dim xFlag_Prod_Est As Boolean
            Dim xPvp_Arti As String
            Dim xcan_Exist As Double
            Dim xDouble As Double
            Dim xCelCan_Vtas As Double
            Dim xDesc As Double
            Dim xPrecioSinImp As Double
            Dim xImp As Double
            Dim xImpuesto As Double
            Dim xTcItbms As Double
            Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            If Not (DataGridView1.Focused OrElse DataGridView1.IsCurrentCellInEditMode) Then Return MyBase.ProcessCmdKey(msg, keyData)
            If keyData <> Keys.Enter Then Return MyBase.ProcessCmdKey(msg, keyData)

            Dim sBcode As String
            Dim bSave As Boolean
            Dim Pr_Exento As Double
            Dim xFlagProduc As String
            Dim vCelda As DataGridViewCell

            ' PERMITE SALTARSE DE UNA CELDA A OTRA
            Dim ColumnIndex As Integer
            Dim RowIndex As Integer

            ' The cell being left decides the branch. vCelda is then replaced with the target
            ' cell, which is applied once near the end.
            vCelda = DataGridView1.CurrentCell
            ColumnIndex = vCelda.ColumnIndex
            RowIndex = vCelda.RowIndex

            ' Enter on the last column wraps to column 0 of the next row, or of row 0 when already
            ' on the last row. Nothing is validated or totalled here because bSave stays False.
            If ColumnIndex = DataGridView1.Columns.Count - 1 Then ' ultimo
                If RowIndex = DataGridView1.Rows.Count - 1 Then vCelda = DataGridView1.Rows(0).Cells(0) Else vCelda = DataGridView1.Rows(RowIndex + 1).Cells(0)
            Else
                ' Column 0 holds the product code. The cursor moves to column 1 first, which
                ' commits the typed code before it is read below.
                If ColumnIndex = 0 Then ' SI LA COLUMNA ES CERO
                    vCelda = DataGridView1.Rows(RowIndex).Cells(ColumnIndex + 1)
                    DataGridView1.CurrentCell = vCelda

                    sBcode = Convert.ToString(DataGridView1.Rows(RowIndex).Cells(ColumnIndex).Value)
                    xFlag_Prod_Se = True

                    ' fila counts rows from 0 so the current row is skipped. Any other row whose
                    ' column 0 equals the code clears xFlag_Prod_Se, marking a duplicate.
                    For Each xRow In DataGridView1.Rows
                        If RowIndex <> fila Then
                            ptxt = Convert.ToString(xRow.Cells(0).Value)
                            If ptxt = sBcode Then
                                xFlag_Prod_Se = False
                            End If
                        End If
                        fila = fila + 1
                    Next
                    ' Only the code "NA" leaves the description cell editable; any other code
                    ' locks it unless a later branch reopens it.
                    If sBcode = "NA" Then
                        DataGridView1.Rows(RowIndex).Cells(2).ReadOnly = False
                    ElseIf sBcode <> "NA" Then
                        DataGridView1.Rows(RowIndex).Cells(2).ReadOnly = True
                    End If

                    ' The lookup runs even for duplicates. Its values are written into the row and
                    ' then wiped by the duplicate branch below.
                    AbrirConParametro(Rs, "Select *From Producto Where Cod_arti = ?", sBcode)

                    If rs.EOF = False Then
                        xFlag_Prod_Est = True
                        ' Precio X
                        If rs.Fields("PVP_ARTI").Value IsNot DBNull.Value Then xPvp_Arti = rs.Fields("PVP_ARTI").Value Else xPvp_Arti = Nothing
                        If rs.Fields("CAN_EXIS").Value IsNot DBNull.Value Then xcan_Exist = rs.Fields("CAN_EXIS").Value Else xcan_Exist = 0
                        If rs.Fields("CAN_RESE").Value IsNot DBNull.Value Then xCelCanRes = rs.Fields("CAN_RESE").Value Else xCelCanRes = 0 ' RESERVAS
                        If rs.Fields("STA_INV").Value IsNot DBNull.Value Then xFlagProduc = rs.Fields("STA_INV").Value Else xFlagProduc = Nothing
                        If rs.Fields("INVENTARIO").Value IsNot DBNull.Value Then xValueInve = rs.Fields("INVENTARIO").Value Else xValueInve = Nothing
                        If rs.Fields("VTAS_GRAV").Value IsNot DBNull.Value Then xValueExFi = rs.Fields("VTAS_GRAV").Value Else xValueExFi = Nothing ' exento de ITBMS

                        If rs.Fields("DES_Arti").Value IsNot DBNull.Value Then
                            DataGridView1.Rows(RowIndex).Cells(2).Value = rs.Fields("DES_Arti").Value
                        Else
                            DataGridView1.Rows(RowIndex).Cells(2).Value = Nothing
                        End If
                        If rs.Fields("CAN_VTAS").Value IsNot DBNull.Value Then
                            DataGridView1.Rows(RowIndex).Cells(3).Value = rs.Fields("CAN_VTAS").Value
                        Else
                            DataGridView1.Rows(RowIndex).Cells(3).Value = Nothing
                        End If

                        ' The stored price is adjusted by sPVP_MonEXT and the currency chosen in
                        ' cmbMoneda (xTipoMenda). Example with a price of 50 and xTasaVigen 2: if
                        ' sPVP_MonEXT is unset or empty, an "x" currency keeps 50 and any other
                        ' gets 25. If sPVP_MonEXT is "x", an "x" currency gets 100 and others keep
                        ' 50. Any other sPVP_MonEXT leaves the price unchanged.
                        If Globalvariables.sPVP_MonEXT = Nothing Then
                            If xTipoMenda = "x" Then
                                xPvp_Arti = xPvp_Arti
                            Else
                                xPvp_Arti = Convert.ToDouble(xPvp_Arti) / xTasaVigen
                            End If
                        ElseIf Globalvariables.sPVP_MonEXT = "x" Then ' la opcion del .ini es DOLARES
                            If xTipoMenda = "x" Then
                                xPvp_Arti = Convert.ToDouble(xPvp_Arti) * xTasaVigen
                            Else
                                xPvp_Arti = xPvp_Arti
                            End If
                        End If

                        ' When sPVPMonImp is "x" and VTAS_GRAV is "S", the product's tax is backed
                        ' out of the price. Impuesto 7 gives a divisor of 1.07, so 107 becomes
                        ' 100.00.
                        If Globalvariables.sPVPMonImp = "x" And xValueExFi = "S" Then
                            xImp = (rs.Fields("Impuesto").Value / 100) + 1
                            xPvp_Arti = CDbl(xPvp_Arti) / xImp
                            xPvp_Arti = Math.Round(Convert.ToDouble(xPvp_Arti), 2)  ' Calculo inverso del precio 
                        End If

                        DataGridView1.Rows(RowIndex).Cells(4).Value = xPvp_Arti

                        If Not rs.Fields("IMPUESTO").Value Is DBNull.Value Then
                            DataGridView1.Rows(RowIndex).Cells(8).Value = rs.Fields("IMPUESTO").Value
                        Else
                            DataGridView1.Rows(RowIndex).Cells(8).Value = Nothing
                        End If
                        If Not rs.Fields("TIPO_PRO").Value Is DBNull.Value Then
                            DataGridView1.Rows(RowIndex).Cells(9).Value = rs.Fields("TIPO_PRO").Value
                        Else
                            DataGridView1.Rows(RowIndex).Cells(9).Value = Nothing
                        End If

                        ' Available stock is existence minus reserved. For example, CAN_EXIS 10
                        ' and CAN_RESE 3 give xValueExis 7, which the quantity branch checks
                        ' later.
                        xValueExis = xcan_Exist - xCelCanRes ' Exitencia restando la reserva

                    Else

                        ' For an unknown code, stock and flags are reset so values from the
                        ' previous lookup do not carry into this row or into the quantity check.
                        xValueExis = 0
                        xValueExFi = Nothing
                        xValueInve = Nothing
                        xFlagProduc = Nothing
                        xFlag_Prod_Est = False

                    End If

                    ' Closed here, before any branch below reopens Rs.
                    rs.Close()
                    ' Column 5 shows G for taxable lines and E for exempt ones. Exempt lines also
                    ' lose the tax rate in column 8, so their total adds no tax. Any other
                    ' VTAS_GRAV value leaves both cells unchanged.
                    If xValueExFi = "S" Then
                        DataGridView1.Rows(RowIndex).Cells(5).Value = "G"
                    ElseIf xValueExFi = "N" Then
                        DataGridView1.Rows(RowIndex).Cells(8).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(5).Value = "E"
                    End If

                    ' Branch order matters. A duplicate is rejected first, then an unknown code
                    ' (unless sTaller is "x"), then a product with STA_INV "R", then the reserved
                    ' code, and only then is the line accepted. Each rejection clears columns 0
                    ' and 2 to 9 and leaves bSave False. The first two rejections also send the
                    ' cursor back to column 0, while the other two leave it on column 1.
                    If xFlag_Prod_Se = False Then
                        MsgBox("Ya selecciono este producto con anterioridad...", MsgBoxStyle.Information)
                        DataGridView1.Rows(RowIndex).Cells(0).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(2).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(3).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(4).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(5).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(6).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(7).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(8).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(9).Value = Nothing
                        vCelda = DataGridView1.Rows(RowIndex).Cells(0)
                        bSave = False
                    ElseIf xFlag_Prod_Est = False Then
                        ' With sTaller "x", an unknown code is accepted as a free-text line. The
                        ' description cell opens and takes the cursor, and the IMPUESTO of the IVA
                        ' row with TIPO 'G' is copied into column 8.
                        If Globalvariables.sTaller = "x" Then ' si la variable sTaller = x abre la linea 
                            vCelda = DataGridView1.Rows(RowIndex).Cells(2)
                            DataGridView1.Rows(RowIndex).Cells(2).ReadOnly = False
                            Pr_Exento = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(6).Value)
                            ' Disabling the currency combo once a line is accepted keeps
                            ' xTipoMenda, and with it the price conversion above, fixed while
                            ' lines exist.
                            If cmbMoneda.Enabled = True Then cmbMoneda.Enabled = False
                            If xValueInve = "S" Then
                                DataGridView1.Rows(RowIndex).DefaultCellStyle.ForeColor = Color.Red ' cambia a rojo el codigo si es inventariable
                            End If
                            ' Rs was closed above, so it can be reopened here. This query uses no
                            ' user input.
                            Rs.Open("Select *From IVA Where TIPO = 'G'", Cn)
                            If rs.EOF = False Then
                                If Not rs.Fields("IMPUESTO").Value Is DBNull.Value Then
                                    DataGridView1.Rows(RowIndex).Cells(8).Value = rs.Fields("IMPUESTO").Value
                                End If
                            End If
                            rs.Close()
                            bSave = True
                        Else
                            MsgBox("No Existe Código de Producto ó el campo esta en blanco...", MsgBoxStyle.Information)
                            DataGridView1.Rows(RowIndex).Cells(0).Value = Nothing
                            DataGridView1.Rows(RowIndex).Cells(2).Value = Nothing
                            DataGridView1.Rows(RowIndex).Cells(3).Value = Nothing
                            DataGridView1.Rows(RowIndex).Cells(4).Value = Nothing
                            DataGridView1.Rows(RowIndex).Cells(5).Value = Nothing
                            DataGridView1.Rows(RowIndex).Cells(6).Value = Nothing
                            DataGridView1.Rows(RowIndex).Cells(7).Value = Nothing
                            DataGridView1.Rows(RowIndex).Cells(8).Value = Nothing
                            DataGridView1.Rows(RowIndex).Cells(9).Value = Nothing
                            vCelda = DataGridView1.Rows(RowIndex).Cells(0)
                            bSave = False
                        End If
                    ElseIf xFlagProduc = "R" And sBcode <> "4999999" Then
                        MsgBox("producto retenido por proceso de inventario...", MsgBoxStyle.Information)
                        DataGridView1.Rows(RowIndex).Cells(0).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(2).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(3).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(4).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(5).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(6).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(7).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(8).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(9).Value = Nothing
                        bSave = False
                    ElseIf sBcode = "4999999" Then
                        MsgBox("Código exclusivo para Orden de Trabajo...", MsgBoxStyle.Information)
                        DataGridView1.Rows(RowIndex).Cells(0).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(2).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(3).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(4).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(5).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(6).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(7).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(8).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(9).Value = Nothing
                        bSave = False
                    Else
                        ' For an accepted product, the cursor jumps from column 0 to the quantity
                        ' in column 3. The line total is then recomputed using whatever discount
                        ' is already in column 6.
                        Pr_Exento = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(6).Value)
                        If cmbMoneda.Enabled = True Then
                            cmbMoneda.Enabled = False
                        End If
                        If xValueInve = "S" Then
                            DataGridView1.Rows(RowIndex).DefaultCellStyle.ForeColor = Color.Red ' cambia a rojo el codigo si es inventariable
                        End If

                        vCelda = DataGridView1.Rows(RowIndex).Cells(ColumnIndex + 3)
                        bSave = True
                    End If

                ElseIf ColumnIndex = 2 Then
                    ' Leaving the description cell simply advances to the quantity.
                    vCelda = DataGridView1.Rows(RowIndex).Cells(ColumnIndex + 1)
                ElseIf ColumnIndex = 3 Then

                    ' Column 3 is the quantity. When xValueExis is 0, for instance after an
                    ' unknown code or when everything is reserved, the stock fields are re-read
                    ' for the row's code before the quantity is checked.
                    Pr_Exento = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(6).Value)
                    If xValueExis = 0 Then ' cuando ya se han vendido todas las existencias este if lo obliga a que no deje capturar una cantidad 
                        sBcode = Convert.ToString(DataGridView1.Rows(RowIndex).Cells(0).Value)
                        xcan_Exist = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(3).Value)
                        Pr_Exento = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(6).Value)
                        AbrirConParametro(Rs, "Select *From Producto Where Cod_arti = ?", sBcode)
                        If rs.EOF = False Then
                            If Not rs.Fields("CAN_EXIS").Value Is DBNull.Value Then
                                xcan_Exist = rs.Fields("CAN_EXIS").Value
                            Else
                                xcan_Exist = 0
                            End If
                            If Not rs.Fields("CAN_RESE").Value Is DBNull.Value Then
                                xCelCanRes = rs.Fields("CAN_RESE").Value
                            Else
                                xCelCanRes = 0 ' RESERVAS
                            End If
                            If Not rs.Fields("INVENTARIO").Value Is DBNull.Value Then
                                xValueInve = rs.Fields("INVENTARIO").Value
                            Else
                                xValueInve = Nothing
                            End If
                            xValueExis = xcan_Exist - xCelCanRes ' Exitencia restando la reserva
                        End If
                        rs.Close()
                    End If

                    vCelda = DataGridView1.Rows(RowIndex).Cells(ColumnIndex + 1)

                    ' Changing CurrentCell commits the typed quantity before it is read from
                    ' column 3.
                    DataGridView1.CurrentCell = vCelda ' coge la posicion del cursor

                    xCelCan_Vtas = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(3).Value) ' asigna a la variable global
                    ' A quantity of 0 or less shows a message and keeps the cursor on column 3.
                    ' bSave is still set, so the total is recomputed with that quantity.
                    If xCelCan_Vtas <= 0 Then
                        MsgBox("Cantidad debe ser superior a 0...", MsgBoxStyle.Information)
                        vCelda = DataGridView1.Rows(RowIndex).Cells(3)
                    Else
                        vCelda = DataGridView1.Rows(RowIndex).Cells(ColumnIndex + 1)
                    End If
                    bSave = True
                ElseIf ColumnIndex = 4 Then
                    ' Column 4 is the price. Moving CurrentCell first commits the typed value
                    ' before it is read.
                    vCelda = DataGridView1.Rows(RowIndex).Cells(ColumnIndex + 1)
                    DataGridView1.CurrentCell = vCelda ' coge la posicion del cursor
                    Pr_Exento = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(6).Value) ' Evaluando Pr_Exento
                    xPvp_Arti = Convert.ToString(DataGridView1.Rows(RowIndex).Cells(ColumnIndex).Value)
                    ' This step applies only when the user typed a price different from
                    ' xCelPrecio_bd. It treats the typed price as tax-included and divides by
                    ' one plus the line's tax rate, so 116 at 16 % becomes 100.00. xValueExFi
                    ' still holds the value from the last product looked up.
                    xPvp_Arti = Funciones.CalPrecio(xPvp_Arti)
                    If Globalvariables.sPVPMonImp = "x" And xValueExFi = "S" And xCelPrecio_bd <> CDbl(xPvp_Arti) Then ' xValueExFi exento de itbms
                        ' The rate comes from the row's column 8, not from the product record, so
                        ' a free-text line uses the IVA rate copied in when it was accepted.
                        xTcItbms = (Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(8).Value) / 100) + 1
                        xPvp_Arti = CDbl(xPvp_Arti) / xTcItbms ' Calculo iverso al Precio
                        xPvp_Arti = Math.Round(Convert.ToDouble(xPvp_Arti), 2)
                    End If
                    ' Val reads the leading number of the string, and the result is written back
                    ' rounded to 2 decimals. The cursor then skips column 5 and goes to the
                    ' discount in column 6.
                    DataGridView1.Rows(RowIndex).Cells(ColumnIndex).Value = Math.Round(Val(xPvp_Arti), 2)
                    vCelda = DataGridView1.Rows(RowIndex).Cells(ColumnIndex + 2)
                    bSave = True
                ElseIf ColumnIndex = 5 Then
                    vCelda = DataGridView1.Rows(RowIndex).Cells(ColumnIndex + 1)
                ElseIf ColumnIndex = 6 Then
                    vCelda = DataGridView1.Rows(RowIndex).Cells(ColumnIndex + 1)
                    DataGridView1.CurrentCell = vCelda ' coge la posicion del cursor
                    ' Column 6 is a discount percentage applied to quantity × price. Anything
                    ' above 100 is cleared and treated as 0 before the total is recomputed. In
                    ' both cases the cursor goes to column 0 of the next row.
                    Pr_Exento = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(ColumnIndex).Value) ' Descuento
                    If Pr_Exento > 100 Then
                        MsgBox("Descuento Supera al precio de venta...", MsgBoxStyle.Information)
                        vCelda = DataGridView1.Rows(RowIndex + 1).Cells(0)
                        DataGridView1.Rows(RowIndex).Cells(6).Value = Nothing
                        Pr_Exento = 0
                        bSave = True
                    Else
                        vCelda = DataGridView1.Rows(RowIndex + 1).Cells(0)
                        bSave = True
                    End If
                ElseIf ColumnIndex = 7 Then
                    ' Column 7 holds the computed line total, so Enter just moves on without
                    ' recomputing.
                    vCelda = DataGridView1.Rows(RowIndex + 1).Cells(0)
                    bSave = False
                End If
                ' After any column except the price, column 4 is unlocked only when sPVPMonLib is
                ' "x" and locked otherwise. The price branch itself leaves the lock as it is.
                If ColumnIndex <> 4 Then
                    If Globalvariables.sPVPMonLib = "x" Then
                        DataGridView1.Rows(RowIndex).Cells(4).ReadOnly = False
                    Else
                        DataGridView1.Rows(RowIndex).Cells(4).ReadOnly = True
                    End If
                End If
            End If

            ' This is the one place where the chosen target becomes the current cell; the branches
            ' above only set vCelda.
            DataGridView1.CurrentCell = vCelda

            ' Line total is (quantity × price − discount) plus tax on that net amount. Example: 3
            ' × 10 with a 10% discount takes off 3, leaving 27; 7% tax adds 1.89, so column 7 gets
            ' 28.89. CalTotaliza is called afterwards.
            If bSave Then
                xcan_Exist = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(3).Value)
                xPrecio = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(4).Value)
                xImpuesto = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(8).Value)
                xDesc = (xcan_Exist * xPrecio * Pr_Exento) / 100
                xPrecioSinImp = (xcan_Exist * xPrecio) - xDesc
                xImp = (xPrecioSinImp * xImpuesto) / 100
                xDouble = Math.Round((xPrecioSinImp + xImp), 2)
                DataGridView1.Rows(RowIndex).Cells(7).Value = xDouble
                CalTotaliza()
            End If
        Catch ex As Exception
            ' A failed lookup can leave Rs open. It is closed here so the next AbrirConParametro
            ' or Rs.Open on it can succeed. The message is shown and the key is still consumed.
            If Rs IsNot Nothing AndAlso (Rs.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then Rs.Close()
            MsgBox(ex.Message)

        End Try

        Return True
    End Function

    Private Sub btAddClie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddClie.Click
        ' FormAct is set to 1 before the dialog opens, as several search handlers below also do.
        Globalvariables.FormAct = 1
        frmAddCliente.ShowDialog()
    End Sub

    Private Sub btBusPro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBusPro.Click
        Call BusInv()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim vCelda As DataGridViewCell

        Dim ColumnIndex As Integer
        Dim RowIndex As Integer

        vCelda = Me.DataGridView1.CurrentCell
        ColumnIndex = vCelda.ColumnIndex
        RowIndex = vCelda.RowIndex
        Globalvariables.FormAct = 1
        ' Clicking a cell in column 1 opens the product search through BusInv; other columns only
        ' set FormAct.
        If ColumnIndex = 1 Then
            BusInv()
        End If
    End Sub

    Private Sub txtCedula_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCedula.KeyPress
        ' Enter (character 13) in the ID box starts the client search.
        If AscW(e.KeyChar) = 13 Then
            Globalvariables.FormAct = 1
            BusClie()
        End If
    End Sub

    Private Sub cmdVendedor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVendedor.SelectedIndexChanged
        ' The seller code is the first five characters of the combo text.
        xCodVended = Mid(Me.cmdVendedor.Text, 1, 5)
    End Sub

    Private Sub cmbMoneda_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Looks up the chosen currency by its Tip_Moneda text and stores its code, symbol and
        ' MONEDA_LOCAL flag; xTipoMenda drives the price conversion in ProcessCmdKey. If no row
        ' matches, the previous values stay. The summary labels then get the symbol appended, and
        ' Mostrar_Tasa runs.
        Try
            ' Moneda seleccionada
            AbrirConParametro(RC, "Select *from SUMON Where Tip_Moneda = ?", Me.cmbMoneda.Text)
            If RC.EOF = False Then
                xCodDivisa = RC.Fields("Codigo").Value
                xSimbolo = RC.Fields("SIMBOLO").Value

                If Not RC.Fields("MONEDA_LOCAL").Value Is DBNull.Value Then
                    xTipoMenda = RC.Fields("MONEDA_LOCAL").Value
                Else
                    xTipoMenda = Nothing
                End If
            End If

            RC.Close()

            Label11.Text = "Descuento " & xSimbolo
            Label10.Text = "Exento " & xSimbolo
            Label9.Text = "Gravable " & xSimbolo
            Label7.Text = "Impuesto " & xSimbolo
            Label12.Text = "Total " & xSimbolo

            Mostrar_Tasa()

        Catch ex As Exception
            ' Closes RC if the failure left it open. Inside a Catch, VB's Err.Description carries
            ' the caught exception's message.
            If RC IsNot Nothing AndAlso (RC.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then RC.Close()
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub btBusClie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBusClie.Click
        ' Clears the form before the client search dialog, then returns focus to the client code
        ' box.
        Call Limpiar()
        Globalvariables.FormAct = 1
        With frmConsultaCliente
            .TextBox1.Focus()
            .ShowDialog()
        End With
        txtCodigo.Focus()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call AutoAcceso()
    End Sub

    Private Sub txtClave_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClave.KeyPress
        If AscW(e.KeyChar) = 13 Then
            Call AutoAcceso()
        End If
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub btConsPresu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btConsPresu.Click
        ' Clears the form and recomputes totals, then sets xBusPreDB to True and xGuardaPr to
        ' False and shows Panel6 at a fixed position. Button1 and Enter in txtPresu set xBusPreDB
        ' back to False.
        Call Limpiar()
        Call CalTotaliza()
        xBusPreDB = True
        xGuardaPr = False
        Me.Panel6.Visible = True
        Me.Panel6.Left = 336
        Me.Panel6.Top = 3

        txtPresu.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call Limpiar()
        Call CalTotaliza()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        txtPresu.Focus()
        Globalvariables.FormAct = 1
        ConsultaPresupuesto.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Searches only when a quotation number was typed, but hides the panel and resets
        ' xBusPreDB either way.
        If txtPresu.Text <> Nothing Then Call BusPresu()
        Me.Panel6.Visible = False
        xBusPreDB = False
    End Sub

    Private Sub txtPresu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPresu.KeyPress
        ' Enter runs the search without the empty-text check that Button1 makes.
        If AscW(e.KeyChar) = 13 Then
            Call BusPresu()
            Me.Panel6.Visible = False
            xBusPreDB = False
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call PrintPresu()
    End Sub

    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        ' Saving goes through Actializa.
        Call Actializa()
    End Sub

    Private Sub txtCodigo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress
        If AscW(e.KeyChar) = 13 Then
            ' Unchecking RadioButton1 raises its CheckedChanged when it was checked, and that
            ' handler also calls BusClie, so the search can run twice.
            Me.txtCedula.Text = Nothing
            Me.RadioButton1.Checked = False
            Globalvariables.FormAct = 1
            BusClie()
        End If
    End Sub

    Private Sub txtCodigo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodigo.TextChanged

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Runs on both checking and unchecking, so either change triggers a client search.
        BusClie()
    End Sub

End Class
