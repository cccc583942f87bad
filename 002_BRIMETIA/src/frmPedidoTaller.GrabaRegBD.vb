' Saves the order shown on this form and decides what follows. GrabaRegBD writes or updates the
' SUORD header with its audit rows, then each grid line in SUORD_1, moving the reserved stock in
' PRODUCTO by the change in quantity, and finally the insurance claim through GrabaSiniestro,
' inside one ADO transaction on Cn when the header step opened one. After a save the order goes
' either to the payment form (IraForm1) or to the printed report (RepOrden). DevuelveRese
' subtracts the grid quantities from reserved stock ahead of a save and sets xReseDevuelta, so the
' next save reserves each line's full quantity instead of the change. Recordsets are opened and
' closed in turn, each one closed before the next Open.
Imports ADODB
Partial Public Class frmPedidoTaller
    Inherits System.Windows.Forms.Form


    Public Sub GrabaRegBD()
        ' On the second tab (index 1) the save goes ahead only if at least one grid row has an
        ' article code. With an empty grid the method returns before anything is written. Both
        ' halves of the Or are the same test, because Nothing compares as an empty string.
        If TabControl1.SelectedIndex = 1 Then
            Dim IncompletoSiniestro As Boolean = False
            For Each Row As DataGridViewRow In DataGridView1.Rows
                Dim valor As String = Convert.ToString(Row.Cells(0).Value)
                If valor <> Nothing Or valor <> "" Then IncompletoSiniestro = True
            Next
            If IncompletoSiniestro = False Then Exit Sub
        End If
        DataGridView1.Focus()
        Dim currentCell = DataGridView1.CurrentCell
        Dim columna = currentCell.ColumnIndex
        Dim fila = currentCell.RowIndex

        Dim accion As Boolean = False
        Dim xEnTrans As Boolean = False
        'Opción para validar último Nro. de Orden
        If Not Modifica Then ValidUltOrden()

        Try
            Dim MonVenta, DesVenta, ImpVenta As Double
            Dim mCodigo, mEstatus As String
            Dim mBasImp, mImpArti, mBasDesc, mDescArti As Double
            Dim mTipoImp As String
            Dim mPvpNeto As Double
            Dim mCant, ImpArti, TotDesItem, BaseDesc As Double
            Dim mCantTxt As String
            Dim mTipoArti As Integer
            Dim Rs As Recordset

            ' The totals are read from the text boxes. An empty or non-numeric box throws here,
            ' and the Catch shows the message before anything is written.
            MonVenta = Convert.ToDouble(txtTotal.Text)
            DesVenta = Convert.ToDouble(txtDescuento.Text)
            ImpVenta = Convert.ToDouble(txtImpuesto.Text)

            ' Rs is the connection module's shared recordset, so it is closed before each reopen
            ' below.
            Rs = ConexionesBD.Rs
            'Grabar registro en tabla SUORD
            Rs.Open("SELECT *FROM SUORD WHERE NRO_ORDEN = '" & SqlText(lblUlt_Orden.Text) & "' and CEDULA = '" & txtCedula.Text.Replace("'", "''") & "'", ConexionesBD.Cn)
            If Rs.EOF Then
                If PrivINC = "Y" Then
                    ' A new order is saved whole or not at all.
                    Cn.BeginTrans()
                    ' xEnTrans records that a transaction is open, so the end commits and the
                    ' Catch rolls back only in that case.
                    xEnTrans = True
                    ' SALDO starts equal to the total (MON_VEN), since nothing of a new order has
                    ' been paid. CON_VENT and STATUS_VTAS are written as "A" and NRO_CARGA as 0.
                    ' Dates and doubles are concatenated without SqlText, so they reach SQL as
                    ' text in the current culture's format.
                    Cn.Execute("INSERT INTO SUORD (COD_SUC,NRO_ORDEN,TIPO_ORDEN,FEC_ORDEN,FEC_OFREC,T_CLIENTE,NOM_CLIE,CEDULA,MON_VEN,DES_VEN,IMPUESTO,SALDO,COD_EMP,COD_OPT,CON_VENT,NRO_CARGA,STATUS_VTAS,CLIENTE) Values ('" _
                & SqlText(innCod_Suc) & "','" & SqlText(lblUlt_Orden.Text) & "','" & xTpoLente & "','" & Today() & "','" & DateTimePicker1.Value & "','" & SqlText(xTpoClient) & "','" & SqlText(xNombrePac _
                & " " & xApelliPac) & "','" & txtCedula.Text.Replace("'", "''") & "','" & MonVenta & "','" & DesVenta & "','" & ImpVenta & "','" & MonVenta & "','" & SqlText(xCodVended) & "','" & SqlText(xCodMedico) & "','" & "A" _
                & "','" & 0 & "','" & "A" & "','" & SqlText(xCodClient) & "')")

                    ' MONTO is gravable plus exento. Because + binds tighter than &, 100 and 20
                    ' are added and written as 120, not "10020". PROCESO is the form's caption.
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) " _
                & "VALUES ('" & SqlText(Text) & "','" & "REGISTRO NUEVO" & "','" & "Pedido" & "','" & SqlText(lblUlt_Orden.Text) & "',null,null,'" & Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text) & "','" _
                & Convert.ToDouble(txtImpuesto.Text) & "','" & Convert.ToDouble(txtTotal.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" _
                & SqlText(innCod_Usu & "-" & innNom_Usu) & "')")

                    ' A new order writes a second audit row under the accounts-receivable process
                    ' name, while a modified order writes only one.
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) " _
                & "VALUES ('" & ".:. Cuentas por Cobrar .:." & "','" & "REGISTRO NUEVO" & "','" & "Pedido" & "','" & SqlText(lblUlt_Orden.Text) & "',null,null,'" & Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text) & "','" _
                & Convert.ToDouble(txtImpuesto.Text) & "','" & Convert.ToDouble(txtTotal.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" _
                & SqlText(innCod_Usu & "-" & innNom_Usu) & "')")

                    ' Advances the branch's last order number in Control only for a new order,
                    ' within the same transaction.
                    If Modifica = False Then
                        Cn.Execute("Update Control set Ult_Orden = '" & SqlText(lblUlt_Orden.Text) & "' where Cod_Suc = '" & SqlText(innCod_Suc) & "'")
                    End If
                    ' accion marks that something was written; it later decides whether to print
                    ' the order or show the update message.
                    If accion = False Then accion = True
                ElseIf PrivINC = "N" Then
                    MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", vbInformation)
                End If
            ElseIf Not Rs.EOF Then
                Dim MonVend, DesVend, ImpVend, SalMone As Double
                ' FormatNumber rounds to 2 decimals and returns text, which is converted back to
                ' Double on assignment.
                MonVend = FormatNumber(txtTotal.Text, 2)
                DesVend = FormatNumber(txtDescuento.Text, 2)
                ImpVend = FormatNumber(txtImpuesto.Text, 2)
                ' The stored balance is the new total less xSaldoOrd. For example, a total of 500
                ' with xSaldoOrd 200 leaves SALDO 300.
                SalMone = FormatNumber(txtTotal.Text, 2) - xSaldoOrd

                If PrivMOD = "Y" Then
                    ' A change to an order is saved whole or not at all, as a new one is.
                    Cn.BeginTrans()
                    xEnTrans = True
                    Cn.Execute("Update SUORD SET COD_EMP = '" & SqlText(xCodVended) & "', COD_OPT = '" & SqlText(xCodMedico) & "', TIPO_ORDEN = '" & xTpoLente & "', FEC_OFREC = '" & DateTimePicker1.Value _
                & "', T_CLIENTE = '" & SqlText(xTpoClient) & "', MON_VEN = '" & MonVend & "', DES_VEN = '" & DesVend & "', IMPUESTO = '" & ImpVend & "', SALDO = '" & SalMone _
                & "', CLIENTE = '" & SqlText(xCodClient) & "', USU_MODIFICA = '" & SqlText(innCod_Usu) & "' WHERE NRO_ORDEN = '" & SqlText(lblUlt_Orden.Text) & "' and CEDULA = '" & txtCedula.Text.Replace("'", "''") & "'")

                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) " _
                & "VALUES ('" & SqlText(Text) & "','" & "REGISTRO MODIFICADO" & "','" & "Pedido" & "','" & SqlText(lblUlt_Orden.Text) & "',null,null,'" & Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text) & "','" _
                & Convert.ToDouble(txtImpuesto.Text) & "','" & Convert.ToDouble(txtTotal.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" _
                & SqlText(innCod_Usu & "-" & innNom_Usu) & "')")

                    If accion = False Then accion = True
                ElseIf PrivMOD = "N" Then
                    MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", vbInformation)
                End If
            End If
            Rs.Close()
            Rs = Nothing

            'Grabar registro en tabla SUORD_1
            Dim CantRese As Double
            ' Each grid row with an article code is saved to SUORD_1, and rows with a blank code
            ' are skipped. The cells used are 0 code, 2 status, 3 quantity, 4 unit price, 6
            ' discount percent, 8 tax percent and 9 article type.
            For Each Row As DataGridViewRow In DataGridView1.Rows
                mCodigo = Convert.ToString(Row.Cells(0).Value).Replace("'", "''")
                If mCodigo <> Nothing Then
                    mEstatus = Convert.ToString(Row.Cells(2).Value).Replace("'", "''")
                    mCantTxt = CStr(Convert.ToDouble(Row.Cells(3).Value))
                    mPvpNeto = Convert.ToDouble(Row.Cells(4).Value)
                    mBasImp = Convert.ToDouble(Row.Cells(6).Value)
                    mImpArti = Convert.ToDouble(Row.Cells(8).Value)
                    mTipoArti = Convert.ToInt32(Row.Cells(9).Value)
                    ' The Integer is compared numerically with the string "8". Type 8 gets tax
                    ' type "A" and every other type gets "N".
                    If mTipoArti = "8" Then mTipoImp = "A" Else mTipoImp = "N"

                    ' Worked example: price 10 and quantity 3 give gross ImpArti 30. A 10%
                    ' discount (mBasImp) gives mDescArti 3, 16% tax (mImpArti) on the remaining 27
                    ' gives mBasDesc 4.32, and the net TotDesItem is 30 - 3 + 4.32 = 31.32.
                    ImpArti = mPvpNeto * CDbl(mCantTxt)
                    ' A Double compared with Nothing is compared with 0, so a zero percent gives a
                    ' zero amount.
                    If mBasImp <> Nothing Then
                        mDescArti = ImpArti * mBasImp / 100 'Monto por concepto de descuento
                    Else : mDescArti = 0
                    End If

                    If mImpArti <> Nothing Then
                        BaseDesc = ImpArti - mDescArti
                        mBasDesc = BaseDesc * mImpArti / 100 'Monto por concepto de impuesto
                    Else : mBasDesc = 0
                    End If
                    TotDesItem = ImpArti - mDescArti + mBasDesc

                    ' Each value is rounded to 2 decimals on its own after the net is computed, so
                    ' the stored net is not rebuilt from the rounded parts.
                    mPvpNeto = FormatNumber(mPvpNeto, 2, TriState.False)
                    mDescArti = FormatNumber(mDescArti, 2, TriState.False)
                    mBasImp = FormatNumber(mBasImp, 2, TriState.False)
                    mBasDesc = FormatNumber(mBasDesc, 2, TriState.False)
                    mImpArti = FormatNumber(mImpArti, 2, TriState.False)
                    ImpArti = FormatNumber(ImpArti, 2, TriState.False)
                    TotDesItem = FormatNumber(TotDesItem, 2, TriState.False)


                    Rs = ConexionesBD.Rs
                    Rs.Open("SELECT *FROM SUORD_1 WHERE NRO_ORDEN = '" & SqlText(lblUlt_Orden.Text) & "' and COD_ARTI = '" & mCodigo & "'", ConexionesBD.Cn)
                    If Rs.EOF Then
                        If PrivINC = "Y" Then
                            ' For a new line, the whole quantity becomes the reservation change
                            ' applied below.
                            mCant = Convert.ToDouble(mCantTxt)
                            ' mPvpNeto is stored in PVP_ARTI, mImpArti in P_IMPUESTO, mBasDesc in
                            ' B_IMPUESTO, mDescArti in B_DESC, mBasImp in P_DESC, ImpArti in
                            ' PVP_BRUTO, TotDesItem in PVP_NETO and mTipoArti in TIPO_PRO.
                            Cn.Execute("INSERT INTO SUORD_1 (COD_SUC,TIPO_ORDEN,NRO_ORDEN,COD_ARTI,CAN_ARTI,TIP_ARTI,PVP_ARTI,P_IMPUESTO,B_IMPUESTO,TIPO_DESC,B_DESC,P_DESC,PVP_BRUTO,PVP_NETO,TIPO_PRO,DES_ARTI,TIPO_DIVI,TASA_CAMB) Values ('" _
                            & SqlText(innCod_Suc) & "','" & xTpoLente & "','" & SqlText(lblUlt_Orden.Text) & "','" & mCodigo & "','" & mCant & "','" & mTipoImp & "','" & mPvpNeto _
                            & "','" & mImpArti & "','" & mBasDesc & "','" & 0 & "','" & mDescArti & "','" & mBasImp & "','" & ImpArti & "','" & TotDesItem & "','" & mTipoArti & "','" & mEstatus _
                            & "','" & SqlText(xCodDivisa) & "','" & xTasaVigen & "')")
                            If accion = False Then accion = True
                        ElseIf PrivINC = "N" Then
                            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", vbInformation)
                        End If
                    ElseIf Not Rs.EOF Then
                        If PrivMOD = "Y" Then
                            Dim CantAnt As Double = 0
                            ' CantAnt is the quantity already reserved for this line. After
                            ' DevuelveRese it stays 0, because that reservation was already
                            ' returned.
                            If Not IsDBNull(Rs.Fields("CAN_ARTI").Value) And Not xReseDevuelta Then CantAnt = Convert.ToDouble(Rs.Fields("CAN_ARTI").Value)
                            ' A row marked by the Delete key is removed, and its previous quantity
                            ' is taken back off the reservation.
                            If mEstatus = "Eliminando" Then
                                mCant = -CantAnt
                                Cn.Execute("DELETE FROM SUORD_1 WHERE NRO_ORDEN = '" & SqlText(lblUlt_Orden.Text) & "' and COD_ARTI = '" & mCodigo & "'")
                                If accion = False Then accion = True
                            Else
                                ' Only the difference is reserved. A stored 5 and a new 8 give
                                ' mCant 3; a new 2 gives -3.
                                mCant = Convert.ToDouble(mCantTxt) - CantAnt
                                Cn.Execute("Update SUORD_1 SET CAN_ARTI = '" & Convert.ToDouble(mCantTxt) _
                        & "', PVP_ARTI = '" & mPvpNeto & "', P_IMPUESTO = '" & mImpArti & "', B_IMPUESTO = '" & mBasDesc & "', B_DESC = '" & mDescArti _
                        & "', P_DESC = '" & mBasImp & "', PVP_BRUTO = '" & ImpArti & "', PVP_NETO = '" & TotDesItem & "' WHERE NRO_ORDEN = '" & SqlText(lblUlt_Orden.Text) _
                        & "' and COD_ARTI = '" & mCodigo & "'")
                                If accion = False Then accion = True
                            End If
                        ElseIf PrivMOD = "N" Then
                            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", vbInformation)
                        End If
                    End If
                    Rs.Close()
                    Rs = Nothing

                    ' Reserved stock changes only for articles with INVENTARIO = 'I'. CAN_RESE
                    ' moves by mCant, and a null value counts as 0.
                    If PrivMOD = "Y" Or PrivINC = "Y" Then
                        Dim SqlCantR As String = "SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & mCodigo & "' and INVENTARIO = 'I'"
                        Rs = ConexionesBD.Rs
                        Rs.Open(SqlCantR, ConexionesBD.Cn)
                        If Not Rs.EOF Then
                            If Not IsDBNull(Rs.Fields("CAN_RESE").Value) Then
                                CantRese = Rs.Fields("CAN_RESE").Value
                            Else : CantRese = 0
                            End If
                            Cn.Execute("Update Producto set CAN_RESE = '" & CantRese + mCant & "' WHERE COD_ARTI = '" & mCodigo & "'")
                        End If
                        Rs.Close()
                        Rs = Nothing
                    End If

                    ' Resetting to 0 keeps a row whose write was denied from carrying the previous
                    ' row's quantity into the reservation update.
                    mCant = Nothing
                    mCantTxt = Nothing
                    mPvpNeto = Nothing
                    mDescArti = Nothing
                    mBasImp = Nothing
                    mBasDesc = Nothing
                    mImpArti = Nothing
                    mTipoArti = Nothing
                    ImpArti = Nothing
                    TotDesItem = Nothing
                    CantRese = Nothing
                End If
            Next
            ' Cleared after the loop, so the next save again measures changes against the stored
            ' quantities.
            xReseDevuelta = False

            ' The claim is written on Cn, so it joins the open transaction when there is one.
            GrabaSiniestro()
            If xEnTrans Then Cn.CommitTrans()
            ' Cleared after the commit, so an error in the steps below does not try to roll back a
            ' committed transaction.
            xEnTrans = False

            ' xIrDesglose sends the order to the payment form. Otherwise, if something was
            ' written, a new order is printed and a changed one is confirmed.
            If xIrDesglose = True Then
                IraForm1()
            ElseIf xIrDesglose = False Then
                If accion = True Then
                    If Modifica = False Then
                        RepOrden()
                    ElseIf Modifica = True Then
                        MsgBox("Orden Actualizada satisfactoriamente", vbInformation)
                    End If
                End If
            End If

        Catch ex As Exception
            ' The rollback undoes the header, lines, reservations and claim written since
            ' BeginTrans.
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            If xEnTrans Then Cn.RollbackTrans()
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Shared Function SqlText(ByVal value As Object) As String
        ' Turns any value into text (Nothing gives an empty string) and doubles single quotes, so
        ' the result stays inside a quoted SQL literal.
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Saves the insurance claim of the order in SUASEG, one row per order, when an insurer or a
    ''' vehicle was entered on the second tab. The customer is stored as beneficiary.
    ''' </summary>
    Sub GrabaSiniestro()
        ' Nothing is saved when both the insurer code and the plate are blank. The policy, claim
        ' and report boxes alone do not cause a save.
        If txtCodSeguro.Text = Nothing And txtCodPlaca.Text = Nothing Then Exit Sub
        ' Deleting first lets a re-save replace the order's claim row instead of adding a second
        ' one.
        CreaComando("DELETE FROM SUASEG WHERE NRO_ORDEN = ?", lblUlt_Orden.Text).Execute()
        CreaComando("INSERT INTO SUASEG (COD_SEG,PLACA,BENEFICIARIO,POLIZA,SINIESTRO,INFORME,NRO_ORDEN) VALUES (?,?,?,?,?,?,?)", _
                    txtCodSeguro.Text, txtCodPlaca.Text, xNombrePac & " " & xApelliPac, txtpoliza.Text, txtSiniestro.Text, RichTextBox1.Text, lblUlt_Orden.Text).Execute()
    End Sub

    ' Set once DevuelveRese has returned the loaded order's reservation, so a save does not return it again.
    Private xReseDevuelta As Boolean

    ''' <summary>
    ''' Removes each grid row's quantity from the article's reserved stock.
    ''' </summary>
    Sub DevuelveRese()
        Dim xCanti As Double
        Dim xCodigo As String
        Dim Can_Rese As Double
        DataGridView1.Focus()
        Try
            ' The column 3 quantity is subtracted from CAN_RESE of each inventory article, with a
            ' null counted as 0. For example, a reservation of 10 and a quantity of 4 store 6.
            For Each row As DataGridViewRow In DataGridView1.Rows
                xCodigo = Convert.ToString(row.Cells(0).Value)
                xCanti = Convert.ToDouble(row.Cells(3).Value)
                Rs.Open(CreaComando("SELECT *from Producto where Cod_Arti = ? and INVENTARIO = 'I'", xCodigo))
                If Not Rs.EOF Then
                    If Not IsDBNull(Rs.Fields("CAN_RESE").Value) Then Can_Rese = Rs.Fields("CAN_RESE").Value Else Can_Rese = 0
                    CreaComando("Update Producto set CAN_RESE = ? WHERE COD_ARTI = ?", Can_Rese - xCanti, xCodigo).Execute()
                End If
                Rs.Close()
            Next row
            ' The flags are set only after every row is done. If a row fails, the earlier rows
            ' stay subtracted and xReseDevuelta stays false.
            xDevueRes = False
            xReseDevuelta = True
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub 'DevuelveRese

    ''' <summary>
    ''' Every value is bound as a text parameter, in the same order as the "?" marks.
    ''' </summary>
    Private Function CreaComando(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandType = CommandTypeEnum.adCmdText
        cmd.CommandText = sql
        For Each v As Object In valores
            ' Nothing becomes an empty string, and other values go through CStr, so numbers take
            ' the current culture's format.
            Dim s As String = If(v Is Nothing, "", CStr(v))
            ' The declared size is the text length but at least 1, so an empty value still gets a
            ' positive size.
            cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, Math.Max(1, s.Length), s))
        Next
        Return cmd
    End Function

    Sub RepOrden()
        Dim hayOrdenes As Boolean = True
        Try
            ' The order is looked up by number only. If it exists with a TIPO_ORDEN other than
            ' xTpoLente, no report opens and no message is shown.
            Rs.Open(CreaComando("SELECT *FROM SUORD WHERE NRO_ORDEN = ?", lblUlt_Orden.Text))
            If Not Rs.EOF Then
                If Not (Rs.Fields("TIPO_ORDEN").Value = xTpoLente) Then hayOrdenes = False
            Else
                MsgBox("Pedido no existe, , guarde los cambios previos a imprimir", MsgBoxStyle.Information)
                hayOrdenes = False
            End If
            Rs.Close()

            ' The report dialog receives the order number, branch, cedula and seller code before
            ' it opens.
            If hayOrdenes Then
                With rpOrdenes
                    .txtNroOrden.Text = lblUlt_Orden.Text
                    .txtCodSuc.Text = Globalvariables.innCod_Suc
                    .txtCedula.Text = txtCedula.Text
                    .txtCodVend.Text = xCodVended
                    .ShowDialog()
                End With 'Rpt
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub 'RepOrden

    Sub IraForm1()
        ' Payment is blocked unless the exchange rate was changed today.
        If Not FecCambioTasa = Today Then
            MsgBox("Favor actualiza tasa de cambio para preceder", MsgBoxStyle.Information)
            Return
        End If
        With Form1
            .Cedula.Text = txtCedula.Text
            .Label3.Text = lblUlt_Orden.Text
            ' Only the unpaid part is passed on; "PP" for a new order, "OP" for a modified one.
            .Pago.Text = txtTotal.Text - xSaldoOrd
            If Modifica = False Then .ConVta.Text = "PP" Else .ConVta.Text = "OP"
            .txtDscto.Text = txtDescuento.Text
            .txtExen.Text = txtExento.Text
            .txtGrab.Text = txtGravable.Text
            .txtImpu.Text = txtImpuesto.Text
            .txtTotal.Text = txtTotal.Text
            .ShowDialog()
        End With 'Form1
        ' Runs after the modal payment form closes, so the order screen is cleared for the next
        ' order.
        Limpiar()
    End Sub

    Private Sub frmPedidoTaller_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Dim cellRowIndex As Integer
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            ElseIf e.KeyCode = Keys.F2 Then 'Refrescar
                Limpiar()
            ElseIf e.KeyCode = Keys.F3 Then 'Consulta
                bTF3()
            ElseIf e.KeyCode = Keys.F4 Then 'Cliente
                bTF4()
            ElseIf e.KeyCode = Keys.F8 Then 'Cambiar precio
                ' F8 shows the price-change panel at a fixed position and puts focus on txtClave.
                Panel5.Visible = True
                Panel5.Left = 704
                Panel5.Top = 35
                txtClave.Focus()
            ElseIf e.KeyCode = Keys.F9 Then 'Facturar
                bTF9()
            ElseIf e.KeyCode = Keys.F10 Then 'Guardar
                bTf10()
            ElseIf e.KeyCode = Keys.F11 Then 'Imprimir
                RepOrden()
            ElseIf e.KeyCode = Keys.Delete AndAlso Not DataGridView1.IsCurrentCellInEditMode Then 'Eliminar articulo
                cellRowIndex = DataGridView1.CurrentCell.RowIndex
                ' A new order's row is simply removed. On a modified order the row stays, marked
                ' "Eliminando" with zero quantity, price and columns 6 and 7, so the next save
                ' deletes its SUORD_1 row and returns its reservation.
                If Modifica = False Then
                    DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                Else
                    DataGridView1.Rows(cellRowIndex).Cells(2).Value = "Eliminando"
                    DataGridView1.Rows(cellRowIndex).Cells(3).Value = 0
                    DataGridView1.Rows(cellRowIndex).Cells(4).Value = 0
                    DataGridView1.Rows(cellRowIndex).Cells(6).Value = 0
                    DataGridView1.Rows(cellRowIndex).Cells(7).Value = 0
                End If
                ' Totals are recomputed at once from the changed grid.
                CalTotaliza()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmPedidoTaller_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ADO connection is opened before Limpiar resets the form.
        ConectADO()
        RadioButton1.Checked = False
        Limpiar()
    End Sub

    Private Sub DataGridView1_EditingControlShowing(sender As System.Object, e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' Column 0 (the article code) is typed in upper case; the editor is reused between cells.
        Dim tb As TextBox = CType(e.Control, TextBox)
        If DataGridView1.CurrentCellAddress.X = 0 Then
            tb.CharacterCasing = CharacterCasing.Upper
        Else
            tb.CharacterCasing = CharacterCasing.Normal
        End If
    End Sub

End Class
