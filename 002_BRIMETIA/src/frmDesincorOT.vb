' Reverses a work order whose number is typed in Text1. Pressing Enter loads the order header from
' SUORD and its lines from SUORD_1 into DataGridView1, and adds up the totals into the txtneto
' boxes. The accept buttons then run Actualiza_NE when the global OPC_DEV is 3 or Actualiza when
' it is 4. Button1 also opens the rpDesincorpora slip afterwards. Each routine works inside one
' transaction on the shared connection Cn: it copies the order into SUDESSOB/SUDESSO1, adjusts
' PRODUCTO stock columns and marks SUORD. State passes through form fields: Bus_Orden sets
' OPCTPODOC and Ult_Fac, Combo1 sets xMotiValue, and the routines clear Procede to stop later
' steps and skip printing.
Imports System.Drawing.Printing
Public Class frmDesincorOT
    ''' <summary>
    ''' Both buttons reset this to True before a run. Either routine sets it to False when a
    ''' validation fails or an exception is caught. Button1 reads it to decide whether to print.
    ''' </summary>
    Dim Procede As Boolean = True ' Procede ==> True : continuar el proceso |  False : se detiene
    ''' <summary>
    ''' Set to 1 on Load when OPC_DEV is 3, and changed by Combo1 afterwards. When OPC_DEV is 4 it
    ''' stays 0; only Actualiza_NE reads it, and with 0 that routine skips both the stock and the
    ''' payment branches.
    ''' </summary>
    Dim xMotiValue As Long ' 1 Dinero es reintegrado en el dia - 2 Dinero ira con la prox. factura
    ''' <summary>
    ''' Filled by Bus_Orden from SUORD.NRO_FACT, or 0 when that column is null. Actualiza_NE uses it
    ''' to look up VENHIS and VENCOM rows.
    ''' </summary>
    Dim Ult_Fac As Double
    ''' <summary>
    ''' Bus_Orden sets it to 0 when the order is not found. A value of 0 passes the guards of both
    ''' buttons.
    ''' </summary>
    Dim OPCTPODOC As Long '1 Solo Pedido '2 Pedido con Factura
#Region "Metodos y Funciones"
    ''' <summary>
    ''' Returns an empty string for Nothing or DBNull and doubles each single quote, so the value
    ''' can sit inside a quoted SQL literal; for example a'b becomes a''b.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As Object) As String
        If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
        Return CStr(valor).Replace("'", "''")
    End Function
    ''' <summary>
    ''' Reversal used when OPC_DEV is 3. It first rejects the order if VENHIS has transac 211 rows
    ''' for this invoice and document, or if SUORD is already marked "D". After that it re-inserts
    ''' the VENCOM lines, writes the SUDESSOB header, the audit row and one SUDESSO1 row per grid
    ''' row, adjusts stock and then handles payments according to xMotiValue.
    ''' </summary>
    Public Sub Actualiza_NE()
        Dim ElProDev, txStatus As String
        Dim rst As ADODB.Recordset
        Dim Cant_dev, CantVtaDisp, Cant_Rese As Double
        Dim StatusR As String = Nothing
        Dim EnTrans As Boolean = False
        Try
            ' The transaction opens before the validation reads, so every later write commits or
            ' rolls back as one unit.
            Cn.BeginTrans()
            EnTrans = True
            'Reintegro de inventario para solo pedido
            rst = Rs
            ' Text1 is converted to Double, so a non-numeric order number throws here and goes
            ' straight to the Catch, which rolls back. Any matching row blocks the reversal.
            rst.Open("Select *From VENHIS Where Nro_Fac = '" & Ult_Fac & "' AND nro_doc = '" & Convert.ToDouble(Text1.Text) & "' and transac = '" & 211 & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified, ADODB.CommandTypeEnum.adCmdUnspecified)
            If Not rst.EOF Then
                MsgBox("Transacción con factura, No puedes desincorporar realice Nota de Crédito ", MsgBoxStyle.Information)
                ' Clearing Procede skips every later block, but the empty transaction still
                ' reaches CommitTrans.
                Procede = False
            End If
            rst.Close()
            rst = Nothing
            If Procede = True Then
                rst = Rs
                rst.Open("Select *From SUORD where Nro_Orden = '" & SqlTexto(Text1.Text) & "'", Cn)
                If rst.EOF = False Then
                    ' Among the paths here, only the xMotiValue = 1 branch below writes "D".
                    ' Actualiza also writes it.
                    If Not IsDBNull(rst.Fields("NotaCred").Value) AndAlso rst.Fields("NotaCred").Value = "D" Then
                        MsgBox("Orden Desincorporado con Anterioridad", MsgBoxStyle.Information)
                        Procede = False
                    End If
                End If
                rst.Close()
                rst = Nothing
            End If
            ' Una vez reintegrado el material se verifica los pagos efectuados.
            If Procede = True Then
                rst = Rs
                ' Each matching VENCOM row is inserted again with cond_vent "A", transac 251,
                ' today's date and P_RETE 1. All other columns, including quantities and amounts,
                ' are copied unchanged with their original signs.
                rst.Open("Select *From VENCOM Where Nro_Fac = '" & Ult_Fac & "' AND nro_doc = '" & Convert.ToDouble(Text1.Text) & "' and transac = '" & 211 & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified, ADODB.CommandTypeEnum.adCmdUnspecified)
                Do Until rst.EOF = True
                    Cn.Execute("Insert Into VENCOM (cod_suc,Nro_doc,Nro_fac,motivo,cond_vent,transac,fec_fac,tipo_pro,cod_arti,des_arti,cos_arti,can_arti,Pvp_Arti,Pvp_bruto,p_desc,b_desc,tipo_desc,p_impuesto,b_impuesto,pvp_neto,p_desc_adi,b_desc_adi,total_neto,Cod_emp,cod_emp2,cod_opt,cod_cli,cedula,nom_clie,tipo_suc,casa,modelo,color,linea,sub_linea,clase,tipo_visi,usuario,pvp_ante,control,cod_prov,P_RETE) values ('" & rst.Fields("Cod_suc").Value & "', '" & rst.Fields("NRO_DOC").Value & "', '" & rst.Fields("NRO_FAC").Value & "', '" & SqlTexto(rst.Fields("Motivo").Value) & "', '" & "A" & "', '" & 251 & "', '" & Today & "', '" & rst.Fields("Tipo_Pro").Value & "', '" & SqlTexto(rst.Fields("Cod_Arti").Value) & "', '" & SqlTexto(rst.Fields("Des_Arti").Value) & "', '" & rst.Fields("Cos_Arti").Value & "', '" & rst.Fields("Can_Arti").Value & "', '" & rst.Fields("Pvp_Arti").Value & "', '" & rst.Fields("Pvp_Bruto").Value & "', '" & rst.Fields("P_Desc").Value & "', '" & rst.Fields("B_Desc").Value & "', '" & rst.Fields("Tipo_Desc").Value & "', '" & rst.Fields("P_Impuesto").Value & "', '" & rst.Fields("B_Impuesto").Value & "', '" & rst.Fields("Pvp_Neto").Value & "', '" & rst.Fields("P_Desc_Adi").Value & "', '" & rst.Fields("B_Desc_Adi").Value & "', '" & rst.Fields("Total_Neto").Value & "', '" & rst.Fields("Cod_Emp").Value & "', '" & rst.Fields("Cod_Emp2").Value & "', '" & rst.Fields("Cod_Opt").Value & "', '" & rst.Fields("COD_CLI").Value & "', '" & SqlTexto(rst.Fields("Cedula").Value) & "', '" & SqlTexto(rst.Fields("Nom_Clie").Value) & "', '" & rst.Fields("Tipo_Suc").Value & "', '" & SqlTexto(rst.Fields("CASA").Value) & "', '" & SqlTexto(rst.Fields("MODELO").Value) & "', '" & SqlTexto(rst.Fields("Color").Value) & "', '" & SqlTexto(rst.Fields("Linea").Value) & "', '" & SqlTexto(rst.Fields("SUB_Linea").Value) & "', '" & SqlTexto(rst.Fields("clase").Value) & "', '" & rst.Fields("Tipo_Visi").Value & "', '" & SqlTexto(rst.Fields("Usuario").Value) & "', '" & rst.Fields("PVP_ANTE").Value & "', '" & rst.Fields("Control").Value & "', '" & rst.Fields("Cod_Prov").Value & "', '" & 1 & "')")
                    rst.MoveNext()
                Loop
                rst.Close()
                rst = Nothing
                Dim rs1, rs2 As ADODB.Recordset
                rs1 = Rs
                rs1.Open("Select *From SUORD where Nro_Orden = '" & SqlTexto(Text1.Text) & "'", Cn)
                If rs1.EOF = False Then
                    ' StatusR keeps STATUS_VTAS as it was before this routine changes it, and it
                    ' steers the stock branch below. If the order row is missing, StatusR stays
                    ' Nothing and no stock is changed.
                    If Not IsDBNull(rs1.Fields("STATUS_VTAS").Value) Then
                        StatusR = rs1.Fields("STATUS_VTAS").Value
                    Else
                        StatusR = Nothing
                    End If

                    ' Snapshot of the order header. The client name comes from Text2, which
                    ' Bus_Orden filled, and FEC_DES is today.
                    Cn.Execute("Insert Into SUDESSOB (NRO_ORDEN,FEC_ORDEN,NOM_CLIE,MON_VEN,DES_VEN,ABO_VEN1,ABO_VEN2,NRO_FACT,FEC_FACT,NRO_ABO1,NRO_ABO2,NOTACRED,FEC_DES) values ('" & SqlTexto(Text1.Text) & "', '" & rs1.Fields("Fec_Orden").Value & "', '" & SqlTexto(Text2.Text) & "', '" & rs1.Fields("Mon_Ven").Value & "', '" & rs1.Fields("Des_Ven").Value & "', '" & rs1.Fields("Abo_Ven1").Value & "', '" & rs1.Fields("Abo_Ven2").Value & "', '" & Nothing & "', '" & Nothing & "','" & rs1.Fields("Nro_Abo1").Value & "', '" & rs1.Fields("Nro_Abo2").Value & "', '" & Nothing & "', '" & Today & "')")
                End If
                rs1.Close()
                rs1 = Nothing
                ' MONTO, IMPUESTO and TOTAL are taken from txtneto7, txtneto5 and txtneto6 as
                ' Bus_Orden left them. The audit row is written inside the transaction, so it
                ' rolls back with everything else.
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO ACTUALIZADO','Devolución Nota Entrega','" & SqlTexto(Text1.Text) & "','" & SqlTexto(Text1.Text) & "',null,'" & txtneto7.Text & "','" & txtneto5.Text & "','" & txtneto6.Text & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                ' Grid columns are read as 0 code, 1 description, 2 quantity and 3 price.
                ' CantVtaDisp first carries the grid price into Pvp_arti and is then reused for
                ' the new stock figure.
                For Each row As DataGridViewRow In DataGridView1.Rows()
                    ElProDev = Convert.ToString(row.Cells(0).Value)
                    txStatus = Convert.ToString(row.Cells(1).Value)
                    Cant_dev = Convert.ToDouble(row.Cells(2).Value)
                    CantVtaDisp = Convert.ToDouble(row.Cells(3).Value)
                    rs2 = Rs
                    rs2.Open("Select *FROM PRODUCTO Where Cod_arti = '" & SqlTexto(ElProDev) & "'", Cn)
                    ' A grid row whose code is not found in PRODUCTO gets no SUDESSO1 row and no
                    ' stock change.
                    If rs2.EOF <> True Then
                        Cn.Execute("Insert Into SUDESSO1 (NRO_ORDEN,COD_ARTI,DES_ARTI,CAN_ARTI,TIP_ARTI,Pvp_arti,Antes) values ('" & Convert.ToDouble(Text1.Text) & "', '" & SqlTexto(ElProDev) & "', '" & SqlTexto(txStatus) & "', '" & Cant_dev & "', '" & rs2.Fields("Tipo_Pro").Value & "', '" & CantVtaDisp & "', '" & Cant_dev & "')")
                        ' Stock changes only for products marked "I". Motive 2 with status "C"
                        ' raises both columns: Can_Exis 10 and Can_Rese 2 with 3 returned become
                        ' 13 and 5. Motive 1 with "C" raises only Can_Exis, 10 to 13. Motive 1
                        ' with "A" lowers Can_Rese, 5 to 2. Every other combination leaves stock
                        ' untouched.
                        If rs2.Fields("INVENTARIO").Value = "I" Then
                            If xMotiValue = 2 Then
                                If StatusR = "C" Then
                                    CantVtaDisp = (rs2.Fields("Can_Exis").Value + Cant_dev)
                                    Cant_Rese = (rs2.Fields("Can_Rese").Value + Cant_dev)
                                    Cn.Execute("Update PRODUCTO set Can_Rese = '" & Cant_Rese & "', Can_Exis = '" & CantVtaDisp & "' where Cod_arti = '" & SqlTexto(ElProDev) & "'")
                                End If
                            ElseIf xMotiValue = 1 Then
                                If StatusR = "C" Then
                                    CantVtaDisp = (rs2.Fields("Can_Exis").Value + Cant_dev)
                                    Cn.Execute("Update PRODUCTO set  Can_Exis = '" & CantVtaDisp & "' where Cod_arti = '" & SqlTexto(ElProDev) & "'")
                                ElseIf StatusR = "A" Then
                                    Cant_Rese = (rs2.Fields("Can_Rese").Value - Cant_dev)
                                    Cn.Execute("Update PRODUCTO set  Can_Rese = '" & Cant_Rese & "' where Cod_arti = '" & SqlTexto(ElProDev) & "'")
                                End If
                            End If
                        End If
                    End If
                    rs2.Close()
                    rs2 = Nothing
                Next
                'Los pagos efectuados se van a restar
                If xMotiValue = 1 Then
                    Dim Rs3 As ADODB.Recordset
                    Dim xPartial, xMonPago, xSaldo As Double
                    Rs3 = Rs
                    Rs3.Open("Select *From PAGOS Where NRO_DOCU = '" & Convert.ToDouble(Text1.Text) & "' and TIPO_VENTA = 'OT' ORDER BY NRO_PAGO", Cn)
                    Do While Rs3.EOF = False
                        ' A null amount becomes 0 before it is negated.
                        If Not IsDBNull(Rs3.Fields("MONT_VENTA").Value) Then xPartial = Rs3.Fields("MONT_VENTA").Value * -1 Else xPartial = 0
                        If Not IsDBNull(Rs3.Fields("Mon_Pago").Value) Then xMonPago = Rs3.Fields("Mon_Pago").Value * -1 Else xMonPago = 0
                        If Not IsDBNull(Rs3.Fields("Saldo").Value) Then xSaldo = Rs3.Fields("Saldo").Value * -1 Else xSaldo = 0
                        Cn.Execute("Insert Into PAGOS (COD_SUC,TIPO_VENTA,NRO_DOCU,NRO_PAGO,MONT_VENTA,MON_PAGO,SALDO,TIPO_PAGO,FEC_PAGO,COD_PAGO,LITERAL,NRO_CHEQ,NRO_TARJ,COD_BANCO,NOTA_CONS,MONTO_IVA,CED_CLIE,NOMB_CLIE,COD_EMP,STATUS,TIPO_SUC,COD_USU) values ('" & innCod_Suc & "', '" & "OT" & "', '" & Convert.ToDouble(Text1.Text) & "', '" & Rs3.Fields("Nro_Pago").Value & "', '" & xPartial & "', '" & xMonPago & "', '" & xSaldo & "', '" & Rs3.Fields("Tipo_Pago").Value & "', '" & Today & "', '" & Rs3.Fields("Cod_Pago").Value & "', '" & SqlTexto(Rs3.Fields("Literal").Value) & "', '" & SqlTexto(Rs3.Fields("Nro_CheQ").Value) & "', '" & SqlTexto(Rs3.Fields("Nro_tarj").Value) & "', '" & Rs3.Fields("Cod_Banco").Value & "', '" & SqlTexto(Rs3.Fields("NOTA_Cons").Value) & "', '" & Rs3.Fields("MONTO_IVA").Value & "', '" & SqlTexto(Rs3.Fields("Ced_Clie").Value) & "', '" & SqlTexto(Rs3.Fields("NOMB_CLIE").Value) & "', '" & Rs3.Fields("Cod_Emp").Value & "', '" & Rs3.Fields("Status").Value & "', '" & Rs3.Fields("Tipo_Suc").Value & "', '" & SqlTexto(innCod_Usu) & "')")
                        Rs3.MoveNext()
                    Loop
                    Rs3.Close()
                    Rs3 = Nothing
                    ' Marks the order "D" with today as Fec_Fact and status "C"; the check near
                    ' the top uses this mark to reject a second run.
                    Cn.Execute("Update SUORD Set NOTACRED = 'D', Fec_Fact = '" & Today & "', STATUS_VTAS = 'C' Where Nro_Orden = '" & Convert.ToDouble(Text1.Text) & "'")
                    MsgBox("Pedido desincorporado satisfactoriamente", MsgBoxStyle.Information)
                ElseIf xMotiValue = 2 Then
                    ' Motive 2 leaves the payments untouched. It clears the invoice number and
                    ' date and reopens the order with status "A", without writing the "D" mark.
                    Cn.Execute("Update SUORD Set NRO_FACT = NULL, FEC_FACT = NULL, STATUS_VTAS = 'A' Where Nro_Orden = '" & Convert.ToDouble(Text1.Text) & "'")
                    MsgBox("Pedido desincorporado satisfactoriamente, para emitir factura diríjase a cuenta por cobrar y busque el pedido por estado de cuenta", MsgBoxStyle.Information)
                End If
            End If
            ' This commit is also reached when Procede was cleared earlier; in that case no write
            ' statement ran.
            Cn.CommitTrans()
            EnTrans = False
        Catch ex As Exception
            ' Statements already executed before an exception are rolled back, and the slip is
            ' not printed.
            If EnTrans Then Cn.RollbackTrans()
            ' Clearing Procede here stops Button1 from printing. Err.Description holds the message
            ' of the exception caught here.
            Procede = False
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Reversal used when OPC_DEV is 4. It rejects orders whose NotaCred is "S", "R" or "D", and
    ''' orders with a null NotaCred but a set Fec_Fact. It then snapshots the order, releases
    ''' reserved stock and marks the order "D".
    ''' </summary>
    Public Sub Actualiza()
        Dim ElProDev, descriptor As String
        Dim rst, rs1, rs2 As ADODB.Recordset
        Dim Cant_dev, CantVtaDisp, Cant_Rese As Double
        Dim EnTrans As Boolean = False
        Try
            Cn.BeginTrans()
            EnTrans = True
            rst = Rs
            rst.Open("Select *From SUORD where Nro_Orden = '" & SqlTexto(Text1.Text) & "'", Cn)
            If rst.EOF = False Then
                ' Fec_Fact is checked only when NotaCred is null. Any other non-null NotaCred
                ' letter passes without that check.
                If Not IsDBNull(rst.Fields("NotaCred").Value) Then
                    If rst.Fields("NotaCred").Value = "S" Then
                        MsgBox("Orden Posee Nota de Credito", MsgBoxStyle.Information)
                        Procede = False
                    ElseIf rst.Fields("NotaCred").Value = "R" Then
                        MsgBox("Orden Pertenece a un Trabajo Repetido", MsgBoxStyle.Information)
                        Procede = False
                    ElseIf rst.Fields("NotaCred").Value = "D" Then
                        MsgBox("Orden Desincorporado con Anterioridad", MsgBoxStyle.Information)
                        Procede = False
                    End If
                Else
                    If Not IsDBNull(rst.Fields("Fec_Fact").Value) Then
                        MsgBox("Orden ha Sido Facturada", MsgBoxStyle.Information)
                        Procede = False
                    End If
                End If
            End If
            rst.Close()
            rst = Nothing
            If Procede = True Then
                rs1 = Rs
                rs1.Open("Select *From SUORD where Nro_Orden = '" & SqlTexto(Text1.Text) & "'", Cn)
                If rs1.EOF = False Then
                    ' Same header snapshot as in Actualiza_NE. Here NRO_ORDEN is the quoted text
                    ' of Text1 rather than its Double form.
                    Cn.Execute("Insert Into SUDESSOB (NRO_ORDEN,FEC_ORDEN,NOM_CLIE,MON_VEN,DES_VEN,ABO_VEN1,ABO_VEN2,NRO_FACT,FEC_FACT,NRO_ABO1,NRO_ABO2,NOTACRED,FEC_DES) values ('" & SqlTexto(Text1.Text) & "', '" & rs1.Fields("Fec_Orden").Value & "', '" & SqlTexto(Text2.Text) & "', '" & rs1.Fields("Mon_Ven").Value & "', '" & rs1.Fields("Des_Ven").Value & "', '" & rs1.Fields("Abo_Ven1").Value & "', '" & rs1.Fields("Abo_Ven2").Value & "', '" & Nothing & "', '" & Nothing & "','" & rs1.Fields("Nro_Abo1").Value & "', '" & rs1.Fields("Nro_Abo2").Value & "', '" & Nothing & "', '" & Today & "')")
                End If
                rs1.Close()
                rs1 = Nothing
                For Each row As DataGridViewRow In DataGridView1.Rows()
                    ElProDev = Convert.ToString(row.Cells(0).Value)
                    descriptor = Convert.ToString(row.Cells(1).Value)
                    Cant_dev = Convert.ToDouble(row.Cells(2).Value)
                    CantVtaDisp = Convert.ToDouble(row.Cells(3).Value)
                    rs2 = Rs
                    rs2.Open("Select *FROM PRODUCTO Where Cod_arti = '" & SqlTexto(ElProDev) & "'", Cn)
                    If rs2.EOF <> True Then
                        Cn.Execute("Insert Into SUDESSO1 (NRO_ORDEN,COD_ARTI,DES_ARTI,CAN_ARTI,TIP_ARTI,Pvp_arti,Antes) values ('" & SqlTexto(Text1.Text) & "', '" & SqlTexto(ElProDev) & "', '" & SqlTexto(descriptor) & "', '" & Cant_dev & "', '" & rs2.Fields("Tipo_Pro").Value & "', '" & CantVtaDisp & "', '" & Cant_dev & "')")
                        If rs2.Fields("INVENTARIO").Value = "I" Then
                            ' Only the reserve is lowered, and only when it is positive; Can_Exis
                            ' is left alone. The result can go below zero: a reserve of 2 with 3
                            ' returned becomes -1.
                            If rs2.Fields("Can_Rese").Value > 0 Then
                                Cant_Rese = rs2.Fields("Can_Rese").Value - Cant_dev
                                Cn.Execute("Update PRODUCTO set Can_Rese = '" & Cant_Rese & "' where Cod_arti = '" & SqlTexto(ElProDev) & "'")
                            End If
                        End If
                    End If
                    rs2.Close()
                    rs2 = Nothing
                Next
                ' The "D" mark makes both routines reject this order later.
                Cn.Execute("Update SUORD Set NOTACRED = 'D', Fec_Fact = '" & Today & "', STATUS_VTAS = 'C' Where Nro_Orden = '" & SqlTexto(Text1.Text) & "'")
                ' The message appears before the audit insert and the commit. A failure in either
                ' of those still rolls back every write made here.
                MsgBox("Orden desincorporada satisfactoriamente")
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO ACTUALIZADO','Devolución Orden','" & SqlTexto(Text1.Text) & "','" & SqlTexto(Text1.Text) & "',null,'" & txtneto7.Text & "','" & txtneto5.Text & "','" & txtneto6.Text & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
            End If
            Cn.CommitTrans()
            EnTrans = False
        Catch ex As Exception
            If EnTrans Then Cn.RollbackTrans()
            Procede = False
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Recomputes txtneto0 as the sum of price (column 3) times quantity (column 2), and txtneto1
    ''' as the negated sum of discounts (column 4). For example, rows 2×10 with discount 1 and 1×5
    ''' with discount 0 give 25 and -1. The boxes are written inside the loops, so with no rows they
    ''' keep their previous values.
    ''' </summary>
    Public Sub calculo()
        Dim i As Double
        Dim cantidad As Double
        Dim tot2 As Double
        Try
            DataGridView1.Focus()
            i = 0
            cantidad = 0
            tot2 = 0
            'para la otra venta
            For Each row As DataGridViewRow In DataGridView1.Rows()
                i = Convert.ToDouble(row.Cells(3).Value) ' precio del producto
                cantidad = Convert.ToDouble(row.Cells(2).Value) ' cantidad del producto
                tot2 = tot2 + ((i * cantidad))
                txtneto0.Text = Convert.ToDouble(tot2)
            Next
            'DESCUENTO
            i = 0
            cantidad = 0
            tot2 = 0
            For Each row As DataGridViewRow In DataGridView1.Rows()
                i = Convert.ToDouble(row.Cells(4).Value) 'descuento del producto
                tot2 = tot2 + i
                txtneto1.Text = (Convert.ToDouble(tot2)) * -1
            Next
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the order typed in Text1. It fills the header boxes, sets OPCTPODOC and Ult_Fac, and
    ''' appends each SUORD_1 line to the grid while accumulating the tax totals.
    ''' </summary>
    Sub Bus_Orden()
        Dim CurrentCell As DataGridViewCell
        Dim R1 As Integer
        Dim NotaCred, Precio_I As Double
        Dim Register As Integer
        Try

            If Not DataGridView1.Enabled Then DataGridView1.Enabled = True
            DataGridView1.Focus()
            ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
            If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
            CurrentCell = DataGridView1.CurrentCell
            R1 = CurrentCell.ColumnIndex
            Register = CurrentCell.RowIndex
            Dim rst, rsNC As ADODB.Recordset
            rst = Rs
            rst.Open("Select *From SUORD where Nro_Orden = '" & SqlTexto(Text1.Text) & "'", Cn)
            If rst.EOF = False Then
                ' OPCTPODOC becomes 1 only when STATUS_VTAS is "A" and FEC_FACT is null; "C", or
                ' "A" with a date, gives 2.
                If rst.Fields("STATUS_VTAS").Value = "A" And IsDBNull(rst.Fields("FEC_FACT").Value) Then OPCTPODOC = 1 Else OPCTPODOC = 2
                Text2.Text = rst.Fields("Nom_Clie").Value
                Text3.Text = rst.Fields("Cedula").Value
                Text4.Text = rst.Fields("Fec_Orden").Value
                If Not IsDBNull(rst.Fields("NRO_FACT").Value) Then Ult_Fac = rst.Fields("NRO_FACT").Value Else Ult_Fac = 0
                ' Disabling Text1 once the order is found stops a second lookup, which would
                ' append more rows to the grid, since the grid is never cleared here.
                Text1.Enabled = False
                ' For example, Mon_Ven 100 and Saldo 40 give 60, which later becomes MONTO in the
                ' audit row.
                txtneto7.Text = rst.Fields("Mon_Ven").Value - rst.Fields("Saldo").Value
            ElseIf rst.EOF = True Then
                OPCTPODOC = 0
                MsgBox("No existe la Orden de Trabajo", MsgBoxStyle.Information)
            End If
            rst.Close()
            rst = Nothing
            rsNC = Rs
            ' This query runs even when the header was not found; each line returned becomes one
            ' grid row with cells 0 to 6.
            rsNC.Open("Select *From SUORD_1 where Nro_Orden = '" & SqlTexto(Text1.Text) & "'", Cn)
            Do Until rsNC.EOF
                Register = DataGridView1.Rows.Add(1)
                If Not IsDBNull(rsNC.Fields("COD_ARTI").Value) Then
                    DataGridView1.Rows(Register).Cells(0).Value = rsNC.Fields("COD_ARTI").Value
                Else
                    DataGridView1.Rows(Register).Cells(0).Value = Nothing
                End If
                If Not IsDBNull(rsNC.Fields("DES_ARTI").Value) Then
                    DataGridView1.Rows(Register).Cells(1).Value = rsNC.Fields("DES_ARTI").Value
                Else
                    DataGridView1.Rows(Register).Cells(1).Value = Nothing
                End If
                If Not IsDBNull(rsNC.Fields("CAN_ARTI").Value) Then
                    DataGridView1.Rows(Register).Cells(2).Value = rsNC.Fields("CAN_ARTI").Value
                Else
                    DataGridView1.Rows(Register).Cells(2).Value = Nothing
                End If
                If Not IsDBNull(rsNC.Fields("PVP_ARTI").Value) Then
                    DataGridView1.Rows(Register).Cells(3).Value = rsNC.Fields("PVP_ARTI").Value
                Else
                    DataGridView1.Rows(Register).Cells(3).Value = Nothing
                End If
                If Not IsDBNull(rsNC.Fields("B_DESC").Value) Then
                    DataGridView1.Rows(Register).Cells(4).Value = rsNC.Fields("B_DESC").Value
                Else
                    DataGridView1.Rows(Register).Cells(4).Value = Nothing
                End If
                If Not IsDBNull(rsNC.Fields("PVP_NETO").Value) Then
                    DataGridView1.Rows(Register).Cells(5).Value = rsNC.Fields("PVP_NETO").Value
                Else
                    DataGridView1.Rows(Register).Cells(5).Value = Nothing
                End If
                If Not IsDBNull(rsNC.Fields("P_IMPUESTO").Value) Then
                    DataGridView1.Rows(Register).Cells(6).Value = rsNC.Fields("P_IMPUESTO").Value
                Else
                    DataGridView1.Rows(Register).Cells(6).Value = Nothing
                End If
                ' Re-sums the whole grid after each added row, so txtneto0 and txtneto1 cover the
                ' rows loaded so far.
                Call calculo()
                ' A taxed line adds Pvp_Bruto minus B_Desc to txtneto2 and adds B_Impuesto to
                ' txtneto5; an untaxed line adds to txtneto3 instead. For example, bruto 100,
                ' discount 10 and tax 16 add 90 and 16. These boxes accumulate from their current
                ' text, so it must convert to Decimal. A negative B_Impuesto matches neither
                ' branch.
                If rsNC.Fields("B_Impuesto").Value > 0 Then
                    NotaCred = System.Convert.ToDouble(System.Convert.ToDecimal(rsNC.Fields("Pvp_Bruto").Value) - System.Convert.ToDecimal(rsNC.Fields("B_Desc").Value) + System.Convert.ToDecimal(txtneto2.Text))
                    Precio_I = System.Convert.ToDouble(System.Convert.ToDecimal(rsNC.Fields("B_Impuesto").Value) + System.Convert.ToDecimal(txtneto5.Text))
                    txtneto2.Text = System.Convert.ToDecimal(NotaCred)
                    txtneto5.Text = System.Convert.ToDecimal(Precio_I)
                    NotaCred = 0
                ElseIf rsNC.Fields("B_IMPUESTO").Value = 0 Then
                    NotaCred = System.Convert.ToDouble(System.Convert.ToDecimal(rsNC.Fields("Pvp_Bruto").Value) - System.Convert.ToDecimal(rsNC.Fields("B_Desc").Value) + System.Convert.ToDecimal(txtneto3.Text))
                    txtneto3.Text = System.Convert.ToDecimal(NotaCred)
                    NotaCred = 0
                End If
                ' txtneto4 is the gross total plus the negated discount, and txtneto6 adds the tax
                ' to it; for example, 25 + (-1) = 24, then 24 + 16 = 40.
                txtneto4.Text = System.Convert.ToDecimal(txtneto0.Text) + System.Convert.ToDecimal(txtneto1.Text)
                txtneto6.Text = System.Convert.ToDecimal(txtneto4.Text) + System.Convert.ToDecimal(txtneto5.Text)
                rsNC.MoveNext()
            Loop
            rsNC.Close()
            rsNC = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
#End Region
#Region "KEYS"
    Private Sub frmDesincorOT_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Try
            ' Escape closes the form without running any reversal.
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try

    End Sub
#End Region
    Private Sub frmDesincorOT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is opened here, before any handler uses Cn.
        ConexionesBD.ConectADO()
        Label28.Text = "Total | Impuesto " + IVA
        ' OPC_DEV 3 shows the motive combo with its two options and defaults to motive 1. OPC_DEV
        ' 4 hides the combo, and xMotiValue stays 0.
        If OPC_DEV = 3 Then
            Combo1.Visible = True
            Label6.Visible = True
            xMotiValue = 1 ' mientras no seleccione motivo se reintegra
            Combo1.Text = "Cliente cambia de decisión - se reintegra dinero se verá afectada en el día"
            Combo1.Items.Add("Cliente cambia de decisión - se reintegra dinero se verá afectada en el día")
            Combo1.Items.Add("Nota de entrega será facturada con el pedido actual")
        ElseIf OPC_DEV = 4 Then
            Combo1.Visible = False
            Label6.Visible = False
        End If
    End Sub
    Private Sub Text1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        func.SoloNumeros(e)
        ' Enter runs the lookup; other keys are handled by func.SoloNumeros.
        If e.KeyChar = Chr(13) Then ' ENTER
            Call Bus_Orden()
        End If
    End Sub
    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        ' Resetting Procede keeps an earlier failed run from blocking this one.
        Procede = True
        ' OPC_DEV 3 refuses orders with OPCTPODOC 1, and OPC_DEV 4 refuses orders with OPCTPODOC
        ' 2. The form closes after the routine runs, whether or not it succeeded.
        If OPC_DEV = 3 Then
            If OPCTPODOC = 1 Then
                MsgBox("Pedido sin nota de cliente, genere desincorporación", MsgBoxStyle.Information)
                Exit Sub
            End If
            Actualiza_NE()
        ElseIf OPC_DEV = 4 Then
            If OPCTPODOC = 2 Then
                MsgBox("Pedido no puede ser desincorporado, posee factura", MsgBoxStyle.Information)
                Exit Sub
            End If
            Actualiza()
        End If
        Me.Close()

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Desincorpora e imprime el comprobante
        Procede = True
        ' As in btAceptar, the OPCTPODOC check is made before running the reversal.
        If OPC_DEV = 3 AndAlso OPCTPODOC = 1 Then
            MsgBox("Pedido sin nota de cliente, genere desincorporación", MsgBoxStyle.Information)
            Exit Sub
        ElseIf OPC_DEV = 4 AndAlso OPCTPODOC = 2 Then
            MsgBox("Pedido no puede ser desincorporado, posee factura", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The single-line Else If nests, so Actualiza runs only when OPC_DEV is 4. With any other
        ' value neither routine runs.
        If OPC_DEV = 3 Then Actualiza_NE() Else If OPC_DEV = 4 Then Actualiza()
        ' The slip opens only when the routine did not clear Procede. With an OPC_DEV other than 3
        ' or 4, Procede stays True and the slip opens without any reversal.
        If Procede Then
            ' The report receives the branch, order number and cedula, and is shown modally before
            ' this form closes.
            With rpDesincorpora
                .txtCodSuc.Text = innCod_Suc
                .txtOrden.Text = Text1.Text
                .txtCedula.Text = Text3.Text
                .ShowDialog()
            End With
        End If
        Me.Close()
    End Sub
    Private Sub cmdcancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancelar.Click
        ' Closes without writing anything; all writes happen inside the two reversal routines.
        Me.Close()
    End Sub

    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        ' The combo text must match the item strings added in Load exactly. Any other text leaves
        ' xMotiValue unchanged.
        If Combo1.Text = "Cliente cambia de decisión - se reintegra dinero se verá afectada en el día" Then xMotiValue = 1 Else If Combo1.Text = "Nota de entrega será facturada con el pedido actual" Then xMotiValue = 2
    End Sub
End Class
