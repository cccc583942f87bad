' Builds a batch of credit orders from each customer's pending charge lines in CARGO_1, then
' invoices every order still pending in SUORD. Limpiar resets the screen and flags whether pending
' orders exist, and CargaInformacion fills one grid row per customer with totals. The grid click
' and the checkbox toggle the selection flag in column 0 and keep the selected count and amount in
' labels. AddPedidos reads the Control counters and writes the header, history, detail and audit
' rows for each selected row inside one transaction, then stores the counters back. It then walks
' the pending orders, calling GenFactu to stamp and print each one before writing its sales
' history, payment and audit rows. The shared recordsets Rs, Rc and Rx are reused throughout, so
' each is closed before it is opened again.
Imports ADODB
Public Class frmPedidoCredito
    Private xAcusNota As String
    Private FecCheq As String
    Private X As Long

    'Variables para generar el lote de respuestas
    Private gNomclieord As String
    Private gCedclieord As String
    ''' <summary>
    ''' Credit days from DATOCLIE.DIAS_CREDITO, or 0 when null; CargaInformacion writes it into grid
    ''' column 9.
    ''' </summary>
    Private gCondClient As Long
    ''' <summary>
    ''' Order, invoice and control counters. They are loaded from Control, each is raised by one per
    ''' generated order, and they are written back only after the batch loop finishes.
    ''' </summary>
    Private gUlt_Orden As Long
    Private gUlt_Factu As Long
    Private gUlt_Contr As Long
    ''' <summary>
    ''' Number of orders written in the current batch, shown in the final message.
    ''' </summary>
    Private gCan_Reg As Long
    ''' <summary>
    ''' Amount, discount and tax of the current order, taken from grid columns 4, 5 and 6 when
    ''' generating and from the SUORD header when invoicing.
    ''' </summary>
    Private gMon_Ven As Double
    Private gDes_Ven As Double
    Private gImp_Ven As Double
    Private gCosArti As Double
    Private gCod_Cli As String
    Private gRaz_Cli As String
    Private gRif_Cli As String
    Private gCodEmpl As String
    Private gConFact As String
    Private gCodArti As String
    Private gCasaMar As String
    Private gCodProv As String
    ''' <summary>
    ''' Set once any order has been inserted; it decides whether Control is updated before the
    ''' commit.
    ''' </summary>
    Private gAct_Reg As Boolean
    ''' <summary>
    ''' True when SUORD holds orders with no FEC_FACT and CON_VENT 'B'. While it is true, grid
    ''' selection is refused and AddPedidos goes on to invoicing.
    ''' </summary>
    Private gGen_Fac As Boolean
    ''' <summary>
    ''' Local currency code loaded by Limpiar and stored in SUORD_1.TIPO_DIVI. GenFactu overwrites
    ''' it with the TIPO_DIVI of the lines it totals.
    ''' </summary>
    Private gMoneda As String

    Private Con2, Con3, fila, Nro_Pago, A As Integer
    Private Nro_Che1, Pago_Che1, Lit1_2, Nro_Che2, Pago_Che2, Lit2_2, Nro_Tar1, Pago_Tar1, Lit1_3, Nro_Tar2, Pago_Tar2, _
        Lit2_3, Pago_Not, Pago_Efe, Pago_Dol As String

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal; for example
    ''' ab'c becomes ab''c. Concatenating with "" turns Nothing into an empty string before the
    ''' replace.
    ''' </summary>
    Private Shared Function Sq(ByVal valor As Object) As String
        Return Replace(CStr("" & valor), "'", "''")
    End Function

    ''' <summary>
    ''' Generates one credit order per selected grid row inside a transaction, and then offers to
    ''' invoice every pending order. Both phases share the g* fields as working state.
    ''' </summary>
    Public Sub AddPedidos()
        'Codigo para buscar el consecutivo de venta 
        Try
            With Rs
                ' Reads the last used numbers for branch innCod_Suc. If the row is missing, the
                ' counters keep whatever values they held before, and any error is only shown, so
                ' generation still continues.
                .Open("Select *from Control where cod_suc = '" & innCod_Suc & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    gUlt_Orden = !Ult_Orden
                    gUlt_Factu = !Ult_Fact
                    gUlt_Contr = !Ult_CreAbo
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

        Dim xEnTrans As Boolean = False
        Try
            ' Reset so the final message counts only this batch.
            gCan_Reg = 0  'Para hacer el control vs items seleccionados
            ' The batch and its counters are saved in one transaction, so an order that fails
            ' leaves no order of the batch behind with numbers Control does not hold.
            Cn.BeginTrans()
            ' Tracks whether a transaction is open, so the error handler rolls back only in that
            ' case.
            xEnTrans = True
            'Comienza ciclo para generar ordenes de pedidos a crédito
            For Each row As DataGridViewRow In DataGridView1.Rows
                ' An empty amount becomes 0, so the zero-amount check below excludes the row with
                ' a message.
                If row.Cells(4).Value = Nothing Then
                    row.Cells(4).Value = 0
                End If
                ' Only rows whose flag was set to 1 by a click or by the checkbox take part.
                If row.Cells(0).Value = 1 Then
                    ' Column 8 holds the seller code; a row without one is skipped and gets no
                    ' order number.
                    If row.Cells(8).Value = Nothing Then
                        MsgBox("Error,  Cliente: " & row.Cells(2).Value & " No posee vendedor, será excluido del lote", MsgBoxStyle.Information)
                    Else
                        If Convert.ToDouble(row.Cells(4).Value) = 0 Then
                            MsgBox("Error,  Cliente: " & row.Cells(2).Value & " No posee ítems para pedido, será excluido del lote por monto 0", MsgBoxStyle.Information)
                        Else
                            If Convert.ToDouble(row.Cells(4).Value) > 0 Then
                                ' Every accepted row takes the next value of all three counters.
                                ' For example, if Control holds 100, 200 and 300, the first order
                                ' gets 101/201/301 and the second gets 102/202/302.
                                gUlt_Orden = gUlt_Orden + 1
                                gUlt_Factu = gUlt_Factu + 1
                                gUlt_Contr = gUlt_Contr + 1
                                gCod_Cli = Convert.ToString(row.Cells(1).Value)
                                gRaz_Cli = Convert.ToString(row.Cells(2).Value)
                                gRif_Cli = Convert.ToString(row.Cells(10).Value)
                                gMon_Ven = Convert.ToDouble(row.Cells(4).Value)
                                gDes_Ven = Convert.ToDouble(row.Cells(5).Value)
                                gImp_Ven = Convert.ToDouble(row.Cells(6).Value)
                                gCodEmpl = Convert.ToString(row.Cells(8).Value)
                                ' Column 9 holds the customer's credit days, stored as DIASREST.
                                ' The header below keeps Saldo equal to Mon_Ven, Con_Vent 'B' and
                                ' no FEC_FACT, which is what the invoicing query later selects on.
                                gConFact = Convert.ToString(row.Cells(9).Value)
                                'Se registran los pedidos por Factura de Orden Cabezera
                                Cn.Execute("insert into SUORD (Cod_Suc,Nro_Orden,Tipo_Orden,Fec_Orden,Fec_ofrec,T_Cliente,Nom_Clie,Cedula,Mon_Ven,Des_Ven,Impuesto,Saldo,Abo_Ven1,Abo_Ven2,Abo_Ven3,Nro_Fact,Cod_Emp,Cod_Emp2,Con_Vent,Nro_Carga,Cod_Labo,Nro_Abo1,Nro_Abo2,Nro_Abo3,CONTROL,STATUS_VTAS,DIASREST) Values ('" & Sq(innCod_Suc) & "', " & _
                                            "'" & gUlt_Orden & "', " & _
                                            "'" & 1 & "', " & _
                                            "'" & Today & "', " & _
                                            "'" & Today & "', " & _
                                            "'" & "J" & "', " & _
                                            "'" & Sq(gRaz_Cli) & "', " & _
                                            "'" & Sq(gRif_Cli) & "', " & _
                                            "'" & gMon_Ven & "', " & _
                                            "'" & gDes_Ven & "', " & _
                                            "'" & gImp_Ven & "', " & _
                                            "'" & gMon_Ven & "', " & _
                                            "'" & 0 & "'," & _
                                            "'" & 0 & "', " & _
                                            "'" & 0 & "', " & _
                                            "'" & gUlt_Factu & "', " & _
                                            "'" & Sq(gCodEmpl) & "', " & _
                                            "'" & Nothing & "', " & _
                                            "'" & "B" & "', " & _
                                            "'" & 0 & "', " & _
                                            "'" & Nothing & "', " & _
                                            "'" & 0 & "'," & _
                                            "'" & 0 & "'," & _
                                            "'" & 0 & "'," & _
                                            "'" & gUlt_Contr & "'," & _
                                            "'" & "A" & "','" & _
                                             Sq(gConFact) & "')")
                                ' The customer code and user are set by a second statement that
                                ' matches on the order number alone.
                                Cn.Execute("Update SUORD SET CLIENTE = '" & Sq(gCod_Cli) & "', USU_MODIFICA = '" & Sq(innCod_Usu) & "' WHERE NRO_ORDEN = '" & gUlt_Orden & "'")

                                'Se registran los pedidos por Factura de Orden histórico S317668553
                                Cn.Execute("insert into S317668553 (Cod_Suc,Nro_Orden,Tipo_Orden,Fec_Orden,Fec_ofrec,T_Cliente,Nom_Clie,Cedula,Mon_Ven,Des_Ven,Impuesto,Saldo,Abo_Ven1,Abo_Ven2,Abo_Ven3,Nro_Fact,Cod_Emp,Cod_Emp2,Con_Vent,Nro_Carga,Cod_Labo,Nro_Abo1,Nro_Abo2,Nro_Abo3) Values ('" & Sq(innCod_Suc) & "', " & _
                                            "'" & gUlt_Orden & "', " & _
                                            "'" & 1 & "', " & _
                                            "'" & Today & "', " & _
                                            "'" & Today & "', " & _
                                            "'" & "J" & "', " & _
                                            "'" & Sq(gRaz_Cli) & "', " & _
                                            "'" & Sq(gRif_Cli) & "', " & _
                                            "'" & gMon_Ven & "', " & _
                                            "'" & gDes_Ven & "', " & _
                                            "'" & gImp_Ven & "', " & _
                                            "'" & gMon_Ven & "', " & _
                                            "'" & Nothing & "'," & _
                                            "'" & Nothing & "', " & _
                                            "'" & Nothing & "', " & _
                                            "'" & gUlt_Factu & "', " & _
                                            "'" & Sq(gCodEmpl) & "', " & _
                                            "'" & Nothing & "', " & _
                                            "'" & "B" & "', " & _
                                            "'" & 0 & "', " & _
                                            "'" & Nothing & "', " & _
                                            "'" & 0 & "'," & _
                                            "'" & Nothing & "'," & _
                                            "'" & Nothing & "')")
                                ' Same follow-up update on the history copy of the header.
                                Cn.Execute("Update s317668553 SET  CLIENTE = '" & Sq(gCod_Cli) & "', USU_MODIFICA = '" & Sq(innCod_Usu) & "' WHERE NRO_ORDEN = '" & gUlt_Orden & "'")

                                ' Audit row for the order, with the order, control and invoice
                                ' numbers in NRO_TRANSACCION, NRO_VENTA and NRO_FACTURA.
                                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Sq(Me.Text) & "','REGISTRO NUEVO','" & "Pedido por lote" & "','" & gUlt_Orden & "', '" & gUlt_Contr & "', '" & gUlt_Factu & "','" & Convert.ToDouble(gMon_Ven) & "','" & Convert.ToDouble(gImp_Ven) & "','" & Convert.ToDouble(gMon_Ven) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Sq(innCod_Usu & "-" & innNom_Usu) & "')")
                                ' Second audit row under the receivables label. Here the columns
                                ' are shifted: TIPO holds the order number and MONTO holds the
                                ' amount plus tax.
                                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & ".:. Cuentas por Cobrar .:." & "','REGISTRO NUEVO','" & gUlt_Orden & "','" & gUlt_Contr & "', '" & gUlt_Factu & "', '" & gUlt_Orden & "','" & Convert.ToDouble(gMon_Ven) + Convert.ToDouble(gImp_Ven) & "','" & Convert.ToDouble(gMon_Ven) & "','" & Convert.ToDouble(gMon_Ven) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Sq(innCod_Usu & "-" & innNom_Usu) & "')")

                                'Comienza a crear Detalle de la orden de pedido
                                With Rs
                                    ' Detail lines are copied from the customer's CARGO_1 rows.
                                    ' Each description gets the month label chosen in ComboBox1
                                    ' appended to it.
                                    .Open("Select *From CARGO_1 where CODIGO = '" & Sq(gCod_Cli) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                    While Not .EOF
                                        gCodArti = !Cod_Arti
                                        ' Detail row with TIPO_DIVI set to the current gMoneda and
                                        ' TASA_CAMB set to 0; GenFactu reads TIPO_DIVI back when
                                        ' totalling.
                                        Cn.Execute("insert into SUORD_1 (MARCA,Cod_Suc,Tipo_Orden,Nro_Orden,Cod_Arti,Can_Arti,Tip_Arti,Pvp_Arti,P_Impuesto,B_Impuesto,Tipo_Desc,B_Desc,P_Desc,Pvp_Bruto,Pvp_Neto,Tipo_Pro,Des_Arti,TIPO_DIVI,TASA_CAMB) values (" & _
                                        "'" & Sq(!MARCA) & "', " & _
                                        "'" & Sq(innCod_Suc) & "', " & _
                                        "'" & Sq(!Tipo_Orden) & "', " & _
                                        "'" & gUlt_Orden & "', " & _
                                        "'" & Sq(gCodArti) & "', " & _
                                        "'" & !Can_Arti & "', " & _
                                        "'" & Sq(!Tip_Arti) & "', " & _
                                        "'" & !Pvp_Arti & "', " & _
                                        "'" & !P_Impuesto & "', " & _
                                        "'" & !B_Impuesto & "', " & _
                                        "'" & Sq(!Tipo_Desc) & "', " & _
                                        "'" & !B_Desc & "', " & _
                                        "'" & !P_Desc & "', " & _
                                        "'" & !Pvp_Bruto & "', " & _
                                        "'" & !Pvp_Neto & "', " & _
                                        "'" & Sq(!Tipo_Pro) & "', " & _
                                        "'" & Sq(!Des_Arti) & " " & Replace(ComboBox1.Text, "'", "''") & "', " & _
                                        "'" & Sq(gMoneda) & "', " & _
                                        "'" & 0 & "')")
                                        ' Mirror of the detail row in the history detail table,
                                        ' without the currency columns.
                                        Cn.Execute("insert into D317668553 (MARCA,Cod_Suc,Tipo_Orden,Nro_Orden,Cod_Arti,Can_Arti,Tip_Arti,Pvp_Arti,P_Impuesto,B_Impuesto,Tipo_Desc,B_Desc,P_Desc,Pvp_Bruto,Pvp_Neto,Tipo_Pro,Des_Arti) values (" & _
                                        "'" & Sq(!MARCA) & "', " & _
                                        "'" & Sq(innCod_Suc) & "', " & _
                                        "'" & Sq(!Tipo_Orden) & "', " & _
                                        "'" & gUlt_Orden & "', " & _
                                        "'" & Sq(gCodArti) & "', " & _
                                        "'" & !Can_Arti & "', " & _
                                        "'" & Sq(!Tip_Arti) & "', " & _
                                        "'" & !Pvp_Arti & "', " & _
                                        "'" & !P_Impuesto & "', " & _
                                        "'" & !B_Impuesto & "', " & _
                                        "'" & Sq(!Tipo_Desc) & "', " & _
                                        "'" & !B_Desc & "', " & _
                                        "'" & !P_Desc & "', " & _
                                        "'" & !Pvp_Bruto & "', " & _
                                        "'" & !Pvp_Neto & "', " & _
                                        "'" & Sq(!Tipo_Pro) & "', " & _
                                        "'" & Sq(!Des_Arti) & " " & Replace(ComboBox1.Text, "'", "''") & "')")
                                        .MoveNext()
                                    End While
                                    .Close()
                                End With
                                ' Marks that at least one order exists, so the counters must be
                                ' saved.
                                gAct_Reg = True
                                gCan_Reg += 1
                            End If
                        End If
                    End If
                End If
            Next

            ' Counters are written back in the same transaction as the orders, so a committed
            ' batch always leaves Control at the last numbers used.
            If gAct_Reg = True Then
                Cn.Execute("Update Control set Ult_Orden = '" & gUlt_Orden & "', Ult_Fact = '" & gUlt_Factu & "', Ult_CreAbo = '" & gUlt_Contr & "'  where Cod_Suc = '" & innCod_Suc & "'")
                Cn.CommitTrans()
                xEnTrans = False
                MsgBox("Generación finalizada satisfactoriamente... Cantidad de pedidos generados = " & Str(gCan_Reg))
            ElseIf gAct_Reg = False Then
                ' Nothing was inserted; the empty transaction is still committed so that none is
                ' left open.
                Cn.CommitTrans()
                xEnTrans = False
                MsgBox("No selecciono ningún cliente, generación de pedido fallida")
            End If
        Catch ex As Exception
            ' A failure inside the CARGO_1 loop can leave Rs open, and it must be closed before
            ' the invoicing phase opens it again.
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            ' Undoes every order of the batch. The in-memory counters stay raised, but the next
            ' run reloads them from Control.
            If xEnTrans = True Then Cn.RollbackTrans()
            MessageBox.Show(Err.Description)
        End Try

        'Facturacion
        Try
            ' Cleared before invoicing, which reloads it from each pending header.
            gUlt_Orden = 0
            Dim lect As Boolean = True
            ' rsPed refers to the same object as Rs, so Rs stays busy until this phase closes it.
            ' That is why GenFactu and the detail loop use Rc and Rx.
            Dim rsPed As ADODB.Recordset = Rs
            With rsPed
                ' Pending orders are those with no invoice date and CON_VENT 'B', in ascending
                ' order number, across every branch.
                .Open("Select *From SUORD where FEC_FACT IS NULL AND CON_VENT = 'B' Order By Nro_Orden Asc", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    ' Only users with PrivINC "Y" are asked. For others, gGen_Fac keeps the value
                    ' set earlier and lect stays True.
                    If PrivINC = "Y" Then
                        Dim mess As DialogResult = MessageBox.Show("Existen pendiente pedidos por factura... Deseas generar documentos?", " Facturas a créditos", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If mess = DialogResult.Yes Then
                            gGen_Fac = True
                            lect = True
                        ElseIf mess = DialogResult.No Then
                            gGen_Fac = False
                            lect = False
                        End If
                    End If
                End If
            End With
            If gGen_Fac = True Then
                While rsPed.EOF = False
                    If lect = True Then
                        ' The header values of this order feed GenFactu, the report and the
                        ' inserts below.
                        gUlt_Orden = rsPed.Fields("Nro_Orden").Value
                        gMon_Ven = rsPed.Fields("Mon_Ven").Value
                        gImp_Ven = rsPed.Fields("Impuesto").Value
                        gRaz_Cli = rsPed.Fields("Nom_Clie").Value
                        gRif_Cli = rsPed.Fields("Cedula").Value
                        gCodEmpl = rsPed.Fields("Cod_Emp").Value
                        gUlt_Contr = rsPed.Fields("Control").Value
                        gUlt_Factu = rsPed.Fields("NRO_FACT").Value
                        gCod_Cli = Convert.ToString(rsPed.Fields("Cliente").Value)

                        ' Stamps FEC_FACT and shows the invoice report modally before the
                        ' confirmation question appears.
                        GenFactu()

                        Dim mess As DialogResult = MessageBox.Show("Se generó correctamente el pedido Nro. " & gUlt_Orden & "?", " Facturas a créditos", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        ' Answering No clears FEC_FACT so the order is pending again for a later
                        ' run, and leaves the loop before this order's history, payment and audit
                        ' rows are written, so the remaining orders are not invoiced either.
                        If mess = DialogResult.No Then
                            MsgBox("Se interrumpirá el proceso", MsgBoxStyle.Information)
                            Cn.Execute("Update SUORD SET FEC_FACT = null WHERE NRO_ORDEN = '" & gUlt_Orden & "'")
                            lect = False
                            Exit While
                        End If

                        'Inicia la carga de detalle para la factura
                        With Rc
                            ' One VENHIS row is written per detail line of the order.
                            .Open("SELECT *from SUORD_1 where NRO_ORDEN  = '" & gUlt_Orden & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            While Not .EOF
                                'Organiza la búsqueda para obtener el costo promedio
                                gCodArti = !Cod_Arti

                                With Rx
                                    ' Fetches average cost, brand house and supplier for the
                                    ' article. If the article is missing, the values from the
                                    ' previous line are used.
                                    .Open("SELECT *from PRODUCTO where COD_ARTI = '" & Sq(gCodArti) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                    If Not .EOF Then
                                        gCosArti = !COST_PROM
                                        gCasaMar = !FABRI_CASA
                                        gCodProv = !Cod_Prov
                                    End If
                                    .Close()
                                End With

                                ' Sales history line with condition B and transaction code 211.
                                ' Cost comes from PRODUCTO, and the other figures come from the
                                ' order detail.
                                Cn.Execute("Insert Into VENHIS (cod_suc,Nro_doc,Nro_fac,motivo,cond_vent,transac,fec_fac,tipo_pro,cod_arti,des_arti,cos_arti,can_arti,Pvp_Arti,Pvp_bruto,p_desc,b_desc,tipo_desc,p_impuesto,b_impuesto,pvp_neto,p_desc_adi,b_desc_adi,total_neto,Cod_emp,cod_emp2,cod_opt,cod_cli,cedula,nom_clie,tipo_suc,casa,modelo,color,linea,sub_linea,clase,tipo_visi,usuario,pvp_ante,control,cod_prov) values (" & _
                                            "'" & Sq(innCod_Suc) & "', " & _
                                            "'" & gUlt_Orden & "', " & _
                                            "'" & gUlt_Factu & "', " & _
                                            "'" & Nothing & "', " & _
                                            "'" & "B" & "', " & _
                                            "'" & 211 & "', " & _
                                            "'" & Today & "', " & _
                                            "'" & Sq(!Tipo_Pro) & "', " & _
                                            "'" & Sq(!Cod_Arti) & "', " & _
                                            "'" & Sq(!Des_Arti) & "', " & _
                                            "'" & gCosArti & "', " & _
                                            "'" & !Can_Arti & "', " & _
                                            "'" & !Pvp_Arti & "', " & _
                                            "'" & !Pvp_Bruto & "', " & _
                                            "'" & !P_Desc & "', " & _
                                            "'" & !B_Desc & "', " & _
                                            "'" & 0 & "', " & _
                                            "'" & !P_Impuesto & "', " & _
                                            "'" & !B_Impuesto & "', " & _
                                            "'" & !Pvp_Neto & "', " & _
                                            "'" & 0 & "', " & _
                                            "'" & 0 & "', " & _
                                            "'" & 0 & "', " & _
                                            "'" & Sq(gCodEmpl) & "', " & _
                                            "'" & Sq(gCodEmpl) & "', " & _
                                            "'" & Nothing & "', " & _
                                            "'" & Sq(gCod_Cli) & "', " & _
                                            "'" & Sq(gRif_Cli) & "', " & _
                                            "'" & Sq(gRaz_Cli) & "', " & _
                                            "'" & Nothing & "', " & _
                                            "'" & Sq(gCasaMar) & "', " & _
                                            "'" & Nothing & "', " & _
                                            "'" & Nothing & "', " & _
                                            "'" & "NA" & "', " & _
                                            "'" & "NA" & "', " & _
                                            "'" & Nothing & "', " & _
                                            "'" & "NA" & "', " & _
                                            "'" & Sq(innCod_Usu) & "', " & _
                                            "'" & 0 & "', " & _
                                            "'" & gUlt_Contr & "', " & _
                                            "'" & Sq(gCodProv) & "')")

                                ' Repeated for each detail line with the same values, so its
                                ' effect does not depend on how many lines there are.
                                Cn.Execute("Update SUORD SET COD_EMP2 = '" & Sq(gCodEmpl) & "', CONTROL = '" & gUlt_Contr & "'  WHERE NRO_ORDEN = '" & gUlt_Orden & "'")
                                .MoveNext()
                            End While
                            ' One payment row per order: paid amount equals the sale amount with
                            ' balance 0, and Monto_IVA is amount minus tax. For example, Mon_Ven
                            ' 116 and Impuesto 16 give 100.
                            Cn.Execute("Insert Into Pagos (Cod_Suc,Tipo_Venta,Nro_Docu,Nro_Pago,Mont_Venta,Mon_Pago,Saldo,Tipo_pago,Fec_Pago,Cod_Pago,Literal,Nro_Cheq,Nro_Tarj,Cod_Banco,Nota_Cons,Monto_IVA,Ced_Clie,Nomb_Clie,Cod_emp,Status,FechReg,Tipo_Suc,cod_usu) values ('" & Sq(innCod_Suc) & "', '" & "OT" & "', '" & gUlt_Orden & "', '" & "1" & "', '" & gMon_Ven & "', '" & gMon_Ven & "', '" & 0 & "', '" & "1" & "', '" & Today & "', '" & "5" & "', '" & "Crédito" & "', '" & 0 & "','" & Nothing & "','" & Nothing & "', '" & 0 & "', '" & gMon_Ven - gImp_Ven & "', '" & Sq(gRif_Cli) & "', '" & Sq(gRaz_Cli) & "', '" & Sq(gCodEmpl) & "', '" & "A" & "', null, '" & "N" & "', '" & Sq(innCod_Usu) & "')")

                            ' Audit row for the invoice, written once per order after its lines.
                            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Sq(Me.Text) & "','REGISTRO NUEVO','" & "Factura a Crédito" & "','" & gUlt_Orden & "','" & gUlt_Contr & "','" & gUlt_Factu & "','" & Convert.ToDouble(gMon_Ven) & "','" & Convert.ToDouble(gImp_Ven) & "','" & Convert.ToDouble(gMon_Ven) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Sq(innCod_Usu & "-" & innNom_Usu) & "')")
                            ' Closes Rc so the next order's GenFactu can reopen it.
                            .Close()

                        End With
                    End If
                    ' Moves on even when lect is False; in that case the loop body is skipped for
                    ' the remaining rows.
                    rsPed.MoveNext()
                End While
            End If
            ' Clearing rsPed only drops the local reference; the shared Rs object stays available.
            rsPed.Close()
            rsPed = Nothing
        Catch ex As Exception
            ' This phase has no transaction, so rows written before an error remain.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Marks order gUlt_Orden as invoiced today, totals its SUORD_1 lines and shows the
    ''' rpFactura_SerieOT report with those totals. gUlt_Orden, gRif_Cli and gCodEmpl must be set
    ''' first.
    ''' </summary>
    Public Sub GenFactu()
        Cn.Execute("Update SUORD SET FEC_FACT = '" & Today & "' WHERE NRO_ORDEN = '" & gUlt_Orden & "'")
        Dim TotDes, TotExe, TotGrab, TotImp, TotMon As Double

        'Totalización con
        With Rc
            .Open("SELECT *FROM SUORD_1 WHERE NRO_ORDEN = '" & gUlt_Orden & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            While Not .EOF
                TotDes += !B_DESC
                ' Lines with a 0 tax rate count as exempt and all others as taxed. For example,
                ' gross 50 at 0% and 100 at 16% give 50 exempt and 100 taxed.
                If !P_IMPUESTO = 0 Then
                    TotExe += !PVP_BRUTO
                ElseIf Not !P_IMPUESTO = 0 Then
                    TotGrab += !PVP_BRUTO
                End If
                TotImp += !B_IMPUESTO
                TotMon += !PVP_NETO

                ' After the loop, gMoneda holds the currency of the last line. With no lines, it
                ' keeps its earlier value.
                gMoneda = !TIPO_DIVI
                .MoveNext()
            End While
            .Close()
        End With

        'Envio de parámetros al reporte
        With rpFactura_SerieOT
            .txtDscto.Text = FormatNumber(TotDes, 2)
            .txtExen.Text = FormatNumber(TotExe, 2)
            .txtGrab.Text = FormatNumber(TotGrab, 2)
            .txtImpu.Text = FormatNumber(TotImp, 2)
            .txtTotal.Text = FormatNumber(TotMon, 2)
            .txtCodSuc.Text = Nothing
            .txtCedula.Text = gRif_Cli
            .txtOrden.Text = gUlt_Orden
            .txtTpoVta.Text = "OT"
            .txtFecPago.Text = Today
            .txtEmpleado.Text = gCodEmpl
            .txtCodMoneda.Text = gMoneda
            .txtTpo_Imp.Text = "G"
            ' Shown modally, so the caller continues only after the report is closed.
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Resets the grid and month selector, works out whether pending orders exist, shows the last
    ''' counters, loads the local currency and reloads the customer grid.
    ''' </summary>
    Public Sub Limpiar()
        Call StaRecorset()
        ComboBox1.Items.Clear()
        DataGridView1.Rows.Clear()
        CheckBox1.Enabled = True
        ' Takes characters 4 and 5 of the date text, which is the month when the short date reads
        ' dd/mm/yyyy. Each branch below then swaps that number for the month name plus the year,
        ' taken from character 7 onward.
        ComboBox1.Text = Mid(Today, 4, 2)
        If ComboBox1.Text = "01" Then
            ComboBox1.Text = "ENERO - " & Mid(Today, 7, 8)
        End If
        If ComboBox1.Text = "02" Then
            ComboBox1.Text = "FEBRERO - " & Mid(Today, 7, 8)
        End If
        If ComboBox1.Text = "03" Then
            ComboBox1.Text = "MARZO - " & Mid(Today, 7, 8)
        End If
        If ComboBox1.Text = "04" Then
            ComboBox1.Text = "ABRIL - " & Mid(Today, 7, 8)
        End If
        If ComboBox1.Text = "05" Then
            ComboBox1.Text = "MAYO - " & Mid(Today, 7, 8)
        End If
        If ComboBox1.Text = "06" Then
            ComboBox1.Text = "JUNIO - " & Mid(Today, 7, 8)
        End If
        If ComboBox1.Text = "07" Then
            ComboBox1.Text = "JULIO - " & Mid(Today, 7, 8)
        End If
        If ComboBox1.Text = "08" Then
            ComboBox1.Text = "AGOSTO - " & Mid(Today, 7, 8)
        End If
        If ComboBox1.Text = "09" Then
            ComboBox1.Text = "SEPTIEMBRE - " & Mid(Today, 7, 8)
        End If
        If ComboBox1.Text = "10" Then
            ComboBox1.Text = "OCTUBRE - " & Mid(Today, 7, 8)
        End If
        If ComboBox1.Text = "11" Then
            ComboBox1.Text = "NOVIEMBRE - " & Mid(Today, 7, 8)
        End If
        If ComboBox1.Text = "12" Then
            ComboBox1.Text = "DICIEMBRE - " & Mid(Today, 7, 8)
        End If

        ' Offers all twelve months of the current year. The chosen text is appended to each detail
        ' description when orders are generated.
        ComboBox1.Items.Add("ENERO - " & Mid(Today, 7, 8))
        ComboBox1.Items.Add("FEBRERO - " & Mid(Today, 7, 8))
        ComboBox1.Items.Add("MARZO - " & Mid(Today, 7, 8))
        ComboBox1.Items.Add("ABRIL - " & Mid(Today, 7, 8))
        ComboBox1.Items.Add("MAYO - " & Mid(Today, 7, 8))
        ComboBox1.Items.Add("JUNIO - " & Mid(Today, 7, 8))
        ComboBox1.Items.Add("JULIO - " & Mid(Today, 7, 8))
        ComboBox1.Items.Add("AGOSTO - " & Mid(Today, 7, 8))
        ComboBox1.Items.Add("SEPTIEMBRE - " & Mid(Today, 7, 8))
        ComboBox1.Items.Add("OCTUBRE - " & Mid(Today, 7, 8))
        ComboBox1.Items.Add("NOVIEMBRE - " & Mid(Today, 7, 8))
        ComboBox1.Items.Add("DICIEMBRE - " & Mid(Today, 7, 8))

        Dim rsPend As ADODB.Recordset = Rs
        ' Any pending uninvoiced credit order sets gGen_Fac, which blocks selecting rows for a new
        ' batch.
        rsPend.Open("Select *From SUORD where FEC_FACT IS NULL AND CON_VENT = 'B' Order By Nro_Orden Asc", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not rsPend.EOF Then
            gGen_Fac = True
        End If

        If rsPend.EOF Then
            gGen_Fac = False
        End If

        rsPend.Close()
        rsPend = Nothing

        Dim rsCtrl As ADODB.Recordset = Rs
        ' Reads the first Control row returned without filtering by branch, only to display the
        ' last invoice and control numbers.
        rsCtrl.Open("Select *from Control ", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not rsCtrl.EOF Then
            Label11.Text = "Ult. Factura. " & rsCtrl.Fields("Ult_Fact").Value
            Label12.Text = "Ult. Control. " & rsCtrl.Fields("Ult_CreAbo").Value
        End If
        rsCtrl.Close()
        rsCtrl = Nothing

        'Busca la moneda local del sistema
        Dim rmo As ADODB.Recordset = Rs
        ' The local currency is the SUMON row flagged with 'x'; if none exists, gMoneda keeps its
        ' previous value.
        rmo.Open("Select *from SUMON Where MONEDA_LOCAL = 'x'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not rmo.EOF Then
            gMoneda = rmo.Fields("CODIGO").Value
        End If
        rmo.Close()
        rmo = Nothing

        ' Must run last, because the grid rows are built from the state prepared above.
        CargaInformacion()
    End Sub

    ''' <summary>
    ''' Adds one grid row for each DATOCLIE customer with a non-empty code that has at least one
    ''' CARGO_1 line. It fills the row with that customer's totals and updates the count and amount
    ''' labels.
    ''' </summary>
    Public Sub CargaInformacion()
        'RESPUESTA AUTOMATICA.
        Dim ClientesIngreso As Double
        Dim MontoTotalClientes As Double
        Dim GenFlag As Boolean = True

        If DataGridView1.Enabled = False Then
            DataGridView1.Enabled = True
        End If

        DataGridView1.Focus()
        Dim cellActual As DataGridViewCell
        ' Kept from the grid but not used below.
        cellActual = DataGridView1.CurrentCell

        'Ciclo para ver el cliente si es un cliente corporativo
        Dim rsc As ADODB.Recordset = Rs
        rsc.Open("Select *FROM DATOCLIE Where CODIGO <> '' Order By CODIGO asc", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        While rsc.EOF = False
            Dim COD_CLI As String
            If Not IsDBNull(rsc!CODIGO.Value) Then
                COD_CLI = rsc!CODIGO
            Else
                COD_CLI = Nothing
            End If

            Dim rsCar As ADODB.Recordset = Rx
            ' This query only tests whether the customer has any charge lines; the lines are read
            ' again further down to total them.
            rsCar.Open("SELECT *FROM CARGO_1 WHERE CODIGO = '" & Sq(COD_CLI) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not rsCar.EOF Then
                GenFlag = True
            ElseIf rsCar.EOF Then
                GenFlag = False
            End If
            rsCar.Close()
            rsCar = Nothing


            If GenFlag = True Then
                ' Name and id are kept in fields; the id goes into column 10 and later becomes the
                ' order's Cedula.
                gNomclieord = rsc!NOMB_CLIE & " " & rsc!APel_Clie
                If Not IsDBNull(rsc!Ced_Clie.Value) Then
                    gCedclieord = rsc!Ced_Clie
                Else
                    gCedclieord = Nothing
                End If
                If Not IsDBNull(rsc!DIAS_CREDITO.Value) Then
                    gCondClient = rsc!DIAS_CREDITO
                Else
                    gCondClient = 0
                End If

                Dim TotalMonto, TotalDesc, TotalImpu, TotalPvpNet As Double
                TotalMonto = 0
                TotalDesc = 0
                TotalImpu = 0
                TotalPvpNet = 0
                ' Rows.Add(1) appends one row and returns its index.
                Dim fila As Integer = DataGridView1.Rows.Add(1)
                ' New rows start unselected; the click handler and checkbox switch the flag
                ' between 0 and 1.
                DataGridView1.Rows(fila).Cells(0).Value = 0
                DataGridView1.Rows(fila).Cells(1).Value = COD_CLI

                'Carga Propietario del Establecimiento
                If Not IsDBNull(rsc!Nomb_Resp.Value) Then
                    DataGridView1.Rows(fila).Cells(2).Value = rsc!Nomb_Resp
                Else
                    DataGridView1.Rows(fila).Cells(2).Value = Nothing
                End If
                If Not IsDBNull(rsc!Ced_Resp.Value) Then
                    DataGridView1.Rows(fila).Cells(3).Value = rsc!Ced_Resp
                Else
                    DataGridView1.Rows(fila).Cells(3).Value = Nothing
                End If

                'Carga el detalle de la orden de pedido
                Dim rsOrd As ADODB.Recordset = Rx
                rsOrd.Open("Select *FROM CARGO_1 Where CODIGO = '" & Sq(COD_CLI) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                While rsOrd.EOF = False
                    ' Column 7 gets gross minus discount, and column 4 gets the net total used for
                    ' the order amount. For example, one line with gross 100, discount 10, tax
                    ' 14.40 and net 104.40 gives 104.40, 10, 14.40 and 90 in columns 4 to 7.
                    TotalMonto = TotalMonto + (rsOrd!Pvp_Bruto - rsOrd!B_Desc)
                    TotalDesc = TotalDesc + rsOrd!B_Desc
                    TotalImpu = TotalImpu + rsOrd!B_Impuesto
                    TotalPvpNet = TotalPvpNet + rsOrd!Pvp_Neto
                    rsOrd.MoveNext()
                End While
                rsOrd.Close()
                rsOrd = Nothing

                'Imprime los totales en las columnas del cliente
                DataGridView1.Rows(fila).Cells(4).Value = TotalPvpNet
                DataGridView1.Rows(fila).Cells(5).Value = TotalDesc
                DataGridView1.Rows(fila).Cells(6).Value = TotalImpu
                DataGridView1.Rows(fila).Cells(7).Value = TotalMonto

                ' Seller code; rows left without one are excluded when generating.
                If Not IsDBNull(rsc!Cod_Emp.Value) Then
                    DataGridView1.Rows(fila).Cells(8).Value = rsc!Cod_Emp
                Else
                    DataGridView1.Rows(fila).Cells(8).Value = Nothing
                End If
                DataGridView1.Rows(fila).Cells(9).Value = gCondClient
                DataGridView1.Rows(fila).Cells(10).Value = gCedclieord

                'Enumero los clientes y carga le valor total de la canasta
                ClientesIngreso += 1
                ' Every listed customer adds to the overall amount, whether or not it is selected.
                MontoTotalClientes = MontoTotalClientes + TotalPvpNet
            End If
            rsc.MoveNext()
        End While
        rsc.Close()
        rsc = Nothing

        lblClienteIngreso.Text = FormatNumber(ClientesIngreso, 0)
        lblClienteSelecio.Text = FormatNumber(0, 0)
        lblMontoCliente.Text = FormatNumber(Convert.ToDouble(MontoTotalClientes), 2)
        ' The invoice label keeps its current number and is only reformatted.
        lblMontoFactura.Text = FormatNumber(Convert.ToDouble(lblMontoFactura.Text), 2)
    End Sub

    Private Sub frmPedidoCredito_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Dim tecla As Integer
        tecla = e.KeyCode
        ' Key code 27 is Escape, which closes the form.
        If tecla = 27 Then
            Me.Close()
        End If
    End Sub

    Private Sub frmPedidoCredito_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is opened before Limpiar, which runs queries through Cn.
        ConectADO()
        Limpiar()
    End Sub

    Private Sub cmdsalir_Click(sender As Object, e As EventArgs) Handles cmdsalir.Click
        Limpiar()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Toggles the selection of the clicked customer row and adjusts the selected count and amount
    ''' labels.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        'Aseguro que no tenga acceso para clickear el check
        CheckBox1.Enabled = False

        ' A new batch cannot be selected while earlier credit orders are still uninvoiced.
        If gGen_Fac = True Then
            MsgBox("Existen pedidos pendiente por factura no puedes generar lote nuevo, favor facture todo y vuelva a intentar", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Uses the row that owns the first selected cell.
        Dim fila As DataGridViewRow = DataGridView1.SelectedCells(0).OwningRow
        If Convert.ToString(fila.Cells(1).Value) = Nothing Then
            MsgBox("Fila nula", MsgBoxStyle.Information)
        Else
            ' Flips between 0 and 1 and moves the labels by the row's net amount. For example,
            ' labels at 2 and 300.00 become 3 and 450.00 when a 150 row is selected.
            If Convert.ToString(fila.Cells(0).Value) = 0 Then
                fila.Cells(0).Value = 1
                lblClienteSelecio.Text = Convert.ToDouble(lblClienteSelecio.Text) + 1
                lblMontoFactura.Text = Convert.ToDouble(lblMontoFactura.Text) + Convert.ToDouble(fila.Cells(4).Value)
            ElseIf Convert.ToString(fila.Cells(0).Value) = 1 Then
                fila.Cells(0).Value = 0
                lblClienteSelecio.Text = Convert.ToDouble(lblClienteSelecio.Text) - 1
                lblMontoFactura.Text = Convert.ToDouble(lblMontoFactura.Text) - Convert.ToDouble(fila.Cells(4).Value)
            End If
        End If

        ' Reformats both labels to two decimals after the raw arithmetic above.
        lblMontoCliente.Text = FormatNumber(Convert.ToDouble(lblMontoCliente.Text), 2)
        lblMontoFactura.Text = FormatNumber(Convert.ToDouble(lblMontoFactura.Text), 2)
    End Sub

    ''' <summary>
    ''' Sets the flag of every row with a customer code to match the checkbox, adding or subtracting
    ''' one and the row's amount for each such row.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Convert.ToString(row.Cells(1).Value) = Nothing Then

            ElseIf CheckBox1.Checked = False Then
                row.Cells(0).Value = 0
                lblClienteSelecio.Text = Convert.ToDouble(lblClienteSelecio.Text) - 1
                lblMontoFactura.Text = Convert.ToDouble(lblMontoFactura.Text) - Convert.ToDouble(row.Cells(4).Value)
            ElseIf CheckBox1.Checked = True Then
                row.Cells(0).Value = 1
                lblClienteSelecio.Text = Convert.ToDouble(lblClienteSelecio.Text) + 1
                lblMontoFactura.Text = Convert.ToDouble(lblMontoFactura.Text) + Convert.ToDouble(row.Cells(4).Value)
            End If
        Next
        lblMontoCliente.Text = FormatNumber(Convert.ToDouble(lblMontoCliente.Text), 2)
        lblMontoFactura.Text = FormatNumber(Convert.ToDouble(lblMontoFactura.Text), 2)
    End Sub

    ''' <summary>
    ''' Runs generation and, after it, the invoicing of pending orders.
    ''' </summary>
    Private Sub btGenera_Click(sender As Object, e As EventArgs) Handles btGenera.Click
        'Habilita el proceso de grabar y llamar al reporte en simultaneo.
        AddPedidos()
    End Sub
End Class
