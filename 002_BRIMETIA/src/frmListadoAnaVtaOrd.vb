''' <summary>
''' Builds a sales-and-orders listing for a date range by filling three work tables and then showing
''' a report over them. The print button checks the range, calls ArchTemporal to create Cab_Arti,
''' VENTAPRO and Items, then Actualiza_Venta to empty and refill them, shows rpListadoVtayOrdenes
''' modally and finally writes an AUDITORIA row. Actualiza_Venta walks SUORD orders and then SUFAC
''' invoices in the range, turning each into a two-letter status code and one VENTAPRO row, plus
''' Items lines when Ord_1 is 2. Ord_1 is state shared between the radio button and the table fill,
''' and it is stored in Cab_Arti.Orden. Closing the form drops the three tables.
''' </summary>
Public Class frmListadoAnaVtaOrd
    ''' <summary>
    ''' Listing mode; RadioButton1 sets it to 1, and only the value 2 makes Actualiza_Venta write
    ''' article lines into Items.
    ''' </summary>
    Dim Ord_1 As Long

    ''' <summary>
    ''' Turns any value into SQL literal text: concatenating with an empty string makes Nothing and
    ''' DBNull into empty text, and each single quote is doubled, so it's becomes it''s.
    ''' </summary>
    Private Function SqlTexto(ByVal Valor As Object) As String
        Return Replace("" & Valor, "'", "''")
    End Function

    ''' <summary>
    ''' Each CREATE runs in its own Try, so a table that already exists fails silently without
    ''' stopping the other two from being made; Actualiza_Venta then empties whatever is there.
    ''' </summary>
    Sub ArchTemporal()
        Try
            Cn.Execute("CREATE TABLE Cab_Arti (Cod_Suc NVARCHAR(05) ,Rif_Suc VARCHAR(15) ,Cod_Usu nVARCHAR(05) ,Nom_Suc VARCHAR(100) ,Desde VARCHAR(10) ,HASTA VARCHAR(10) ,Des_Arti VARCHAR(35) ,Cod_Arti VARCHAR(7) ,Comp_Exen float , Comp_Adic float , Comp_Redu float , Comp_Gene float , Comp_Rete float , Can_Exis float , Can_Rese float , Orden float )")
        Catch ex As Exception
        End Try

        Try
            Cn.Execute("CREATE TABLE VENTAPRO (Cod_Suc NVARCHAR(05) ,Cod_Usu nvarchar(5) ,Grupo VARCHAR(50) ,Cod_Emp nvarchar(5) ,Fecha Smalldatetime ,Nro_Fac varchar(15) ,Nro_Doc varchar(7) ,Control varchar(15) ,Cliente varchar(200) ,Cedula varchar(14) ,Transac Float ,Cod_Arti VARCHAR(15) ,Des_Arti VARCHAR(250) ,Can_Arti Float ,Bru_Arti Float ,Pde_Arti Float ,Bde_Arti Float ,PIm_Arti Float ,BIm_Arti Float ,P_Rete Float ,N_Rete nvarchar(15) ,Net_Arti float )")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TABLE Items (Cod_Suc NVARCHAR(05) ,Des_Arti VARCHAR(35) ,Cod_Arti VARCHAR(7) ,Neto float , Can_Exis float , Nro_Doc nvarchar(7) )")
        Catch ex As Exception
        End Try
    End Sub
    Sub Actualiza_Venta()
        Try
            Dim as1 As String
            Dim fe_Ord, TpVta, N_Fact, Nota_Cred As String
            Dim Nro_Ord As Long
            Dim Bruto, Neto As Double
            ' Clearing all three tables first keeps rows from an earlier run on this form out of
            ' the new report.
            Cn.Execute("Delete From VENTAPRO")
            Cn.Execute("Delete From Cab_Arti")
            Cn.Execute("Delete From Items")
            TpVta = Nothing
            ' Header row: branch data, the two picker dates as text in the current culture's
            ' format, and Ord_1 as Orden.
            Cn.Execute("Insert Into Cab_Arti (Cod_Suc,Cod_Usu,Rif_Suc,Nom_Suc,Desde,hasta,Orden) Values ('" & SqlTexto(innCod_Suc) & "', '" & SqlTexto(innCod_Usu) & "', '" & SqlTexto(innRif_Suc) & "', '" & SqlTexto(innNom_Suc) & "', '" & DateTimePicker1.Value & "', '" & DateTimePicker2.Value & "', '" & Ord_1 & "')")
            Rs.Open("Select *From SUORD Where Fec_Orden >= '" & Me.DateTimePicker1.Value & "' and Fec_Orden <= '" & Me.DateTimePicker2.Value & "' order by Nro_Orden asc", Cn)
            Do Until Rs.EOF
                Nro_Ord = Rs.Fields("Nro_Orden").Value
                If Not IsDBNull(Rs.Fields("Fec_Fact").Value) Then
                    fe_Ord = Rs.Fields("Fec_Fact").Value
                Else : fe_Ord = Nothing
                End If
                If Not IsDBNull(Rs.Fields("Nro_Fact").Value) Then
                    N_Fact = Rs.Fields("Nro_Fact").Value
                Else : N_Fact = Nothing
                End If
                If Not IsDBNull(Rs.Fields("NotaCred").Value) Then
                    Nota_Cred = Rs.Fields("NotaCred").Value
                Else : Nota_Cred = Nothing
                End If
                ' Only the first SUORD_1 row's TIPO_DIVI is read, and a null counts as VEB. With
                ' no detail row, TpVta keeps the previous order's value, or Nothing for the first
                ' order, and that sends the amount to Neto.
                Rc.Open("Select *from SUORD_1 where Nro_Orden = '" & Nro_Ord & "'", Cn)
                If Not Rc.EOF Then
                    If Not IsDBNull(Rc.Fields("TIPO_DIVI").Value) Then
                        TpVta = Rc.Fields("TIPO_DIVI").Value
                    Else : TpVta = "VEB"
                    End If
                End If
                Rc.Close()
                ' Splits Mon_Ven by currency: a VEB order of 100 gives Bruto 100 and Neto 0, while
                ' any other TIPO_DIVI gives Bruto 0 and Neto 100.
                If TpVta = "VEB" Then
                    Bruto = Rs.Fields("Mon_Ven").Value
                    Neto = 0
                Else
                    Bruto = 0
                    Neto = Rs.Fields("Mon_Ven").Value
                End If
                ' Comparing a String with Nothing is true for null or empty text. Status A gives
                ' OP without an invoice date and FP with one. Status C gives OE without a
                ' credit-note flag, ON for S and OD for D, and the last two zero both amounts. Any
                ' other combination leaves as1 as it was.
                If Rs.Fields("STATUS_VTAS").Value = "A" And fe_Ord = Nothing Then
                    as1 = "OP"

                ElseIf Rs.Fields("STATUS_VTAS").Value = "A" And fe_Ord <> Nothing Then
                    as1 = "FP"

                ElseIf Rs.Fields("STATUS_VTAS").Value = "C" And Nota_Cred = Nothing Then
                    as1 = "OE"

                ElseIf Rs.Fields("STATUS_VTAS").Value = "C" And Nota_Cred = "S" Then
                    as1 = "ON"
                    Bruto = Bruto * 0
                    Neto = Neto * 0

                ElseIf Rs.Fields("STATUS_VTAS").Value = "C" And Nota_Cred = "D" Then
                    as1 = "OD"
                    Bruto = Bruto * 0
                    Neto = Neto * 0

                End If
                ' Column mapping: the status code goes into Cod_Usu, 211 into Transac, Bruto into
                ' Net_Arti, Neto into Bru_Arti, the invoice date into N_Rete and ORDENES into
                ' Grupo.
                Cn.Execute("Insert Into VENTAPRO (Cod_Suc,Cod_Usu,Fecha,Nro_Doc,Nro_Fac,Cedula,transac,Cliente,Cod_Emp,Net_Arti,Bru_Arti,N_Rete,Grupo) Values ('" & SqlTexto(innCod_Suc) & "', '" & as1 & "', '" & Rs.Fields("Fec_Orden").Value & "', '" & Rs.Fields("Nro_Orden").Value & "', '" & SqlTexto(N_Fact) & "', '" & SqlTexto(Rs.Fields("Cedula").Value) & "', '" & 211 & "', '" & SqlTexto(Rs.Fields("Nom_Clie").Value) & "', '" & SqlTexto(Rs.Fields("Cod_Emp").Value) & "', '" & Bruto & "', '" & Neto & "', '" & SqlTexto(fe_Ord) & "', '" & "ORDENES" & "')")
                ' Copies every SUORD_1 line of this order into Items, keyed by the order number,
                ' with PVP_NETO as Neto and Can_Arti as Can_Exis.
                If Ord_1 = 2 Then
                    Rc.Open("Select *from SUORD_1 where Nro_Orden = '" & Nro_Ord & "'", Cn)
                    Do Until Rc.EOF
                        Cn.Execute("Insert Into Items(Cod_Suc,Des_Arti,Cod_Arti,Neto,Can_Exis,Nro_Doc) Values ('" & SqlTexto(innCod_Suc) & "', '" & SqlTexto(Rc.Fields("Des_Arti").Value) & "', '" & SqlTexto(Rc.Fields("Cod_Arti").Value) & "', '" & Rc.Fields("PVP_NETO").Value & "', '" & Rc.Fields("Can_Arti").Value & "', '" & Nro_Ord & "')")
                        Rc.MoveNext()
                    Loop
                    Rc.Close()
                End If
                Rs.MoveNext()
            Loop
            Rs.Close()
            '******************************************************************
            Rs.Open("Select *From SUFAC Where Fec_Fac >= '" & Me.DateTimePicker1.Value & "' and Fec_Fac <= '" & Me.DateTimePicker2.Value & "' order by Nro_Fac asc", Cn)
            Do Until Rs.EOF
                ' Same pass over SUFAC invoices; Nro_Ord now holds the invoice number, not an
                ' order number.
                Nro_Ord = Rs.Fields("NRO_FAC").Value
                If Not IsDBNull(Rs.Fields("OTORGADO").Value) Then
                    Nota_Cred = Rs.Fields("OTORGADO").Value
                Else : Nota_Cred = Nothing
                End If
                ' As with orders, TIPO_DIVI comes from the first SUFAC_1 row only and carries over
                ' from the previous invoice when there is none.
                Rc.Open("Select *from SUFAC_1 where Nro_FAC = '" & Nro_Ord & "'", Cn)
                If Not Rc.EOF Then
                    If Not IsDBNull(Rc.Fields("TIPO_DIVI").Value) Then
                        TpVta = Rc.Fields("TIPO_DIVI").Value
                    Else : TpVta = "VEB"
                    End If
                End If
                Rc.Close()
                If TpVta = "VEB" Then
                    Bruto = Rs.Fields("Mon_Ven").Value
                    Neto = 0
                Else
                    Bruto = 0
                    Neto = Rs.Fields("Mon_Ven").Value
                End If
                ' OTORGADO and NotaCred decide the code: both empty gives VP, only OTORGADO gives
                ' VE, and only NotaCred gives VN, with the last two zeroing the amounts. If both
                ' are filled, no branch matches and as1 keeps the previous row's code.
                If Nota_Cred = Nothing And ("" & Rs.Fields("NotaCred").Value) = Nothing Then
                    as1 = "VP"

                ElseIf Nota_Cred <> Nothing And ("" & Rs.Fields("NotaCred").Value) = Nothing Then
                    as1 = "VE"
                    Bruto = Bruto * 0
                    Neto = Neto * 0

                ElseIf Nota_Cred = Nothing And Not ("" & Rs.Fields("NotaCred").Value) = Nothing Then
                    as1 = "VN"
                    Bruto = Bruto * 0
                    Neto = Neto * 0

                End If

                ' Concatenating Nothing puts empty text in Nro_Fac and N_Rete. Transac 201 and
                ' Grupo VENTAS DIRECTAS set these rows apart from the 211/ORDENES order rows.
                Cn.Execute("Insert Into VENTAPRO (Cod_Suc,Cod_Usu,Fecha,Nro_Doc,Nro_Fac,Cedula,Transac,Cliente,Cod_Emp,Net_Arti,Bru_Arti,N_Rete,Grupo) Values ('" & SqlTexto(innCod_Suc) & "', '" & as1 & "', '" & Rs.Fields("Fec_Fac").Value & "', '" & Rs.Fields("NRO_FAC").Value & "', '" & Nothing & "', '" & SqlTexto(Rs.Fields("Cedula").Value) & "', '" & 201 & "', '" & SqlTexto(Rs.Fields("Nom_Clie").Value) & "', '" & SqlTexto(Rs.Fields("Cod_Emp").Value) & "', '" & Bruto & "', '" & Neto & "', '" & Nothing & "', '" & "VENTAS DIRECTAS" & "')")
                If Ord_1 = 2 Then
                    Rc.Open("Select *from SUFAC_1 where Nro_Fac = '" & Nro_Ord & "'", Cn)
                    Do Until Rc.EOF
                        Cn.Execute("Insert Into Items(Cod_Suc,Des_Arti,Cod_Arti,Neto,Can_Exis,Nro_Doc) Values ('" & SqlTexto(innCod_Suc) & "', '" & SqlTexto(Rc.Fields("Des_Arti").Value) & "', '" & SqlTexto(Rc.Fields("Cod_Arti").Value) & "', '" & Rc.Fields("PVP_NETO").Value & "', '" & Rc.Fields("Can_Arti").Value & "', '" & Nro_Ord & "')")
                        Rc.MoveNext()
                    Loop
                    Rc.Close()
                End If
                Rs.MoveNext()
            Loop
            Rs.Close()
        Catch ex As Exception
            ' Closes whichever query is still open so that the next Actualiza_Venta call can
            ' reopen it; rows already inserted stay in the tables.
            If Rc.State <> ADODB.ObjectStateEnum.adStateClosed Then Rc.Close()
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Checking RadioButton1 raises its CheckedChanged when it was unchecked, which sets Ord_1 to
    ''' 1. Both dates reset to today at midnight.
    ''' </summary>
    Sub Limpiar()
        Me.RadioButton1.Checked = True
        Me.DateTimePicker1.Value = Today
        Me.DateTimePicker2.Value = Today
    End Sub

    Private Sub frmListadoAnaVtaOrd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' One Try covers all three drops, so if one fails the later ones are skipped.
            Cn.Execute("Drop Table Cab_Arti")
            Cn.Execute("Drop Table ventapro")
            Cn.Execute("Drop Table Items")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmListadoAnaVtaOrd_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Windows.Forms.Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmListadoAnaVtaOrd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged fires on both checking and unchecking, and either way Ord_1 becomes 1.
        Ord_1 = 1
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ' A range with Hasta before Desde is rejected and Hasta is reset to today; equal dates
        ' pass.
        If Me.DateTimePicker2.Value < Me.DateTimePicker1.Value Then
            MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", vbInformation)
            Me.DateTimePicker2.Value = Today
            Exit Sub
        End If
        ' Order matters: the tables must exist before Actualiza_Venta fills them, and the report
        ' is shown modally, so the audit insert runs only after it closes.
        ArchTemporal()
        Actualiza_Venta()
        rpListadoVtayOrdenes.ShowDialog()
        '------------------------------------------------ Auditoria del Reporte ---------------------------------------------------------------------
        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Me.Text) & "','REPORTE GENERADO',null,null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu & "-" & innNom_Usu) & "')")
        '--------------------------------------------------------------------------------------------------------------------------------------------
    End Sub

End Class
