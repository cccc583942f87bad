' Checks whether the current work order may still be edited, and saves a new order's header, audit
' rows, line items and stock reservations in one database transaction. All SQL goes through
' CrearComandoParam, which binds each value as a positional text parameter on the shared
' connection ConexionesBD.Cn. ValidBusOrden reads PAGOS and SUORD for xUlt_Orden. It reports its
' verdict through TempRep and xDevueRes, and enables or disables the grid and the two combos to
' match. GrabaRegBD writes only when SUORD has no row yet for lblUlt_Orden. It then adds SUORD_1
' lines per grid row, raises CAN_RESE for inventory products, commits, and moves on to IraForm1,
' RepOrden or a confirmation message.
Partial Public Class frmPedido
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a command on ConexionesBD.Cn with one input parameter per value, bound by position to
    ''' the ? markers in sql, so values must be passed in marker order. Every value is sent as
    ''' Unicode text: Nothing becomes an empty string and anything else goes through CStr, so
    ''' numbers and dates arrive in the current culture's text form. The declared size is the text
    ''' length but never below 1, so an empty value still gets a one-character size.
    ''' </summary>
    Private Function CrearComandoParam(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = ConexionesBD.Cn
        cmd.CommandText = sql
        For Each valor As Object In valores
            Dim texto As String = If(valor Is Nothing, "", CStr(valor))
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, texto.Length), texto))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Decides whether order xUlt_Orden may still be edited and leaves the verdict in TempRep and
    ''' xDevueRes, True meaning editable. The checks run in a fixed order and the first refusal
    ''' wins: unpaid OT payment rows first, then the SUORD row only if that check passed. A missing
    ''' SUORD row counts as a new order and is editable.
    ''' </summary>
    Sub ValidBusOrden()
        Try
            Dim Fec_Fact, Nota_Cred, Nro_Nota, CedulaW, ClienteW, SobRepW As String
            Dim datReg As ADODB.Recordset
            Dim datEstatus As ADODB.Recordset
            datEstatus = ConexionesBD.Rs
            ' Any PAGOS row of type OT with no payment date blocks the edit; only when none exists
            ' is the SUORD lookup done.
            datEstatus.Open(CrearComandoParam("Select *from PAGOS where Nro_Docu = ? and TIPO_Venta = 'OT' and Fec_Pago is null", xUlt_Orden), , ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not datEstatus.EOF Then
                MsgBox("Orden Pendiente por Recibo de Abono")
                TempRep = False
            ElseIf datEstatus.EOF Then
                TempRep = True
            End If
            datEstatus.Close()
            datEstatus = Nothing
            If TempRep = True Then
                datReg = ConexionesBD.Rs
                datReg.Open(CrearComandoParam("Select *From Suord where Nro_Orden = ?", xUlt_Orden), , ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Not datReg.EOF Then
                    ' Null columns become Nothing; in VB string comparisons Nothing equals the
                    ' empty string, so an empty SOB_REP or FEC_FACT is treated like a null one in
                    ' the checks below.
                    SobRepW = If(IsDBNull(datReg.Fields("SOB_REP").Value) = False, CStr(datReg.Fields("SOB_REP").Value), Nothing)
                    Nota_Cred = If(IsDBNull(datReg.Fields("NOTACRED").Value) = False, CStr(datReg.Fields("NOTACRED").Value), Nothing)
                    Fec_Fact = If(IsDBNull(datReg.Fields("FEC_FACT").Value) = False, CStr(datReg.Fields("FEC_FACT").Value), Nothing)
                    CedulaW = If(IsDBNull(datReg.Fields("CEDULA").Value) = False, CStr(datReg.Fields("CEDULA").Value), Nothing)
                    ClienteW = If(IsDBNull(datReg.Fields("NOM_CLIE").Value) = False, CStr(datReg.Fields("NOM_CLIE").Value), Nothing)
                    ' With xValBtGua True the stored CEDULA must match txtCedula; with it False
                    ' the customer is not checked.
                    If xValBtGua = True Then
                        If txtCedula.Text = CedulaW Then
                            TempRep = True
                        Else
                            MsgBox("Pedido que intentas actualizar pertenece a: " & CedulaW & "-" & ClienteW, MsgBoxStyle.Information)
                            TempRep = False
                        End If
                    End If
                    If TempRep = False Then
                        ' The customer check above already refused the edit.
                    ElseIf SobRepW <> Nothing And Fec_Fact = Nothing Then
                        If xValBtGua = False Then
                            MsgBox("Orden heredada de la orden Nro. " & SobRepW, MsgBoxStyle.Information)
                        End If
                        TempRep = True
                    ElseIf SobRepW <> Nothing Then
                        MsgBox("Vea la Orden de Trabajo Nro. " & SobRepW, MsgBoxStyle.Information)
                        TempRep = False
                    ElseIf Nota_Cred = "S" Then
                        Nro_Nota = If(IsDBNull(datReg.Fields("NRO_NOTA").Value) = False, CStr(datReg.Fields("NRO_NOTA").Value), Nothing)
                        MsgBox("Orden de Trabajo con Nota de Crédito Nro. " & Nro_Nota, MsgBoxStyle.Information)
                        TempRep = False
                    ElseIf Nota_Cred = "D" Then
                        Nro_Nota = If(IsDBNull(datReg.Fields("FEC_FACT").Value) = False, CStr(datReg.Fields("FEC_FACT").Value), Nothing)
                        MsgBox("Orden desincorporada del sistema el día. " & FormatDateTime(Nro_Nota, vbShortDate), MsgBoxStyle.Information)
                        TempRep = False
                    ElseIf Fec_Fact <> Nothing Then
                        MsgBox("Orden de Trabajo Con Factura... CF Nro. " & Str(datReg.Fields("CONTROL").Value) & " Ref Nro. " & Str(datReg.Fields("NRO_FACT").Value) & "  Del: " & FormatDateTime(Fec_Fact, vbShortDate), MsgBoxStyle.Information)
                        TempRep = False
                    ElseIf CDbl(FormatNumber(txtTotal.Text, 2)) < xSaldoOrd Then
                        If xValBtGua = True Then
                            MsgBox("Monto del Abono es: " & Str(xSaldoOrd) & ", Monto de Venta es: " & txtTotal.Text & " No puede modificar orden actual porque el abono supera a la venta, realice Nota de Crédito", MsgBoxStyle.Information)
                            TempRep = False
                        End If
                    Else
                        TempRep = True
                    End If
                ElseIf datReg.EOF = True Then
                    TempRep = True
                End If
                datReg.Close()
                datReg = Nothing
            End If
            ' Applies the verdict: DataGridView1, cmbAsesor and cmbTCliente are enabled only when
            ' editing is allowed.
            If TempRep = False Then
                xDevueRes = False
                DataGridView1.Enabled = False
                cmbAsesor.Enabled = False
                cmbTCliente.Enabled = False
            Else
                xDevueRes = True
                DataGridView1.Enabled = True
                cmbAsesor.Enabled = True
                cmbTCliente.Enabled = True
            End If
        Catch ex As Exception
            ' When an error occurs before the result is set, TempRep and the controls keep their
            ' previous values; xDevueRes is cleared so no reservation is returned for this order.
            xDevueRes = False
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the order in lblUlt_Orden only when SUORD has no row for it yet and PrivINC is "Y";
    ''' otherwise nothing is written and no follow-up runs. All writes after BeginTrans share one
    ''' transaction on ConexionesBD.Cn, so a failure in any of them rolls back the header, audit
    ''' rows, Control update, line items and reservations together.
    ''' </summary>
    Sub GrabaRegBD()
        DataGridView1.Focus()
        Dim procGraba As Boolean = False
        Dim xCell As DataGridViewCell = DataGridView1.CurrentCell
        Dim xColumn As Integer = xCell.ColumnIndex, xRow As Integer = xCell.RowIndex
        Dim xMontoIva, xMontoDesc, xPrecNeto, xTotlRenglon As Double
        Dim xCod_Arti, xCod_Barra, xCantidad As String, xCanArti As Double
        Dim xpDesc, xpIva, xStkAct1 As Double
        Dim datDetalle As ADODB.Recordset = Nothing
        Dim xEnTrans As Boolean = False
        ' ValidUltOrden runs outside the Try, so an error it raises is not handled here.
        ValidUltOrden()
        Try
            Dim xSubTotal, xMontoDes, xTotalIva As Double
            xSubTotal = Convert.ToDouble(Me.txtTotal.Text)
            xMontoDes = Convert.ToDouble(Me.txtDescuento.Text)
            xTotalIva = Convert.ToDouble(Me.txtImpuesto.Text)
            Dim datReg As ADODB.Recordset = ConexionesBD.Rs
            datReg.Open(CrearComandoParam("SELECT *FROM SUORD WHERE NRO_ORDEN = ?", Me.lblUlt_Orden.Text), , ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If datReg.EOF Then
                If PrivINC = "Y" Then
                    ' The transaction opens here, so no message box waits with it open.
                    ConexionesBD.Cn.BeginTrans()
                    xEnTrans = True
                    ' The header stores SALDO equal to the subtotal and the fixed values 'A', '0',
                    ' 'A' for CON_VENT, NRO_CARGA and STATUS_VTAS; parameters follow the remaining
                    ' columns in order.
                    CrearComandoParam("INSERT INTO SUORD (COD_SUC,NRO_ORDEN,TIPO_ORDEN,FEC_ORDEN,FEC_OFREC,T_CLIENTE,NOM_CLIE,CEDULA,MON_VEN,DES_VEN,IMPUESTO,SALDO,COD_EMP,COD_OPT,CON_VENT,NRO_CARGA,STATUS_VTAS,CLIENTE) Values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,'A','0','A',?)", innCod_Suc, Me.lblUlt_Orden.Text, xTpoLente, Today, DateTimePicker1.Value, xTpoClient, xNombrePac & " " & xApelliPac, txtCedula.Text, xSubTotal, xMontoDes, xTotalIva, xSubTotal, xCodVended, xCodMedico, xCodClient).Execute()
                    ' Two audit rows are written, one under the form caption and one under the
                    ' fixed receivables label; MONTO is taxable plus exempt, e.g. 80 + 20 = 100
                    ' with tax 16 and total 116.
                    CrearComandoParam("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO NUEVO','Pedido',?,null,null,?,?,?,?,?,?)", Me.Text, Me.lblUlt_Orden.Text, Convert.ToDouble(Me.txtGravable.Text) + Convert.ToDouble(Me.txtExento.Text), Convert.ToDouble(Me.txtImpuesto.Text), Convert.ToDouble(Me.txtTotal.Text), Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
                    CrearComandoParam("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & ".:. Cuentas por Cobrar .:." & "','" & "REGISTRO NUEVO" & "','" & "Pedido" & "',?,null,null,?,?,?,?,?,?)", Me.lblUlt_Orden.Text, Convert.ToDouble(Me.txtGravable.Text) + Convert.ToDouble(Me.txtExento.Text), Convert.ToDouble(Me.txtImpuesto.Text), Convert.ToDouble(Me.txtTotal.Text), Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
                    ' Control.Ult_Orden is advanced to this order number only when Modifica is
                    ' False.
                    If Modifica = False Then
                        CrearComandoParam("Update Control set Ult_Orden = ? where Cod_Suc = ?", Me.lblUlt_Orden.Text, innCod_Suc).Execute()
                    End If
                    If procGraba = False Then procGraba = True
                ElseIf PrivINC = "N" Then
                    MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                End If
            End If
            datReg.Close()
            datReg = Nothing
            If procGraba = True Then
                ' Each grid row with a non-empty column 0 becomes one SUORD_1 line; columns 2, 3,
                ' 4, 6, 8 and 9 supply the DES_ARTI text, quantity, unit price, discount percent,
                ' tax percent and discount type.
                For Each xRow1 As DataGridViewRow In DataGridView1.Rows
                    xCod_Arti = Convert.ToString(xRow1.Cells(0).Value)
                    If xCod_Arti <> Nothing Then
                        xCod_Barra = Convert.ToString(xRow1.Cells(2).Value)
                        ' The quantity passes through the String xCantidad, so it is turned into
                        ' text here and back into Double for xCanArti; the line arithmetic below
                        ' converts that text implicitly.
                        xCantidad = Convert.ToDouble(xRow1.Cells(3).Value)
                        xPrecNeto = Convert.ToDouble(xRow1.Cells(4).Value)
                        xpDesc = Convert.ToDouble(xRow1.Cells(6).Value)
                        xpIva = Convert.ToDouble(xRow1.Cells(8).Value)
                        Dim xTipoDesc As Integer = Convert.ToInt32(xRow1.Cells(9).Value)
                        Dim xTipoPro As String
                        ' A column-9 value of 8 gives flag "A", anything else "N"; the flag goes
                        ' into TIP_ARTI while the column-9 number itself is stored in TIPO_PRO.
                        If xTipoDesc = "8" Then
                            xTipoPro = "A"
                        Else
                            xTipoPro = "N"
                        End If
                        ' Tax is charged after discount: price 10 and quantity 3 give 30, a 10%
                        ' discount is 3, 16% tax on 27 is 4.32, and the net line is 30 - 3 + 4.32
                        ' = 31.32.
                        xTotlRenglon = xPrecNeto * xCantidad
                        If xpDesc <> 0 Then
                            xMontoDesc = xTotlRenglon * xpDesc / 100
                        Else
                            xMontoDesc = 0
                        End If
                        If xpIva <> 0 Then
                            xMontoIva = (xTotlRenglon - xMontoDesc) * xpIva / 100
                        Else
                            xMontoIva = 0
                        End If
                        Dim xTotLineaNeto As Double = xTotlRenglon - xMontoDesc + xMontoIva
                        ' Each amount is rounded to two decimals through FormatNumber text and
                        ' back to Double; the net total was computed from the unrounded parts, so
                        ' it can differ by a cent from the sum of the rounded ones.
                        xPrecNeto = FormatNumber(xPrecNeto, 2, TriState.False, TriState.UseDefault, TriState.UseDefault)
                        xMontoDesc = FormatNumber(xMontoDesc, 2, TriState.False, TriState.UseDefault, TriState.UseDefault)
                        xpDesc = FormatNumber(xpDesc, 2, TriState.False, TriState.UseDefault, TriState.UseDefault)
                        xMontoIva = FormatNumber(xMontoIva, 2, TriState.False, TriState.UseDefault, TriState.UseDefault)
                        xpIva = FormatNumber(xpIva, 2, TriState.False, TriState.UseDefault, TriState.UseDefault)
                        xTotlRenglon = FormatNumber(xTotlRenglon, 2, TriState.False, TriState.UseDefault, TriState.UseDefault)
                        xTotLineaNeto = FormatNumber(xTotLineaNeto, 2, TriState.False, TriState.UseDefault, TriState.UseDefault)
                        xCanArti = Convert.ToDouble(xCantidad)
                        datDetalle = ConexionesBD.Rs
                        Dim xLineaNueva As Boolean = False
                        ' A line already in SUORD_1 for this order and article is not inserted
                        ' again. Because the lookup runs on the same connection inside the
                        ' transaction, a later grid row with the same article code finds the row
                        ' just inserted and is skipped, along with its reservation.
                        datDetalle.Open(CrearComandoParam("SELECT *FROM SUORD_1 WHERE NRO_ORDEN = ? and COD_ARTI = ?", Me.lblUlt_Orden.Text, xCod_Arti), , ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                        If datDetalle.EOF Then
                            If PrivINC = "Y" Then
                                ' TIPO_DESC is fixed to '0', and the 17 parameters map
                                ' positionally onto the other columns in order.
                                CrearComandoParam("INSERT INTO SUORD_1 (COD_SUC,TIPO_ORDEN,NRO_ORDEN,COD_ARTI,CAN_ARTI,TIP_ARTI,PVP_ARTI,P_IMPUESTO,B_IMPUESTO,TIPO_DESC,B_DESC,P_DESC,PVP_BRUTO,PVP_NETO,TIPO_PRO,DES_ARTI,TIPO_DIVI,TASA_CAMB) Values (?,?,?,?,?,?,?,?,?,'0',?,?,?,?,?,?,?,?)", innCod_Suc, xTpoLente, Me.lblUlt_Orden.Text, xCod_Arti, xCanArti, xTipoPro, xPrecNeto, xpIva, xMontoIva, xMontoDesc, xpDesc, xTotlRenglon, xTotLineaNeto, xTipoDesc, xCod_Barra, xCodDivisa, xTasaVigen).Execute()
                                If procGraba = False Then procGraba = True
                                xLineaNueva = True
                            ElseIf PrivINC = "N" Then
                                MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                            End If
                        End If
                        datDetalle.Close()
                        datDetalle = Nothing
                        ' The reservation runs only for a grid row whose SUORD_1 row was inserted
                        ' above. It needs either the MOD or the
                        ' INC privilege, while the inserts need INC.
                        If xLineaNueva And (PrivMOD = "Y" Or PrivINC = "Y") Then
                            Dim datStock As ADODB.Recordset
                            datStock = ConexionesBD.Rs
                            ' Only products with INVENTARIO = 'I' get reserved; a null CAN_RESE
                            ' counts as 0, so with 5 reserved and quantity 3 the new value is 8.
                            datStock.Open(CrearComandoParam("SELECT *FROM PRODUCTO WHERE COD_ARTI = ? and INVENTARIO = 'I'", xCod_Arti), , ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                            If Not datStock.EOF Then
                                xStkAct1 = If(IsDBNull(datStock.Fields("CAN_RESE").Value) = False, CDbl(datStock.Fields("CAN_RESE").Value), 0)
                                CrearComandoParam("Update Producto set CAN_RESE = ? WHERE COD_ARTI = ?", xStkAct1 + xCanArti, xCod_Arti).Execute()
                            End If
                            datStock.Close()
                            datStock = Nothing
                        End If
                        ' Resets the per-row values to their defaults before the next grid row.
                        xCanArti = Nothing
                        xCantidad = Nothing
                        xPrecNeto = Nothing
                        xMontoDesc = Nothing
                        xpDesc = Nothing
                        xMontoIva = Nothing
                        xpIva = Nothing
                        xTipoDesc = Nothing
                        xTotlRenglon = Nothing
                        xTotLineaNeto = Nothing
                        xStkAct1 = Nothing
                    End If
                Next
            Else
                ' With no header inserted, the IraForm1 step is skipped.
                xIrDesglose = False
            End If
            ' Commits only if this call opened the transaction; the flag is then cleared so the
            ' Catch cannot roll back after a commit.
            If xEnTrans = True Then ConexionesBD.Cn.CommitTrans()
            xEnTrans = False
            ' xIrDesglose chooses between opening IraForm1 and, when something was saved, calling
            ' RepOrden for a new order or confirming an update.
            If xIrDesglose = True Then
                IraForm1()
            ElseIf xIrDesglose = False Then
                If procGraba = True Then
                    If Modifica = False Then
                        RepOrden()
                    ElseIf Modifica = True Then
                        MsgBox("Orden Actualizada satisfactoriamente", MsgBoxStyle.Information)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Closes the detail recordset if an error left it open, then rolls back only a
            ' transaction this call began.
            If datDetalle IsNot Nothing AndAlso datDetalle.State = ADODB.ObjectStateEnum.adStateOpen Then datDetalle.Close()
            If xEnTrans = True Then ConexionesBD.Cn.RollbackTrans()
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
