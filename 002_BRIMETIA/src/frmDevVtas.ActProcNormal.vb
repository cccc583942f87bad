' Writes a sale return as a credit note inside one transaction on Cn, using state that Buscar and
' Bus_Fac leave on the form: ValiNroDoc, TPO, Ult_Cred, Ult_Fac, Ult_Sob and Nro_Ref_Con. For a
' work order (TPO "OT") it adjusts the SUORD row, and for an invoice it flags SUFAC. In both cases
' it inserts a SUNOC header, an AUDITORIA row and one SUNOC_1 line for each checked grid row whose
' code matches a stored document line. It then zeroes today's payments for motives 10 and 11,
' stores the new counters in CONTROL and commits. The printing or control-number steps run only
' after the commit and are chosen by OPC_DEV.
Partial Public Class frmDevVtas
    Inherits System.Windows.Forms.Form

    Private Sub ActProcNormal()
        ' Tracks whether a transaction is open, so the Catch rolls back only after BeginTrans has
        ' succeeded and never after CommitTrans.
        Dim EnTrans As Boolean = False
        Try
            Cn.BeginTrans()
            EnTrans = True

            Dim xPrecio, xCantidad, xDesc, xImp, NETO, Dev_Bruta As Double
            Dim Codigo2 As String

            'Variables de Abonos
            Dim sALDO As Double
            'Fin de Variables

            Dim Abo_ven1, Abo_ven2, Abo_ven3, Abo_ven4, Abo_ven5 As Double

            'DETALLE DE ORDENES
            Dim Venta As String
            Dim TipoMoneda As String

            Venta = Nothing
            TipoMoneda = Nothing

            ' TPO is tested before OPC_DEV, so an order takes this branch whatever OPC_DEV holds;
            ' the invoice branch needs a TPO other than "OT" and OPC_DEV equal to 2.
            If TPO = "OT" Then

                'INGRESOS DE ACTUALIZACION DE SALDO

                With Rs
                    ' The order row stays open until .Close below, because the SUNOC inserts read
                    ' COD_EMP, COD_EMP2 and COD_OPT from it.
                    .Open("Select *From SUORD Where Nro_Orden = '" & ValiNroDoc & "'", Cn)

                    If Not .EOF Then

                        ' Null instalments and a null balance count as 0, so a null instalment
                        ' never picks a branch below.
                        If Not IsDBNull(.Fields("Abo_Ven1").Value) Then Abo_ven1 = .Fields("Abo_Ven1").Value Else Abo_ven1 = 0
                        If Not IsDBNull(.Fields("Abo_Ven2").Value) Then Abo_ven2 = .Fields("Abo_Ven2").Value Else Abo_ven2 = 0
                        If Not IsDBNull(.Fields("Abo_Ven3").Value) Then Abo_ven3 = .Fields("Abo_Ven3").Value Else Abo_ven3 = 0
                        If Not IsDBNull(.Fields("Abo_Ven4").Value) Then Abo_ven4 = .Fields("Abo_Ven4").Value Else Abo_ven4 = 0
                        If Not IsDBNull(.Fields("Abo_Ven5").Value) Then Abo_ven5 = .Fields("Abo_Ven5").Value Else Abo_ven5 = 0

                        If Not IsDBNull(.Fields("SALDO").Value) Then sALDO = .Fields("SALDO").Value Else sALDO = 0

                        ' Motives 10 and 11 reset the order's balance and invoice data; any other
                        ' motive only closes the order, in the Else branch.
                        If Opc_Mot = 10 Or Opc_Mot = 11 Then 'Cambio de Articulo n Ninguna Existencia

                            ' Only the highest-numbered positive instalment is zeroed, checking 5
                            ' down to 1; for example, Abo_ven1 50 with Abo_ven3 20 clears only
                            ' Abo_ven3. Each branch sets Saldo to txtneto7 minus the stored
                            ' balance, for example 100 − 30 = 70. With no positive instalment,
                            ' neither column changes.
                            If Abo_ven5 > 0 Then
                                Cn.Execute("Update SUORD set Saldo = '" & Convert.ToDouble(txtneto7.Text) - (sALDO) & "', Abo_ven5 = '" & 0 & "' Where Nro_Orden = '" & ValiNroDoc & "'")
                            ElseIf Abo_ven4 > 0 Then
                                Cn.Execute("Update SUORD set Saldo = '" & Convert.ToDouble(txtneto7.Text) - (sALDO) & "', Abo_ven4 = '" & 0 & "' Where Nro_Orden = '" & ValiNroDoc & "'")
                            ElseIf Abo_ven3 > 0 Then
                                Cn.Execute("Update SUORD set Saldo = '" & Convert.ToDouble(txtneto7.Text) - (sALDO) & "', Abo_ven3 = '" & 0 & "' Where Nro_Orden = '" & ValiNroDoc & "'")
                            ElseIf Abo_ven2 > 0 Then
                                Cn.Execute("Update SUORD set Saldo = '" & Convert.ToDouble(txtneto7.Text) - (sALDO) & "', Abo_ven2 = '" & 0 & "' Where Nro_Orden = '" & ValiNroDoc & "'")
                            ElseIf Abo_ven1 > 0 Then
                                Cn.Execute("Update SUORD set Saldo = '" & Convert.ToDouble(txtneto7.Text) - (sALDO) & "', Abo_ven1 = '" & 0 & "' Where Nro_Orden = '" & ValiNroDoc & "'")
                            End If

                            If Not IsDBNull(.Fields("FEC_FACT").Value) Then
                                ' The invoice date and number are cleared first, so motive 10 ends
                                ' with Fec_Fact set to today and nro_fact null, while motive 11
                                ' leaves both null.
                                Cn.Execute("Update SUORD set Fec_Fact  = Null, nro_fact = Null Where Nro_Orden = '" & ValiNroDoc & "'")
                            End If

                            If Opc_Mot = 10 Then
                                Cn.Execute("Update SUORD Set STATUS_VTAS = 'C', NOTACRED = 'S', Nro_Nota = '" & (Ult_Cred) & "', Fec_Fact = '" & (Today) & "' Where Nro_Orden = '" & ValiNroDoc & "'")
                            End If

                            If Opc_Mot = 11 Then 'Cambio de Articulo n Ninguna Existencia

                                ' Updates the order numbered Ult_Sob, which Bus_Fac sets to the
                                ' same order it found.
                                Cn.Execute("Update SUORD Set STATUS_VTAS = 'A' Where Nro_Orden = '" & (Ult_Sob) & "'") 'APROBADA

                            End If

                            ' For motives 10 and 11, the credit amount, customer ID and name go in
                            ' as parameters in that order, and the available amount is fixed at 0.
                            EjecutarConParametros("Insert Into SUNOC (NRO_NOTA,NRO_FAC,MON_CRED,MON_DISP,FEC_NOTA,CEDULA,TELEFONO,CHEQUE,BANCO,ABONO,COD_MOTIVO,COD_SUC,FECHREG,CON_VENT,NOM_CLIE,TIPO_SUC,COD_EMP,COD_EMP2,COD_OPT,ORIREPE,FEC_REPE,COD_CAUSA,CONTROL,NRO_DOC,TIPODOC) Values ('" & (Ult_Cred) & "', '" & (Ult_Fac) & "', ?, '" & 0 & "', '" & Today & "', ?, '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & (ABO) & "', '" & Opc_Mot & "', '" & (innCod_Suc) & "', '" & Nothing & "', '" & Nothing & "', ?, '" & Nothing & "', '" & .Fields("COD_EMP").Value & "', '" & .Fields("COD_EMP2").Value & "', '" & .Fields("COD_OPT").Value & "', '" & (Cod_Ori) & "', '" & Nothing & "', '" & (Cod_Causa) & "', '" & Nothing & "', '" & (ValiNroDoc) & "', '" & ("OT") & "')", Me.txtneto6.Text, Text3.Text, Text2.Text)

                        Else

                            ' Other motives write txtneto6 as the credit and txtneto7 as the
                            ' amount still available, leaving only the ID and name as parameters.
                            EjecutarConParametros("Insert Into SUNOC (NRO_NOTA,NRO_FAC,MON_CRED,MON_DISP,FEC_NOTA,CEDULA,TELEFONO,CHEQUE,BANCO,ABONO,COD_MOTIVO,COD_SUC,FECHREG,CON_VENT,NOM_CLIE,TIPO_SUC,COD_EMP,COD_EMP2,COD_OPT,ORIREPE,FEC_REPE,COD_CAUSA,CONTROL,NRO_DOC,TIPODOC) Values ('" & (Ult_Cred) & "', '" & (Ult_Fac) & "', '" & Convert.ToDouble(Me.txtneto6.Text) & "', '" & Convert.ToDouble(Me.txtneto7.Text) & "', '" & Today & "', ?, '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & (ABO) & "', '" & Opc_Mot & "', '" & (innCod_Suc) & "', '" & Nothing & "', '" & Nothing & "', ?, '" & Nothing & "', '" & .Fields("COD_EMP").Value & "', '" & .Fields("COD_EMP2").Value & "', '" & .Fields("COD_OPT").Value & "', '" & (Cod_Ori) & "', '" & Nothing & "', '" & (Cod_Causa) & "', '" & Nothing & "', '" & (ValiNroDoc) & "', '" & ("OT") & "')", Text3.Text, Text2.Text)

                            ' Closes the order with status C and links it to the new note number.
                            Cn.Execute("Update SUORD Set NOTACRED = 'S', Nro_Nota = '" & (Ult_Cred) & "', Fec_Fact = '" & (Today) & "', Status_Vtas = 'C' Where Nro_Orden = '" & ValiNroDoc & "'")

                        End If

                        ' MONTO is txtneto2 plus txtneto3, for example 80 + 20 = 100; the typed
                        ' document number is the only parameter.
                        EjecutarConParametros("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & (Text) & "','REGISTRO NUEVO','Devolución en Ordenes',?,null,null,'" & Convert.ToDouble(txtneto2.Text) + Convert.ToDouble(txtneto3.Text) & "','" & Convert.ToDouble(txtneto5.Text) & "','" & Convert.ToDouble(txtneto7.Text) & "', '" & (Today.ToShortDateString) & "', '" & (TimeOfDay.ToString("HH:mm:ss")) & "', '" & innCod_Usu & "-" & innNom_Usu & "')", Text1.Text)

                    End If

                    .Close()
                End With

                'FIN DE ACTUALIZACION DE SALDO

                With Rs
                    ' Each stored line is compared with every grid row, so a line is returned once
                    ' for each checked row that carries its code, and unchecked rows add nothing.
                    .Open("Select *From SUORD_1 where Nro_Orden = '" & ValiNroDoc & "'", Cn)
                    Do While Not .EOF
                        ' Compared with grid cell 1, the article code column that Bus_Fac fills.
                        Codigo2 = .Fields("COD_ARTI").Value

                        For Each X As DataGridViewRow In DataGridView1.Rows
                            If X.Cells(0).Value = True And X.Cells(1).Value = Codigo2 Then

                                ' The currency is looked up on the first match only. While Venta
                                ' is still unset, as a null TIPO_DIVI leaves it, the lookup
                                ' repeats on every match.
                                If Venta = Nothing Then 'Ubicar la moneda del registro 
                                    If Not IsDBNull(Rs.Fields("TIPO_DIVI").Value) Then
                                        Venta = (Rs.Fields("TIPO_DIVI").Value)
                                    Else
                                        Venta = Nothing
                                    End If
                                    Rx.Open("SELECT *FROM SUMON WHERE CODIGO = '" & Venta & "'", Cn)
                                    If Not Rx.EOF Then
                                        If Not IsDBNull(Rx.Fields("MONEDA_LOCAL").Value) Then TipoMoneda = "Local" Else TipoMoneda = "Extranjera"
                                    End If
                                    ' A code missing from SUMON is treated as local currency, as
                                    ' in Bus_Fac.
                                    If Rx.EOF Then TipoMoneda = "Local"
                                    Rx.Close()
                                End If

                                ' The grid's quantity and price are read first but kept only when
                                ' xCelAlter is true; otherwise the stored line's values replace
                                ' them.
                                xPrecio = Convert.ToDouble(X.Cells(4).Value)
                                xCantidad = Convert.ToDouble(X.Cells(3).Value)

                                'Verificacion de PERFIL
                                If xCelAlter = False Then
                                    ' Order lines take their price from PVP_ARTI, while invoice
                                    ' lines further down use PRE_ARTI.
                                    xPrecio = .Fields("PVP_ARTI").Value
                                    xCantidad = .Fields("CAN_ARTI").Value
                                    xDesc = .Fields("B_Desc").Value
                                    xImp = .Fields("B_Impuesto").Value
                                    Dev_Bruta = .Fields("Pvp_Bruto").Value
                                    NETO = .Fields("PVP_NETO").Value
                                Else

                                    xDesc = 0
                                    ' Recomputed from the grid with no discount: quantity 2 ×
                                    ' price 50 = 100, 16% tax = 16, net 116.
                                    Dev_Bruta = xCantidad * xPrecio
                                    xImp = ((Dev_Bruta * .Fields("P_Impuesto").Value) / 100)
                                    NETO = Dev_Bruta + xImp

                                    ' Bus_Fac fills the grid with foreign prices multiplied by
                                    ' TASA_CAMB, so dividing converts them back; with a rate of 4,
                                    ' the example above becomes price 12.5, gross 25, tax 4 and
                                    ' net 29.
                                    If TipoMoneda = "Extranjera" Then
                                        xPrecio = (xPrecio / .Fields("TASA_CAMB").Value)
                                        Dev_Bruta = (Dev_Bruta / .Fields("TASA_CAMB").Value)
                                        xImp = (xImp / .Fields("TASA_CAMB").Value)
                                        NETO = (NETO / .Fields("TASA_CAMB").Value)
                                    End If

                                End If

                                ' Order lines leave NRO_FAC empty and record the document as
                                ' NRO_DOC with type "OT".
                                Cn.Execute("Insert Into SUNOC_1 (COD_SUC,NRO_FAC,TIPODOC,COD_ARTI,CAN_ARTI,PRE_ARTI,P_IMPUESTO,B_IMPUESTO,TIPO_DESC,B_DESC,P_DESC,PVP_BRUTO,PVP_NETO,FECHREG,NRO_NOTA,TIPO_SUC,DESC_ADIC,B_DESC_ADI,TOTAL_NETO,DESC_CORP,CONTROL,NRO_DOC,TIPO_DIVI,TASA_CAMB) Values ('" & (innCod_Suc) & "', '" & Nothing & "', '" & ("OT") & "', '" & .Fields("Cod_Arti").Value & "', '" & xCantidad & "', '" & xPrecio & "', '" & .Fields("P_Impuesto").Value & "', '" & xImp & "', '" & .Fields("Tipo_Desc").Value & "', '" & xDesc & "', '" & .Fields("P_Desc").Value & "', '" & Dev_Bruta & "', '" & NETO & "', '" & Nothing & "', '" & (Ult_Cred) & "', '" & Nothing & "', '" & .Fields("Desc_Adic").Value & "', '" & .Fields("B_Desc_Adi").Value & "', '" & .Fields("Total_Neto").Value & "', '" & .Fields("DESC_CORP").Value & "', '" & Nothing & "', '" & (ValiNroDoc) & "', '" & .Fields("TIPO_DIVI").Value & "', '" & .Fields("TASA_CAMB").Value & "')")

                            End If
                        Next
                        .MoveNext()
                    Loop
                    .Close()
                End With

            ElseIf OPC_DEV = 2 Then

                ' The invoice is flagged before it is read, inside the same transaction, so a
                ' later failure also undoes the flag.
                Cn.Execute("Update SUFAC Set NOTACRED = 'S', Nro_Nota = '" & (Ult_Cred) & "' Where Nro_Fac = '" & (ValiNroDoc) & "'")

                With Rs
                    .Open("Select *From SUFAC Where Nro_Fac = '" & (ValiNroDoc) & "'", Cn)

                    If Not .EOF Then

                        If Opc_Mot = 10 Or Opc_Mot = 11 Then
                            ' Same parameter order as the order path (credit, ID, name), with
                            ' ABONO written empty.
                            EjecutarConParametros("Insert Into SUNOC (NRO_NOTA,NRO_FAC,MON_CRED,MON_DISP,FEC_NOTA,CEDULA,TELEFONO,CHEQUE,BANCO,ABONO,COD_MOTIVO,COD_SUC,FECHREG,CON_VENT,NOM_CLIE,TIPO_SUC,COD_EMP,COD_EMP2,COD_OPT,ORIREPE,FEC_REPE,COD_CAUSA,CONTROL,NRO_DOC,TIPODOC) Values ('" & (Ult_Cred) & "', '" & .Fields("NRO_FAC").Value & "', ?, '" & 0 & "', '" & Today & "', ?, '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & (Opc_Mot) & "', '" & (innCod_Suc) & "', '" & Nothing & "', '" & Nothing & "', ?, '" & Nothing & "', '" & .Fields("Cod_Emp").Value & "', '" & Nothing & "', '" & .Fields("Cod_Opt").Value & "', '" & (Cod_Ori) & "', '" & Nothing & "', '" & (Cod_Causa) & "', '" & Nothing & "', '" & .Fields("NRO_FAC").Value & "', '" & ("VD") & "')", Me.txtneto6.Text, Text3.Text, Text2.Text)
                        Else
                            ' Four parameters here, in order: credit, available amount, ID and
                            ' name.
                            EjecutarConParametros("Insert Into SUNOC (NRO_NOTA,NRO_FAC,MON_CRED,MON_DISP,FEC_NOTA,CEDULA,TELEFONO,CHEQUE,BANCO,ABONO,COD_MOTIVO,COD_SUC,FECHREG,CON_VENT,NOM_CLIE,TIPO_SUC,COD_EMP,COD_EMP2,COD_OPT,ORIREPE,FEC_REPE,COD_CAUSA,CONTROL,NRO_DOC,TIPODOC) Values ('" & (Ult_Cred) & "', '" & .Fields("NRO_FAC").Value & "', ?, ?, '" & Today & "', ?, '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & (Opc_Mot) & "', '" & (innCod_Suc) & "', '" & Nothing & "', '" & Nothing & "', ?, '" & Nothing & "', '" & .Fields("Cod_Emp").Value & "', '" & Nothing & "', '" & .Fields("Cod_Opt").Value & "', '" & (Cod_Ori) & "', '" & Nothing & "', '" & (Cod_Causa) & "', '" & Nothing & "', '" & .Fields("NRO_FAC").Value & "', '" & ("VD") & "')", txtneto6.Text, txtneto7.Text, Text3.Text, Text2.Text)
                        End If

                        ' The same audit row as for orders, typed as an invoice return.
                        EjecutarConParametros("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & (Text) & "','REGISTRO NUEVO','Devolución en Facturas',?,null,null,'" & Convert.ToDouble(txtneto2.Text) + Convert.ToDouble(txtneto3.Text) & "','" & Convert.ToDouble(txtneto5.Text) & "','" & Convert.ToDouble(txtneto7.Text) & "', '" & (Today.ToShortDateString) & "', '" & (TimeOfDay.ToString("HH:mm:ss")) & "', '" & innCod_Usu & "-" & innNom_Usu & "')", Text1.Text)

                    End If

                    .Close()
                End With

                With Rs
                    .Open("Select *From SUFAC_1 where Nro_Fac = '" & (ValiNroDoc) & "'", Cn)
                    Do While Not .EOF
                        ' Uses the same matching and pricing as the order loop, reading SUFAC_1 by
                        ' invoice number.
                        Codigo2 = .Fields("COD_ARTI").Value

                        For Each X As DataGridViewRow In DataGridView1.Rows
                            If X.Cells(0).Value = True And X.Cells(1).Value = Codigo2 Then

                                If Venta = Nothing Then 'Ubicar la moneda del registro 
                                    If Not IsDBNull(Rs.Fields("TIPO_DIVI").Value) Then
                                        Venta = (Rs.Fields("TIPO_DIVI").Value)
                                    Else
                                        Venta = Nothing
                                    End If
                                    Rx.Open("SELECT *FROM SUMON WHERE CODIGO = '" & Venta & "'", Cn)
                                    If Not Rx.EOF Then
                                        If Not IsDBNull(Rx.Fields("MONEDA_LOCAL").Value) Then TipoMoneda = "Local" Else TipoMoneda = "Extranjera"
                                    End If
                                    If Rx.EOF Then TipoMoneda = "Local"
                                    Rx.Close()
                                End If

                                xPrecio = Convert.ToDouble(X.Cells(4).Value)
                                xCantidad = Convert.ToDouble(X.Cells(3).Value)

                                'Verificacion de PERFIL
                                If xCelAlter = False Then
                                    xPrecio = .Fields("PRE_ARTI").Value
                                    xCantidad = .Fields("CAN_ARTI").Value
                                    xDesc = .Fields("B_Desc").Value
                                    xImp = .Fields("B_Impuesto").Value
                                    Dev_Bruta = .Fields("Pvp_Bruto").Value
                                    NETO = .Fields("PVP_NETO").Value
                                Else

                                    xDesc = 0
                                    Dev_Bruta = xCantidad * xPrecio
                                    xImp = ((Dev_Bruta * .Fields("P_Impuesto").Value) / 100)
                                    NETO = Dev_Bruta + xImp

                                    If TipoMoneda = "Extranjera" Then
                                        xPrecio = (xPrecio / .Fields("TASA_CAMB").Value)
                                        Dev_Bruta = (Dev_Bruta / .Fields("TASA_CAMB").Value)
                                        xImp = (xImp / .Fields("TASA_CAMB").Value)
                                        NETO = (NETO / .Fields("TASA_CAMB").Value)
                                    End If

                                End If

                                ' Invoice lines carry their invoice number and type "VD", and
                                ' DESC_CORP is written empty.
                                Cn.Execute("Insert Into SUNOC_1 (COD_SUC,NRO_FAC,TIPODOC,COD_ARTI,CAN_ARTI,PRE_ARTI,P_IMPUESTO,B_IMPUESTO,TIPO_DESC,B_DESC,P_DESC,PVP_BRUTO,PVP_NETO,FECHREG,NRO_NOTA,TIPO_SUC,DESC_ADIC,B_DESC_ADI,TOTAL_NETO,DESC_CORP,CONTROL,NRO_DOC,TIPO_DIVI,TASA_CAMB) Values ('" & (innCod_Suc) & "', '" & .Fields("NRO_FAC").Value & "', '" & ("VD") & "', '" & .Fields("Cod_Arti").Value & "', '" & xCantidad & "', '" & xPrecio & "', '" & .Fields("P_Impuesto").Value & "', '" & xImp & "', '" & .Fields("Tipo_Desc").Value & "', '" & xDesc & "', '" & .Fields("P_Desc").Value & "', '" & Dev_Bruta & "', '" & NETO & "', '" & Nothing & "', '" & (Ult_Cred) & "', '" & Nothing & "', '" & .Fields("Desc_Adic").Value & "', '" & .Fields("B_Desc_Adi").Value & "', '" & .Fields("Total_Neto").Value & "', '" & Nothing & "', '" & Nothing & "', '" & .Fields("NRO_FAC").Value & "', '" & .Fields("TIPO_DIVI").Value & "', '" & .Fields("TASA_CAMB").Value & "')")
                            End If
                        Next
                        .MoveNext()
                    Loop

                    .Close()
                End With

            End If

            'ACTUALIZAR ANULACION DE FICHA DE PAGOS

            If TipoMoneda = "Local" Then
                xMonedaLocal = "x" 'Local
            End If
            If TipoMoneda = "Extranjera" Then
                xMonedaLocal = Nothing 'Extrangera
            End If

            If Opc_Mot = 10 Or Opc_Mot = 11 Then

                With Rc
                    ' Selects today's payments with NRO_PAGO above 0 for this sale type and
                    ' document; the update in the loop covers all of them, so repeating it for
                    ' each row gives the same result.
                    .Open("Select *FROM PAGOS Where TIPO_VENTA = '" & TPO & "' AND Nro_Docu = '" & (ValiNroDoc) & "' and Fec_PAgo = '" & (Today) & "' AND NRO_PAGO > '" & (0) & "'", Cn)
                    Do While Not .EOF
                        Cn.Execute("Update Pagos set Mon_Pago = '" & (0) & "' Where TIPO_VENTA = '" & TPO & "' AND Nro_Docu = '" & (ValiNroDoc) & "' and Fec_PAgo = '" & (Today) & "' AND NRO_PAGO > '" & (0) & "'")
                        .MoveNext()
                    Loop
                    .Close()
                End With

            End If

            ' Stores the note number from Buscar and the reference counter, so the next Buscar
            ' reads them and adds one; Buscar refreshes Nro_Ref_Con only when OPC_DEV is 2.
            Cn.Execute("Update CONTROL set ULT_CRED = '" & (Ult_Cred) & "', Ult_CreAbo = '" & (Nro_Ref_Con) & "' where Cod_Suc = '" & innCod_Suc & "'")
            Cn.CommitTrans()
            ' Cleared right after the commit, so a failure in the printing steps below cannot
            ' attempt a rollback.
            EnTrans = False

            Select Case OPC_DEV
                Case 1 'Ventas

                    ' With an invoice number on the sale, the control-number step runs; otherwise
                    ' the note is printed, the form is cleared and it closes.
                    If Ult_Fac > 0 Then

                        Call cmdnrocont()

                    Else

                        Call cmdprinter()
                        Call Limpiar()
                        Me.Close()

                    End If

                Case 2 'Facturas

                    ' Invoices refresh the sales history before any printing choice is made.
                    Call Act_HisVta()

                    ' Non-fiscal mode only shows Frame23, and the fiscal PF220 and PF300
                    ' configurations do the same below.
                    If Tpo_Imp = "N" Then Frame23.Visible = True

                    If Tpo_Imp = "F" Then

                        If CONFIG_IMP = "PF220" Or CONFIG_IMP = "PF300" Then

                            Frame23.Visible = True

                        Else
                            ' An empty temporary number is replaced with 0 so the conversion below
                            ' does not fail.
                            If Nro_Cf_Tmp = "" Then
                                Nro_Cf_Tmp = 0
                            End If

                            ' Fiscal printers other than PF220 and PF300 take the control number
                            ' from Nro_Cf_Tmp.
                            txtcontrol.Text = Convert.ToDouble(Nro_Cf_Tmp)
                            Call cmdnrocont()
                        End If

                    End If

            End Select

            'ACTIVAR BOTONES DE INGRESO DE DEVOLUCIONES
            cmdaceptar.Enabled = True
            ' The buttons are re-enabled only on success; after an exception they keep their
            ' previous state.
            cmdcancelar.Enabled = True

        Catch ex As Exception
            If EnTrans Then Cn.RollbackTrans()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the SQL on Cn, so it joins the open transaction, and the values bind to the ? markers
    ''' strictly in the order given.
    ''' </summary>
    Private Sub EjecutarConParametros(ByVal sql As String, ByVal ParamArray valores() As String)
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandType = ADODB.CommandTypeEnum.adCmdText
        cmd.CommandText = sql
        For Each valor As String In valores
            ' A Nothing value is sent as an empty string.
            Dim texto As String = If(valor, "")
            ' Each value goes in as a Unicode text input, and the size is at least 1 so an empty
            ' string still has a valid length.
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, texto.Length), texto))
        Next
        cmd.Execute()
    End Sub

End Class
