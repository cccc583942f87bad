' Handles Return and Delete in a purchase-entry grid, moving the cursor from column to column and
' keeping each grid row in step with a temporary SIPEDC row. Each SIPEDC row is found by supplier,
' invoice number, article code and nro_retencion, a per-row sequence number kept in grid column 10
' and drawn from the shared counter xMaximoProgr. Column 0 loads an article from PRODUCTO, and
' column 2 creates one when the code is unknown. Columns 3, 4 and 6 write quantity, cost and
' discount, after which the row total is recalculated and CalTotaliza is called. Every literal
' passes through TextoSql, and the shared recordsets Rs and Rc are closed after each use so they
' can be opened again.
Partial Public Class frmCompMercancia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles only Return and Delete while the grid has focus or is in edit mode; Delete only
    ''' outside cell editing, where it erases a character. Every other key goes to the base class.
    ''' For handled keys the function returns True, so the grid does not also move its own cursor.
    ''' Errors are shown in a message box and the key still counts as handled.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message,
                                                   ByVal keyData As Keys) As Boolean
        'Se Usa para procesar el movimiento automático del cursos en el DATAGRIG    
        Dim sCodArti As String = Nothing
        Dim nImpuesto As Double
        Dim Xcant_vtas As Double
        Dim nPrecio As String
        Dim nPrecioUni As Double
        Dim nDesc As Double
        Dim nmontotal As Double
        Dim ActPr As Boolean = False
        Dim xProc As Boolean
        Dim sGravado As String
        Dim nNro_renva As Integer
        Dim sInventario As String
        Dim addCodiPrinci As String
        Try

            ''VEO DONDE ESTOY PARADO Y QUE VALOR ESTA EN ESE ESPACIO

            DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            Dim nRow As Integer
            Dim nCol As Integer
            ' Keys pressed while neither the grid has focus nor a cell is being edited are left to
            ' the base class untouched.
            If DataGridView1.Focused = True OrElse DataGridView1.IsCurrentCellInEditMode = True Then
            Else
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            ' Only Return, or Delete outside cell editing, get past this test. For example, Delete
            ' while editing gives True And (False Or True), so the key goes to the base class.
            If keyData <> Keys.Return And (keyData <> Keys.Delete Or DataGridView1.IsCurrentCellInEditMode) Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            ' CeldActual is the cell the cursor will move to; each branch below overwrites it, and
            ' it is applied at the end of the Try block.
            Dim CeldActual As System.Windows.Forms.DataGridViewCell = _
                    DataGridView1.CurrentCell
            nCol = CeldActual.ColumnIndex    'ObtÉn la columna del Data
            nRow = CeldActual.RowIndex       'Obtén la fila del Data
            ' Return on the last column wraps to column 0 of the next row, or of row 0 from the
            ' last row, and in that case no database work is done.
            If nCol = DataGridView1.Columns.Count - 1 Then     '''Obtén el número de Columnas, la última y paso a la primera columna
                If nRow = DataGridView1.Rows.Count - 1 Then    '''última fila
                    CeldActual = DataGridView1.Rows(0).Cells(0)
                Else
                    CeldActual = DataGridView1.Rows(nRow + 1).Cells(0)
                End If


            ElseIf keyData = Keys.Delete Then  'Oprimio Tecla suprimir
                ' Delete removes only the SIPEDC row that matches this article and this row's
                ' sequence number.
                sCodArti = Convert.ToString(DataGridView1.Rows(nRow).Cells(0).Value)
                nNro_renva = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(10).Value)
                Cn.Execute("DELETE FROM SIPEDC WHERE Cod_Prov = '" & TextoSql(txtCodProv.Text) & "' and nro_fact = '" & TextoSql(txtFactura.Text) & "' and cod_arti = '" & TextoSql(sCodArti) & "' and nro_retencion = '" & CStr(nNro_renva) & "'")
                ' The Delete path returns the base class result directly, so it skips the total
                ' recalculation and the final Return True.
                Return MyBase.ProcessCmdKey(msg, keyData)
            ElseIf nCol = 0 Then
                ' The cursor is placed on column 1 at once; CeldActual is changed again further
                ' down depending on what the lookup finds.
                CeldActual = DataGridView1.Rows(nRow).Cells(nCol + 1)
                DataGridView1.CurrentCell = CeldActual
                sCodArti = Convert.ToString(DataGridView1.Rows(nRow).Cells(nCol).Value)
                nNro_renva = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(10).Value)
                ' This DELETE has no article filter, so whatever article was stored earlier under
                ' this row's sequence number is removed before the code just typed is loaded.
                Cn.Execute("DELETE FROM SIPEDC WHERE Cod_Prov = '" & TextoSql(txtCodProv.Text) & "' and nro_fact = '" & TextoSql(txtFactura.Text) & "' and nro_retencion = '" & CStr(nNro_renva) & "'")
                With Rs
                    .Open("Select *From Producto Where Cod_arti = '" & TextoSql(sCodArti) & "'", Cn)
                    If Not .EOF Then
                        ' The row gets a fresh sequence number from the shared counter, and the
                        ' SIPEDC insert further down uses that same number.
                        xMaximoProgr = xMaximoProgr + 1
                        DataGridView1.Rows(nRow).Cells(10).Value = xMaximoProgr
                        xProc = True
                        If Not IsDBNull(.Fields("COSTO").Value) Then
                            nPrecio = .Fields("COSTO").Value
                        Else
                            nPrecio = Nothing
                        End If
                        If Not IsDBNull(.Fields("STA_INV").Value) Then
                            sInventario = .Fields("STA_INV").Value
                        Else
                            sInventario = Nothing
                        End If
                        If Not IsDBNull(.Fields("INVENTARIO").Value) Then
                            xValueInve = .Fields("INVENTARIO").Value
                        Else
                            xValueInve = Nothing
                        End If
                        If Not IsDBNull(.Fields("COMP_GRAV").Value) Then
                            sGravado = .Fields("COMP_GRAV").Value
                        Else
                            sGravado = Nothing
                        End If
                        If Not IsDBNull(.Fields("DES_Arti").Value) Then
                            DataGridView1.Rows(nRow).Cells(2).Value = .Fields("DES_Arti").Value
                        Else
                            DataGridView1.Rows(nRow).Cells(2).Value = Nothing
                        End If
                        If Not IsDBNull(.Fields("CAN_VTAS").Value) Then
                            DataGridView1.Rows(nRow).Cells(3).Value = .Fields("CAN_VTAS").Value
                        Else
                            DataGridView1.Rows(nRow).Cells(3).Value = Nothing
                        End If
                        ' The cost is converted with xTasaVigen. With sPVP_MonEXT empty and
                        ' xTipoMenda not "x", a cost of 100 at rate 4 becomes 25. With both set to
                        ' "x" it becomes 400. Every other combination leaves it unchanged.
                        If sPVP_MonEXT = Nothing Then
                            If xTipoMenda = "x" Then
                                nPrecio = nPrecio
                            Else
                                nPrecio = Convert.ToDouble(nPrecio) / xTasaVigen
                            End If
                        ElseIf sPVP_MonEXT = "x" Then
                            If xTipoMenda = "x" Then
                                nPrecio = Convert.ToDouble(nPrecio) * xTasaVigen
                            Else
                                nPrecio = nPrecio
                            End If
                        End If
                        DataGridView1.Rows(nRow).Cells(4).Value = nPrecio
                        ' xPorc_IVA and Prod_Loc change only when the product has a value for
                        ' them; otherwise they keep the values of an earlier row, and those values
                        ' go into the SIPEDC insert.
                        If Not IsDBNull(.Fields("IMPUESTO").Value) Then
                            DataGridView1.Rows(nRow).Cells(8).Value = .Fields("IMPUESTO").Value
                            xPorc_IVA = .Fields("IMPUESTO").Value
                        Else
                            DataGridView1.Rows(nRow).Cells(8).Value = Nothing
                        End If
                        If Not IsDBNull(.Fields("TIPO_PRO").Value) Then
                            DataGridView1.Rows(nRow).Cells(9).Value = .Fields("TIPO_PRO").Value
                            Prod_Loc = .Fields("TIPO_PRO").Value
                        Else
                            DataGridView1.Rows(nRow).Cells(9).Value = Nothing
                        End If
                    Else
                        ' An unknown code clears the product flags, so none of the checks below
                        ' match by accident on values left from an earlier row.
                        sGravado = Nothing
                        xValueInve = Nothing
                        sInventario = Nothing
                        xProc = False
                    End If
                    .Close()
                End With
                ' The description is locked for a known article; the new-article branch opens it
                ' again.
                DataGridView1.Rows(nRow).Cells(2).ReadOnly = True

                ' COMP_GRAV "S" marks the row "G". "N" marks it "E" and clears the tax percentage.
                ' Any other value leaves column 5 as it was.
                If sGravado = "S" Then
                    DataGridView1.Rows(nRow).Cells(5).Value = "G"
                ElseIf sGravado = "N" Then  'IMPUESTOS
                    DataGridView1.Rows(nRow).Cells(8).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(5).Value = "E"
                End If
                ' This check comes first. Cells 0 and 2–9 are cleared and the cursor goes back to
                ' column 0, while column 10 keeps the sequence number just assigned.
                If xValueInve = "S" Then
                    MsgBox("Los productos de servicio no aplican para entradas de mercancía ", MsgBoxStyle.Information)
                    DataGridView1.Rows(nRow).Cells(0).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(2).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(3).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(4).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(5).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(6).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(7).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(8).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(9).Value = Nothing
                    CeldActual = DataGridView1.Rows(nRow).Cells(0)
                    ActPr = False
                ElseIf Not xProc And sCodArti <> Nothing Then
                    DataGridView1.Rows(nRow).Cells(2).ReadOnly = False
                    ' Mono keeps a cell of a read-only column read-only; the column is opened as well.
                    DataGridView1.Columns(2).ReadOnly = False
                    nDesc = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(6).Value)
                    If cmbMoneda.Enabled = True Then cmbMoneda.Enabled = False
                    If xValueInve = "S" Then
                        DataGridView1.Rows(nRow).DefaultCellStyle.ForeColor = Color.Red
                    End If
                    CeldActual = DataGridView1.Rows(nRow).Cells(nCol + 2)
                    'Agregado 07/12/18
                    If ActPanel5 = True Then
                        With frmCompSelTpoAlmacen
                            .txtCodAlmacen.Focus()
                            .ShowDialog()
                        End With
                    End If
                    'FIN.  07/12/18
                    ActPr = True
                ElseIf sInventario = "R" And sCodArti <> "4999999" Then 'PRODUCTOS RETENIDOS
                    MsgBox("producto retenido por proceso de inventario...", MsgBoxStyle.Information)
                    DataGridView1.Rows(nRow).Cells(0).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(2).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(3).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(4).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(5).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(6).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(7).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(8).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(9).Value = Nothing
                    ActPr = False
                ElseIf sCodArti = "4999999" Then
                    MsgBox("Código exclusivo para Orden de Trabajo...", MsgBoxStyle.Information)
                    DataGridView1.Rows(nRow).Cells(0).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(2).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(3).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(4).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(5).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(6).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(7).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(8).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(9).Value = Nothing
                    ActPr = False
                ElseIf sCodArti = Nothing Then
                    MsgBox("Campo requerido, introduzca código para precarga", MsgBoxStyle.Information)
                    DataGridView1.Rows(nRow).Cells(0).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(2).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(3).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(4).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(5).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(6).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(7).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(8).Value = Nothing
                    DataGridView1.Rows(nRow).Cells(9).Value = Nothing
                    ActPr = False
                Else
                    ' nDesc holds the discount percentage from column 6; the total calculation at
                    ' the end reads it.
                    nDesc = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(6).Value)
                    ' Once a row has been loaded, the currency combo is disabled, so later rows
                    ' use the same currency.
                    If cmbMoneda.Enabled = True Then cmbMoneda.Enabled = False
                    If xValueInve = "S" Then
                        DataGridView1.Rows(nRow).DefaultCellStyle.ForeColor = Color.Red
                    End If
                    ' For a known article the cursor skips the description and lands on the
                    ' quantity column.
                    CeldActual = DataGridView1.Rows(nRow).Cells(nCol + 3)
                    ' The SIPEDC row is written only when both supplier and invoice are filled. It
                    ' starts with zero quantity, zero unit amount and zero total, and later
                    ' columns fill these in.
                    If txtCodProv.Text <> Nothing And txtFactura.Text <> Nothing Then
                        lblMsgSafe.Visible = True
                        Cn.Execute("Insert Into SIPEDC (Cod_Arti,can_arti,monto_uni,status,p_desc,monto_tot,p_impuesto,iva_retenido,cod_suc,Cod_Prov,tipo_suc,nro_fact,nro_orden,control,cd_pago,fecha,nro_retencion) " & _
                                          "Values ('" & TextoSql(sCodArti) & "', '" & 0 & "', '" & 0 & "', '" & TextoSql(sGravado) & "', '" & 0 & "', '" & 0 & "', '" & xPorc_IVA & "', '" & Prod_Loc & "', '" & xCodDivisa & "', '" & TextoSql(txtCodProv.Text) & "', '" & Sta_Entra & "', '" & TextoSql(txtFactura.Text) & "', '" & TextoSql(txtOrden.Text) & "', '" & TextoSql(txtControl.Text) & "', '" & TextoSql(txtDiaVence.Text) & "', '" & DateTimePicker1.Value & "', '" & xMaximoProgr & "')")
                    End If
                    ActPr = True
                End If

            ElseIf nCol = 2 Then
                ' Column 2 handles the description typed for a new article; the grid code is then
                ' replaced with the value in addCodiProd.
                BusTipo()    '''Selecciona tipo con que trabajará el producto
                CeldActual = DataGridView1.Rows(nRow).Cells(nCol + 1)
                DataGridView1.CurrentCell = CeldActual
                ' Mid keeps at most the first 250 characters of the description.
                addCodiPrinci = Mid(Convert.ToString(DataGridView1.Rows(nRow).Cells(nCol).Value), 1, 250)
                ' In VB an empty string equals Nothing, so an empty description skips the code
                ' swap and ends at the message below.
                If addCodiPrinci <> Nothing Then
                    ' The code the user typed is kept in addCodiAlte and saved later as the
                    ' alternate code of the new product.
                    addCodiAlte = Convert.ToString(DataGridView1.Rows(nRow).Cells(0).Value)  'GUARDA EL COD ALTER.
                    DataGridView1.Rows(nRow).Cells(0).Value = addCodiProd
                    sCodArti = Convert.ToString(DataGridView1.Rows(nRow).Cells(0).Value)
                End If
                If sCodArti <> Nothing And addCodiPrinci <> Nothing Then
                    With Rs
                        ' The product is inserted only when the code is not yet in PRODUCTO, so
                        ' pressing Return twice on the same description creates no duplicate.
                        .Open("Select *From PRODUCTO Where Cod_arti = '" & TextoSql(sCodArti) & "'", Cn)
                        If .EOF Then
                            ' When StCorr is "A", CODIFICA gets a first row for this product type.
                            ' Otherwise Ult_Cons is raised to this code only when the stored value
                            ' is lower, so it never moves back.
                            If StCorr = "A" Then
                                With Rc
                                    .Open("Select *From CODIFICA Where TIPO_PRO = '" & Prod_Loc & "'", Cn)
                                    If .EOF Then
                                        Cn.Execute("Insert Into CODIFICA (Tipo_Pro,Ult_Cons) Values ('" & Prod_Loc & "', '" & TextoSql(sCodArti) & "')")
                                    ElseIf Not .EOF Then
                                        If .Fields("ULT_CONS").Value < sCodArti Then
                                            Cn.Execute("Update CODIFICA set Ult_Cons = '" & TextoSql(sCodArti) & "' Where Tipo_Pro = '" & Prod_Loc & "'")
                                        End If
                                    End If
                                    .Close()
                                End With
                            End If
                            ' The new product is created with fixed defaults: price 0, status 'A',
                            ' inventory 'I', sales quantity 1, and Clas_Loc in both Clase and
                            ' Grupo_Pre.
                            Cn.Execute("Insert Into PRODUCTO (Cod_Arti,Tipo_Pro,Des_Arti,Pvp_Arti,Status,Impuesto,Promocion,Cod_Suc,Linea,Sub_Linea,Clase,Grupo_Pre,Fabri_Casa,Tipo_Visi,Color,Fec_Ing,Cod_Prov,Modelo,Vtas_Grav,Comp_Grav,Cod_Alter,Hora_Ing,Can_exis,Can_Rese,Inventario,Can_Vtas,Descuento,costo,cost_prom,factor) " & _
                                           "Values ('" & TextoSql(sCodArti) & "', '" & Prod_Loc & "', '" & TextoSql(addCodiPrinci) & "', '" & 0 & "', 'A', '" & xPorc_IVA & "', 'N', '" & innCod_Suc & "', 'NA', 'NA', '" & Clas_Loc & "', '" & Clas_Loc & "', '" & TextoSql(txtTmpCod_Marca.Text) & "', 'NA', 'NA', '" & Today() & "', '" & TextoSql(txtCodProv.Text) & "', '" & Nothing & "', '" & TextoSql(txtTmpVtas_Loc.Text) & "', '" & TextoSql(txtTmpComp_Loc.Text) & "', '" & TextoSql(addCodiAlte) & "', '" & Nothing & "', '" & 0 & "', '" & 0 & "', 'I', '" & 1 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & sPVPFactor & "')")
                            ' Product types 1–6 and 8 each move their own CONTROL column to this
                            ' code for the branch; any other type updates none of them.
                            If Prod_Loc = 1 Then
                                Cn.Execute("Update CONTROL set ULT_LSOL = '" & TextoSql(sCodArti) & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If

                            If Prod_Loc = 2 Then
                                Cn.Execute("Update CONTROL set ULT_MONTU = '" & TextoSql(sCodArti) & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If

                            If Prod_Loc = 3 Then
                                Cn.Execute("Update CONTROL set ULT_CRIST = '" & TextoSql(sCodArti) & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If

                            If Prod_Loc = 4 Then
                                Cn.Execute("Update CONTROL set ULT_LCONT = '" & TextoSql(sCodArti) & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If

                            If Prod_Loc = 5 Then
                                Cn.Execute("Update CONTROL set ULT_LIQUI = '" & TextoSql(sCodArti) & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If

                            If Prod_Loc = 6 Then
                                Cn.Execute("Update CONTROL set ULT_MISCE = '" & TextoSql(sCodArti) & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If

                            If Prod_Loc = 8 Then
                                Cn.Execute("Update CONTROL set ULT_CARGO = '" & TextoSql(sCodArti) & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If
                        End If
                        .Close()
                    End With
                    ' The default tax percentage is set first, so the "N" case below can clear it
                    ' again.
                    DataGridView1.Rows(nRow).Cells(8).Value = xPorc_IVA  'asigna % de impuesto x defecto
                    If txtTmpComp_Loc.Text = "S" Then
                        DataGridView1.Rows(nRow).Cells(5).Value = "G"
                    ElseIf txtTmpComp_Loc.Text = "N" Then
                        DataGridView1.Rows(nRow).Cells(8).Value = Nothing
                        DataGridView1.Rows(nRow).Cells(5).Value = "E"
                    End If
                    DataGridView1.Rows(nRow).Cells(9).Value = Prod_Loc
                    '------------------------------------------------------------------------
                    nNro_renva = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(10).Value) 'GUARDA NOMERO ASIGNADO DE CT
                    ' As in column 0, the old SIPEDC row for this grid row is removed and a new
                    ' sequence number is issued, so a row inserted earlier for this line is
                    ' replaced, not duplicated.
                    Cn.Execute("DELETE FROM SIPEDC WHERE Cod_Prov = '" & TextoSql(txtCodProv.Text) & "' and nro_fact = '" & TextoSql(txtFactura.Text) & "' and nro_retencion = '" & CStr(nNro_renva) & "'")
                    xMaximoProgr = xMaximoProgr + 1
                    DataGridView1.Rows(nRow).Cells(10).Value = xMaximoProgr
                    ' This branch never sets ActPr, so the row total is not recalculated after a
                    ' description is entered.
                    If txtCodProv.Text <> Nothing And txtFactura.Text <> Nothing Then
                        lblMsgSafe.Visible = True
                        Cn.Execute("Insert Into SIPEDC (Cod_Arti,can_arti,monto_uni,status,p_desc,monto_tot,p_impuesto,iva_retenido,cod_suc,Cod_Prov,tipo_suc,nro_fact,nro_orden,control,cd_pago,fecha,nro_retencion) " & _
                                    "Values ('" & TextoSql(sCodArti) & "', '" & 0 & "', '" & 0 & "', '" & TextoSql(txtTmpComp_Loc.Text) & "', '" & 0 & "', '" & 0 & "', '" & xPorc_IVA & "', '" & Prod_Loc & "', '" & xCodDivisa & "', '" & TextoSql(txtCodProv.Text) & "', '" & Sta_Entra & "', '" & TextoSql(txtFactura.Text) & "', '" & TextoSql(txtOrden.Text) & "', '" & TextoSql(txtControl.Text) & "', '" & TextoSql(txtDiaVence.Text) & "', '" & DateTimePicker1.Value & "','" & xMaximoProgr & "')")
                    End If
                    '------------------------------------------------------------------------
                Else
                    MsgBox("Campo requerido, introduzca código y descripción para precarga", MsgBoxStyle.Information)
                End If
            ElseIf nCol = 3 Then  'CANTIDAD DE COMPRA.
                ' The quantity is stored, but the row total waits until cost or discount is
                ' confirmed, because this branch leaves ActPr False.
                sCodArti = Convert.ToString(DataGridView1.Rows(nRow).Cells(0).Value)
                CeldActual = DataGridView1.Rows(nRow).Cells(nCol + 1)
                DataGridView1.CurrentCell = CeldActual
                Xcant_vtas = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(3).Value)
                nNro_renva = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(10).Value)
                'Actualiza las cantidades qde la compra en el archivo temporal
                Cn.Execute("Update SIPEDC Set can_arti = '" & Xcant_vtas & "' where Cod_Prov = '" & TextoSql(txtCodProv.Text) & "' and nro_fact = '" & TextoSql(txtFactura.Text) & "' and cod_arti = '" & TextoSql(sCodArti) & "' and nro_retencion = '" & nNro_renva & "'")

            ElseIf nCol = 4 Then          'COSTO DEL DATAGRIG.
                ' The cost branch also reads the discount, so the total below uses the current
                ' percentage.
                sCodArti = Convert.ToString(DataGridView1.Rows(nRow).Cells(0).Value)
                CeldActual = DataGridView1.Rows(nRow).Cells(nCol + 1)
                DataGridView1.CurrentCell = CeldActual
                nDesc = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(6).Value)
                nPrecio = Convert.ToString(DataGridView1.Rows(nRow).Cells(nCol).Value)
                ' The cell shows the result of CalPrecio rounded to two places, while monto_uni
                ' receives the unrounded text.
                nPrecio = Funciones.CalPrecio(nPrecio)            'Función de PRECIO
                DataGridView1.Rows(nRow).Cells(nCol).Value = Math.Round(Val(nPrecio), 2)
                ' This replaces the column 5 target set above, so after a cost the cursor skips
                ' column 5 and lands on the discount.
                CeldActual = DataGridView1.Rows(nRow).Cells(nCol + 2)
                nNro_renva = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(10).Value)
                'Actualiza las cantidades qde la compra en el archivo temporal
                Cn.Execute("Update SIPEDC Set  monto_uni = '" & TextoSql(nPrecio) & "' where Cod_Prov = '" & TextoSql(txtCodProv.Text) & "' and nro_fact = '" & TextoSql(txtFactura.Text) & "' and cod_arti = '" & TextoSql(sCodArti) & "' and nro_retencion = '" & nNro_renva & "'")
                ActPr = True

            ElseIf nCol = 5 Then
                ' Column 5 only moves the cursor on to the discount column.
                CeldActual = DataGridView1.Rows(nRow).Cells(nCol + 1)
            ElseIf nCol = 6 Then
                sCodArti = Convert.ToString(DataGridView1.Rows(nRow).Cells(0).Value)
                CeldActual = DataGridView1.Rows(nRow).Cells(nCol + 1)
                DataGridView1.CurrentCell = CeldActual
                nDesc = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(nCol).Value)
                ' The discount is a percentage. Above 100 it is cleared and taken as 0, and P_DESC
                ' in the temporary row is set to 0 as well.
                If nDesc > 100 Then
                    MsgBox("Descuento Supera al precio de compra...", MsgBoxStyle.Information)
                    ' After an invalid discount the cursor still moves to column 0 of the next
                    ' row, and the total is recalculated with a discount of 0.
                    CeldActual = DataGridView1.Rows(nRow + 1).Cells(0)
                    DataGridView1.Rows(nRow).Cells(6).Value = Nothing
                    nDesc = 0
                    nNro_renva = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(10).Value)
                    Cn.Execute("Update SIPEDC Set  P_DESC = '" & nDesc & "' where Cod_Prov = '" & TextoSql(txtCodProv.Text) & "' and nro_fact = '" & TextoSql(txtFactura.Text) & "' and cod_arti = '" & TextoSql(sCodArti) & "' and nro_retencion = '" & nNro_renva & "'")
                    ActPr = True
                Else
                    nNro_renva = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(10).Value)
                    'Actualiza las cantidades qde la compra en el archivo temporal
                    Cn.Execute("Update SIPEDC Set  P_DESC = '" & nDesc & "' where Cod_Prov = '" & TextoSql(txtCodProv.Text) & "' and nro_fact = '" & TextoSql(txtFactura.Text) & "' and cod_arti = '" & TextoSql(sCodArti) & "' and nro_retencion = '" & nNro_renva & "'")
                    ' A valid discount ends the row; the cursor goes to column 0 of the next row.
                    CeldActual = DataGridView1.Rows(nRow + 1).Cells(0)
                    ActPr = True
                End If
            ElseIf nCol = 7 Then
                ' Return on the total column goes to the next row without recalculating.
                CeldActual = DataGridView1.Rows(nRow + 1).Cells(0)
                ActPr = False
            End If
            ' CurrentCell is set here once for every branch that reaches this point.
            DataGridView1.CurrentCell = CeldActual
            ' ActPr is set only by the column 0, 4 and 6 branches, and each of them leaves the
            ' discount percentage in nDesc before this point.
            If ActPr = True Then
                sCodArti = Convert.ToString(DataGridView1.Rows(nRow).Cells(0).Value)
                Xcant_vtas = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(3).Value)
                nPrecioUni = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(4).Value)
                nImpuesto = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(8).Value)
                ' Quantity 3 at a unit price of 10 with a 10% discount gives a discount of 3 and a
                ' total of 27; only the rounded total is written.
                nDesc = Xcant_vtas * nPrecioUni * nDesc / 100
                nmontotal = Xcant_vtas * nPrecioUni - nDesc
                nImpuesto = nmontotal * nImpuesto / 100
                nmontotal = Math.Round(nmontotal, 2)

                DataGridView1.Rows(nRow).Cells(7).Value = nmontotal
                'Actualiza las cantidades qde la compra en el archivo temporal
                nNro_renva = Convert.ToDouble(DataGridView1.Rows(nRow).Cells(10).Value)
                ' The new total is written to this row's SIPEDC record, and then CalTotaliza runs.
                Cn.Execute("Update SIPEDC Set  monto_TOT = '" & nmontotal & "' where Cod_Prov = '" & TextoSql(txtCodProv.Text) & "' and nro_fact = '" & TextoSql(txtFactura.Text) & "' and cod_arti = '" & TextoSql(sCodArti) & "' and nro_retencion = '" & nNro_renva & "'")
                CalTotaliza()

            End If
        Catch ex As Exception
            ' Rs and Rc are shared, and an exception may leave one of them open; closing them lets
            ' the next Open succeed.
            If Rc.State = ADODB.ObjectStateEnum.adStateOpen Then Rc.Close()
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            MsgBox(ex.Message)
        End Try
        ' Every handled key returns True, even after an error, so the grid does not move its
        ' cursor a second time.
        Return True
    End Function

    ''' <summary>
    ''' Single quotes are doubled so a value fits inside a quoted SQL literal: D'Oro becomes D''Oro.
    ''' </summary>
    Private Shared Function TextoSql(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

End Class
