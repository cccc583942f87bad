' Saves the order shown in frmPedido into the SUORD header table and the SUORD_1 line table, and
' keeps each inventoried product's reserved quantity (Producto.CAN_RESE) in step with the order's
' lines. It then prints the order or hands its totals to Form1. Every query goes through
' CreaComando, which binds values to the ? markers of a command on the shared connection Cn. Every
' read reuses the shared recordset Rs, so each Open is paired with a Close before the next one.
' UpdatRegBD releases a line's stored quantity and then reserves the grid quantity; DevuelveRese
' releases the grid quantities up front and sets xReseDevuelta, so the next save skips its own
' release.
Imports ADODB
Imports DevExpress.Utils

Partial Public Class frmPedido
    Inherits System.Windows.Forms.Form

    ' Set once DevuelveRese has returned the loaded order's reservation, so a save does not return it again.
    Private xReseDevuelta As Boolean

    ''' <summary>
    ''' The header is written only when the order already exists in SUORD and PrivMOD is "Y", and
    ''' that update is always paired with an AUDITORIA row. Each grid line is inserted if missing,
    ''' then updated or deleted, then its reservation is adjusted. xActualiza records whether any of
    ''' these writes happened, and the closing report or confirmation depends on it.
    ''' </summary>
    Sub UpdatRegBD()
        Dim xCanti As Double
        Dim xCantidad As String
        Dim xCodigo As String
        Dim xPrecio As Double
        Dim xDscto1 As Double
        Dim xDscto2 As Double
        Dim xMtoDscto As Double
        Dim xMtoBruto, xMtoNeto As Double
        Dim xMtoImpto As Double
        Dim xEsta As String
        Dim Can_Rese As Double
        Dim XcodImpto As Integer
        Dim xActualiza As Boolean = False
        Dim xTipoPro As String
        Dim xSaldoNvo As Double
        Dim xCantAnt As Double

        DataGridView1.Focus()
        Dim dgvCell As DataGridViewCell = DataGridView1.CurrentCell
        Dim cellColumnIndex As Integer = dgvCell.ColumnIndex
        Dim cellRowIndex As Integer = dgvCell.RowIndex
        Dim XtotalBD, XdescuentoBD, XipmuestoBD As Double

        Try
            XtotalBD = Convert.ToDouble(txtTotal.Text)
            XdescuentoBD = Convert.ToDouble(txtDescuento.Text)
            XipmuestoBD = Convert.ToDouble(txtImpuesto.Text)
            ' lblUlt_Orden.Text is the order-number key for every query in this method; this
            ' method never inserts a header row, it only updates one.
            Rs.Open(CreaComando("SELECT *FROM SUORD WHERE NRO_ORDEN = ?", lblUlt_Orden.Text))

            If Not Rs.EOF Then
                xMtoBruto = CDbl(FormatNumber(txtTotal.Text, 2))
                XdescuentoBD = CDbl(FormatNumber(txtDescuento.Text, 2))
                XipmuestoBD = CDbl(FormatNumber(txtImpuesto.Text, 2))
                ' The new balance is the rounded total minus xSaldoOrd; for example, a total of
                ' 150.00 with xSaldoOrd 100 stores SALDO 50.
                xSaldoNvo = CDbl(FormatNumber(txtTotal.Text, 2)) - xSaldoOrd
                If PrivMOD = "Y" Then
                    CreaComando("Update SUORD SET COD_EMP = ?, COD_OPT = ?, TIPO_ORDEN = ?, FEC_OFREC = ?, T_CLIENTE = ?, MON_VEN = ?, DES_VEN = ?, IMPUESTO = ?, SALDO = ?, CLIENTE = ?, USU_MODIFICA = ? WHERE NRO_ORDEN = ?", _
                                xCodVended, xCodMedico, xTpoLente, DateTimePicker1.Value, xTpoClient, xMtoBruto, XdescuentoBD, XipmuestoBD, xSaldoNvo, xCodClient, Globalvariables.innCod_Usu, lblUlt_Orden.Text).Execute()

                    ' MONTO is the taxable base plus the exempt base, and PROCESO receives the
                    ' form's caption (its Text property).
                    CreaComando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) " & _
                                "VALUES (?,'REGISTRO MODIFICADO','Pedido',?,null,null,?,?,?,?,?,?)", _
                                Text, lblUlt_Orden.Text, _
                                (Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text)), _
                                Convert.ToDouble(txtImpuesto.Text), _
                                Convert.ToDouble(txtTotal.Text), _
                                Today.ToShortDateString, _
                                TimeOfDay.ToString("HH:mm:ss"), _
                                Globalvariables.innCod_Usu & "-" & Globalvariables.innNom_Usu).Execute()

                    If Not xActualiza Then
                        xActualiza = True
                    End If
                ElseIf PrivMOD = "N" Then
                    MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                End If

            End If
            Rs.Close()

            'R E G I S T R O S
            Dim row As DataGridViewRow
            For Each row In DataGridView1.Rows
                xCodigo = Convert.ToString(row.Cells(0).Value)
                ' Rows with an empty code, such as the grid's blank new row, are skipped entirely:
                ' no line write and no stock change.
                If xCodigo <> Nothing Then
                    ' The columns used here are cell 2 for the line state, 3 for quantity, 4 for
                    ' unit price, 6 for discount percent, 8 for tax percent and 9 for tax code.
                    xEsta = Convert.ToString(row.Cells(2).Value)
                    xCantidad = Convert.ToDouble(row.Cells(3).Value)
                    xPrecio = Convert.ToDouble(row.Cells(4).Value)
                    xDscto1 = Convert.ToDouble(row.Cells(6).Value)
                    xDscto2 = Convert.ToDouble(row.Cells(8).Value)
                    XcodImpto = Convert.ToInt32(row.Cells(9).Value)
                    ' Tax code 8 marks the line exempt ("A"). Any other code marks it taxable
                    ' ("N"), including 0 from an empty cell.
                    If XcodImpto = "8" Then
                        xTipoPro = "A"      'EXENTO
                    Else
                        xTipoPro = "N"      'GRAVABLE
                    End If
                    ' The discount comes off the gross amount and the tax is charged on the
                    ' discounted amount. Example: price 10, quantity 3 gives gross 30; a 10%
                    ' discount is 3; 16% tax on 27 is 4.32; the net is 31.32.
                    xMtoBruto = xPrecio * CDbl(xCantidad)
                    If xDscto1 <> 0 Then
                        xMtoDscto = (xMtoBruto * xDscto1) / 100
                    Else
                        xMtoDscto = 0
                    End If
                    If xDscto2 <> 0 Then
                        xMtoImpto = ((xMtoBruto - xMtoDscto) * xDscto2) / 100
                    Else
                        xMtoImpto = 0
                    End If

                    xMtoNeto = xMtoBruto - xMtoDscto + xMtoImpto

                    ' Each amount is rounded to two decimals by formatting it as text and
                    ' converting that text back to Double.
                    xPrecio = FormatNumber(xPrecio, 2, TriState.False)
                    xMtoDscto = FormatNumber(xMtoDscto, 2, TriState.False)
                    xDscto1 = FormatNumber(xDscto1, 2, TriState.False)
                    xMtoImpto = FormatNumber(xMtoImpto, 2, TriState.False)
                    xDscto2 = FormatNumber(xDscto2, 2, TriState.False)
                    xMtoBruto = FormatNumber(xMtoBruto, 2, TriState.False)
                    xMtoNeto = FormatNumber(xMtoNeto, 2, TriState.False)

                    xCanti = Convert.ToDouble(xCantidad)   'elimina tres cerros, fijo "v 11.7"
                    Rs.Open(CreaComando("SELECT *FROM SUORD_1 WHERE NRO_ORDEN = ? and COD_ARTI = ?", lblUlt_Orden.Text, xCodigo))

                    ' xCantAnt is the quantity already stored for this line, which is released
                    ' from the reservation further down. It stays 0 for a line that does not exist
                    ' yet, and also when DevuelveRese has already released the reservation.
                    xCantAnt = 0
                    If Not Rs.EOF Then
                        If Not IsDBNull(Rs.Fields("CAN_ARTI").Value) And Not xReseDevuelta Then xCantAnt = Rs.Fields("CAN_ARTI").Value
                    ElseIf PrivMOD = "Y" Or PrivINC = "Y" Then
                        ' A line missing from SUORD_1 is inserted with the grid values when the
                        ' user may modify or include. Because its xCantAnt stays 0, the release
                        ' that follows takes nothing from CAN_RESE.
                        CreaComando("INSERT INTO SUORD_1 (COD_SUC,TIPO_ORDEN,NRO_ORDEN,COD_ARTI,CAN_ARTI,TIP_ARTI,PVP_ARTI,P_IMPUESTO,B_IMPUESTO,TIPO_DESC,B_DESC,P_DESC,PVP_BRUTO,PVP_NETO,TIPO_PRO,DES_ARTI,TIPO_DIVI,TASA_CAMB) " & _
                                    "Values (?,?,?,?,?,?,?,?,?,'0',?,?,?,?,?,?,?,?)", _
                                    Globalvariables.innCod_Suc, xTpoLente, lblUlt_Orden.Text, xCodigo, xCanti, xTipoPro, xPrecio, xDscto2, xMtoImpto, xMtoDscto, xDscto1, xMtoBruto, xMtoNeto, XcodImpto, xEsta, xCodDivisa, xTasaVigen).Execute()
                    End If
                    Rs.Close()

                    ' The line is read again so that a line inserted just above also goes through
                    ' the update and release step.
                    Rs.Open(CreaComando("SELECT *FROM SUORD_1 WHERE NRO_ORDEN = ? and COD_ARTI = ?", lblUlt_Orden.Text, xCodigo))

                    If Not Rs.EOF Then
                        ' Only PrivMOD "Y" updates or deletes lines and releases their old
                        ' quantity; with PrivINC alone, lines are only inserted.
                        If PrivMOD = "Y" Then
                            ' Rows marked "Eliminando" by the Delete key carry quantity 0, so the
                            ' stock changes made for them release their stored quantity.
                            If xEsta = "Eliminando" Then
                                CreaComando("DELETE FROM SUORD_1 WHERE NRO_ORDEN = ? and COD_ARTI = ?", lblUlt_Orden.Text, xCodigo).Execute()
                                If Not xActualiza Then
                                    xActualiza = True
                                End If
                            Else
                                CreaComando("Update SUORD_1 SET CAN_ARTI = ?, PVP_ARTI = ?, P_IMPUESTO = ?, B_IMPUESTO = ?, B_DESC = ?, P_DESC = ?, PVP_BRUTO = ?, PVP_NETO = ? WHERE NRO_ORDEN = ? and COD_ARTI = ?", _
                                            xCanti, xPrecio, xDscto2, xMtoImpto, xMtoDscto, xDscto1, xMtoBruto, xMtoNeto, lblUlt_Orden.Text, xCodigo).Execute()
                                If Not xActualiza Then
                                    xActualiza = True
                                End If
                            End If

                            ' The stored quantity is released here, unless DevuelveRese already did,
                            ' and like the re-reservation below, it only applies to 'I' articles.
                            CreaComando("Update Producto set CAN_RESE = CAN_RESE - ? WHERE COD_ARTI = ? and INVENTARIO = 'I'", xCantAnt, xCodigo).Execute()

                        ElseIf PrivMOD = "N" Then
                            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                        End If
                    End If
                    Rs.Close()
                    '--------------------FACTOR RESERVAR-----------------------------------------------------------------------------------------'
                    'SI ESTA ACTIVO EL PRIVILEGIO DE MODIFICACION O INCLUSION
                    If PrivMOD = "Y" Or PrivINC = "Y" Then
                        ' This reserves the new grid quantity for inventoried ('I') products, so
                        ' together with the release above, the reservation moves from the old
                        ' quantity to the new one. Example: stored 5, grid 3, CAN_RESE 20 becomes
                        ' 15 after the release and 18 here. A line marked "Eliminando" carries
                        ' quantity 0, so it only releases.
                        Rs.Open(CreaComando("SELECT *FROM PRODUCTO WHERE COD_ARTI = ? and INVENTARIO = 'I'", xCodigo))
                        If Not Rs.EOF Then
                            If Not IsDBNull(Rs.Fields("CAN_RESE").Value) Then
                                Can_Rese = Rs.Fields("CAN_RESE").Value
                            Else
                                Can_Rese = 0
                            End If
                            ' This update has no INVENTARIO filter, but it only runs when the
                            ' select above found an 'I' product.
                            CreaComando("Update Producto set CAN_RESE = ? WHERE COD_ARTI = ?", Can_Rese + xCanti, xCodigo).Execute()
                        End If
                        Rs.Close()
                    End If
                    '-------------------------------------------------------------------------------------------------------------------'
                    xCanti = 0
                    ' Per-row values are cleared so nothing from one row carries into the next.
                    xCantidad = Nothing
                    xPrecio = 0
                    xMtoDscto = 0
                    xDscto1 = 0
                    xMtoImpto = 0
                    xDscto2 = 0
                    XcodImpto = 0
                    xMtoBruto = 0
                    xMtoNeto = 0
                    Can_Rese = 0
                End If
            Next row
            ' The flag is cleared after the loop, so later saves release stored quantities
            ' normally again.
            xReseDevuelta = False

            ' When xIrDesglose is set, the order goes to Form1 for payment. Otherwise a new order
            ' is printed and a modified one is confirmed, but only if something was written.
            If xIrDesglose Then
                IraForm1()
            ElseIf xIrDesglose = False Then
                If xActualiza Then     'BLINDAJE
                    If Modifica = False Then
                        RepOrden()
                    ElseIf Modifica Then
                        MsgBox("Orden Actualizada satisfactoriamente", MsgBoxStyle.Information)
                    End If
                End If
            End If
        Catch ex As Exception
            ' On any error the message is shown and Rs is closed if it is open, so the next Open
            ' on the shared recordset does not fail. Writes already executed stay in the database.
            MessageBox.Show(Err.Description)
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try
    End Sub 'guarda cambios del model

    ''' <summary>
    ''' Subtracts each grid row's quantity (column 3) from the product's CAN_RESE for inventoried
    ''' articles, by reading the current value and writing back the difference. Example: CAN_RESE 18
    ''' with a grid quantity of 3 writes 15. The flag is set only if the whole loop succeeds, so
    ''' after an error UpdatRegBD still releases the stored quantities.
    ''' </summary>
    Sub DevuelveRese()
        Dim xCanti As Double
        Dim xCodigo As String
        Dim Can_Rese As Double
        DataGridView1.Focus()
        Dim dgvCell As DataGridViewCell = DataGridView1.CurrentCell
        Dim cellColumnIndex As Integer = dgvCell.ColumnIndex
        Dim cellRowIndex As Integer = dgvCell.RowIndex
        Try
            'R E G I S T R O S
            Dim row As DataGridViewRow
            For Each row In DataGridView1.Rows

                xCodigo = Convert.ToString(row.Cells(0).Value)

                ' An empty quantity cell converts to 0, so such a row leaves CAN_RESE unchanged.
                xCanti = Convert.ToDouble(row.Cells(3).Value)

                Rs.Open(CreaComando("SELECT *from Producto where Cod_Arti = ? and INVENTARIO = 'I'", xCodigo))
                If Not Rs.EOF Then
                    If Not IsDBNull(Rs.Fields("CAN_RESE").Value) Then
                        Can_Rese = Rs.Fields("CAN_RESE").Value
                    Else
                        Can_Rese = 0
                    End If
                    Can_Rese = Can_Rese - xCanti
                    CreaComando("Update Producto set CAN_RESE = ? WHERE COD_ARTI = ?", Can_Rese, xCodigo).Execute()
                End If
                Rs.Close()
            Next row
            xDevueRes = False
            xReseDevuelta = True
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub 'DevuelveRese

    ''' <summary>
    ''' Builds a parameterized ADO command on Cn. Values are bound in order to the ? markers, so the
    ''' argument order must match the placeholders in the SQL. Every value is sent as adVarWChar
    ''' text through CStr, so numbers and dates arrive in the current culture's text format and the
    ''' database converts them. Nothing is sent as an empty string, not as NULL. The size is kept at
    ''' least 1 so that an empty string still gets a positive parameter length.
    ''' </summary>
    Private Function CreaComando(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandType = CommandTypeEnum.adCmdText
        cmd.CommandText = sql
        For Each v As Object In valores
            Dim s As String = If(v Is Nothing, "", CStr(v))
            If s Is Nothing Then s = ""
            cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, Math.Max(1, s.Length), s))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Opens rpOrdenes only when the order exists in SUORD and its TIPO_ORDEN equals xTpoLente. A
    ''' missing order tells the user to save first; a mismatched type does nothing and shows no
    ''' message.
    ''' </summary>
    Sub RepOrden()
        Dim xOrden As String = Nothing
        Dim hayOrdenes As Boolean = True
        Dim rpte As BRIMETIA.rpOrdenes
        Try

            Rs.Open(CreaComando("SELECT *FROM SUORD WHERE NRO_ORDEN = ?", lblUlt_Orden.Text))

            If Not Rs.EOF Then
                If Not (Rs.Fields("TIPO_ORDEN").Value = xTpoLente) Then
                    hayOrdenes = False
                End If
            ElseIf Rs.EOF Then
                MsgBox("Pedido no existe, , guarde los cambios previos a imprimir", MsgBoxStyle.Information)
                hayOrdenes = False
            End If
            Rs.Close()

            If hayOrdenes Then
                ' Fills the report form's order, branch, customer ID and salesperson fields, shows
                ' it modally, and then drops the reference.
                rpte = rpOrdenes
                With rpte
                    .txtNroOrden.Text = lblUlt_Orden.Text
                    .txtCodSuc.Text = Globalvariables.innCod_Suc
                    .txtCedula.Text = txtCedula.Text
                    .txtCodVend.Text = xCodVended
                    .ShowDialog()
                End With 'Rpt
                rpte = Nothing
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub 'RepOrden

    ''' <summary>
    ''' Continues only if FecCambioTasa is today; if not, it returns early and leaves the order on
    ''' screen. Otherwise it fills Form1 with the customer, order number, amount due and totals, and
    ''' shows it modally. Limpiar resets this form once Form1 closes.
    ''' </summary>
    Sub IraForm1()
        If Not FecCambioTasa = Today Then
            MsgBox("Favor actualiza tasa de cambio para preceder", MsgBoxStyle.Information)
            Return
        End If
        With Form1
            .Cedula.Text = txtCedula.Text
            .Label3.Text = lblUlt_Orden.Text
            ' The amount to pay is the total minus xSaldoOrd; for example, 150 - 100 puts 50 in
            ' Pago.
            .Pago.Text = txtTotal.Text - xSaldoOrd
            ' ConVta is "PP" when Modifica is False and "OP" when it is True.
            If Modifica = False Then
                .ConVta.Text = "PP"
            End If
            If Modifica = True Then
                .ConVta.Text = "OP"
            End If
            .txtDscto.Text = txtDescuento.Text
            .txtExen.Text = txtExento.Text
            .txtGrab.Text = txtGravable.Text
            .txtImpu.Text = txtImpuesto.Text
            .txtTotal.Text = txtTotal.Text
            .ShowDialog()
        End With 'Form1
        Limpiar()
    End Sub

    ''' <summary>
    ''' Maps keys to actions: Escape closes, F2 clears, F3/F4/F9/F10 call their button routines, and
    ''' F11 prints. Any exception raised here is swallowed without a message.
    ''' </summary>
    Private Sub frmPedido_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Dim dgvCell As DataGridViewCell
        Dim cellColumnIndex As Integer
        Dim cellRowIndex As Integer
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            ElseIf e.KeyCode = Keys.F2 Then 'Nuevo 
                Limpiar()
            ElseIf e.KeyCode = Keys.F3 Then 'Buscar codigo
                bTF3()
            ElseIf e.KeyCode = Keys.F4 Then 'Imprimir Orden
                bTF4()
            ElseIf e.KeyCode = Keys.F8 Then 'Ir a desglose
                ' F8 only shows Panel5 at a fixed position and puts the cursor in txtClave; moving
                ' on depends on what is entered there.
                Panel5.Visible = True
                Panel5.Left = 704
                Panel5.Top = 35
                txtClave.Focus()
            ElseIf e.KeyCode = Keys.F9 Then 'Facturar
                bTF9()
            ElseIf e.KeyCode = Keys.F10 Then 'Registrar
                bTf10()
            ElseIf e.KeyCode = Keys.F11 Then
                RepOrden()
            ElseIf e.KeyCode = Keys.Delete AndAlso Not DataGridView1.IsCurrentCellInEditMode Then 'Eliminar articuo
                dgvCell = DataGridView1.CurrentCell
                cellColumnIndex = dgvCell.ColumnIndex
                cellRowIndex = dgvCell.RowIndex
                ' When Modifica is False the row is simply removed. When Modifica is True the row
                ' is kept, marked "Eliminando" and its amounts are zeroed, so the next UpdatRegBD
                ' deletes the stored line and releases its reservation without reserving anything
                ' again.
                If Modifica = False Then
                    DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                ElseIf Modifica = True Then
                    DataGridView1.Rows(cellRowIndex).Cells(2).Value = "Eliminando"
                    DataGridView1.Rows(cellRowIndex).Cells(3).Value = 0
                    DataGridView1.Rows(cellRowIndex).Cells(4).Value = 0
                    DataGridView1.Rows(cellRowIndex).Cells(6).Value = 0
                    DataGridView1.Rows(cellRowIndex).Cells(7).Value = 0
                End If
                ' Totals are recalculated after either kind of removal so the text boxes match the
                ' remaining lines.
                CalTotaliza()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hides btCarga and btExamen, calls ConectADO, unchecks RadioButton1, and then resets the form
    ''' with Limpiar.
    ''' </summary>
    Private Sub frmPedido_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btCarga.Visible = False
        btExamen.Visible = False
        ConectADO()
        RadioButton1.Checked = False
        Limpiar()
    End Sub

    ''' <summary>
    ''' The grid reuses one editing TextBox across cells, so the casing is set every time. Column 0,
    ''' the article code, is typed in uppercase, and the other columns are reset to normal.
    ''' </summary>
    Private Sub DataGridView1_EditingControlShowing(sender As System.Object, e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim tb As TextBox = CType(e.Control, TextBox)
        If DataGridView1.CurrentCellAddress.X = 0 Then
            tb.CharacterCasing = CharacterCasing.Upper
        Else
            tb.CharacterCasing = CharacterCasing.Normal
        End If
        tb = Nothing
    End Sub

End Class
