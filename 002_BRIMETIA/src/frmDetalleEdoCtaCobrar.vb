''' <summary>
''' Builds an accounts-receivable statement for one customer, identified by the cédula in lblCedula,
''' filling DataGridView1 and copying each listed document into the work table S081122. Checking or
''' unchecking RadioButton1 runs CreateBDtmp and then BusEdoCta. BusEdoCta empties the grid and the
''' table and reloads four groups in a fixed order: pending payments (PP), billed condition-A orders
''' (FA), unbilled condition-A orders with no pending payment (OP) and condition-B orders not in
''' status C (FC). Every lookup shares the connection Cn and the recordsets Rs and Rx, so each Open
''' must be matched by a Close before that object is opened again. cmdsalir drops S081122 before
''' closing; Escape closes without dropping it, and btImprimir hands branch, user and cédula to
''' rpEdoCtaCobrar.
''' </summary>
Public Class frmDetalleEdoCtaCobrar

    'Duplica las comillas simples para usar el texto dentro de una sentencia SQL
    Private Function SqlTexto(ByVal texto As String) As String
        ' Each single quote becomes two, so a value such as A'B is written as A''B and SQL Server
        ' reads it back as A'B inside a quoted literal.
        Return Replace(texto, "'", "''")
    End Function

    'Creación de Tabla Temporal
    Sub CreateBDtmp()
        ' CREATE TABLE fails when S081122 already exists, and the empty Catch swallows that error,
        ' so an existing table is kept and reused; BusEdoCta deletes its rows before filling it.
        Try
            'Creando la tabla temporal para pruebas en BackEnd sql sever 2012
            Cn.Execute("CREATE TABLE S081122 (COD_SUC nvarchar(5) null,FECHA smalldatetime NULL,COD_CLIE nvarchar(14) NULL,CED_CLIE nvarchar(14) NULL,CLIENTE nvarchar(80) NULL,TELE_HAB nvarchar(14) NULL,NRO_DOCU float NULL,TIPO_DOCU nvarchar(2) NULL,CONDICION nvarchar(2) NULL,COD_DIV nvarchar(3)  NULL,SIM_DIV nvarchar(5) NULL,TASA_DIV float NULL,MON_VEN float NULL,IMPU_VEN float NULL,DES_VEN float NULL,SALDO float NULL)")

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Reads the customer from DATOCLIE, then runs the four document queries in order, adding one
    ''' grid row per listed document and one S081122 row when its amounts are found, and finally
    ''' writes four totals to the labels. Const_Saldo sums Mon_Ven, const_Impu sums taxes, Const_Des
    ''' sums discounts, and Const_Monto sums what is owed: Mon_Pago for PP rows and Saldo for the
    ''' others.
    ''' </summary>
    Sub BusEdoCta()
        ' The totals start at 0 and accumulate across all four sections; an exception anywhere
        ' skips the label update at the end.
        Dim const_Impu, Const_Monto, Const_Des, Const_Saldo As Double
        Dim rowIndex As Integer
        Dim Fecha As String
        ' Holds the cédula read from DATOCLIE and filters every later query; it stays Nothing when
        ' no customer matches.
        Dim ced_Clie As String = Nothing
        Dim leyenda As String = Nothing
        ' tasac, CODDIVI and leyenda are shared by all sections and never reset per row, so a row
        ' whose lookups are skipped carries the values of the previous row.
        Dim tasac As Double = 0
        Dim CODDIVI As String = Nothing
        DataGridView1.Focus()

        Dim currentCell As DataGridViewCell = DataGridView1.CurrentCell
        ' Clearing first makes each call a full rebuild instead of appending to earlier results.
        DataGridView1.Rows.Clear()

        Try

            'ELIMINA LOS REGISTROS DE LA TABLA TEMPORAL
            Cn.Execute("DELETE FROM S081122")

            ' lblCedula is the input here and may be overwritten just below, so a later call
            ' searches by whatever cédula the label then shows.
            Rs.Open("Select Ced_Resp, CED_clie, TIPO_CLIE, NOMB_CLIE, APEL_CLIE, NOMB_RESP, TELE_HAB, CODIGO FROM DATOCLIE Where CED_clie = '" & SqlTexto(lblCedula.Text) & "'", Cn)

            If Not Rs.EOF Then
                ced_Clie = Rs.Fields("CED_CLIE").Value

                ' Type J shows the responsible person's cédula and name, and type N shows the
                ' customer's own; any other type leaves both labels with their previous text.
                If Rs.Fields("TIPO_CLIE").Value = "J" Then
                    lblCedula.Text = Rs.Fields("Ced_Resp").Value
                    lblNombre.Text = Rs.Fields("NOMB_RESP").Value
                ElseIf Rs.Fields("TIPO_CLIE").Value = "N" Then
                    lblCedula.Text = Rs.Fields("Ced_CLIE").Value
                    lblNombre.Text = Rs.Fields("NOMB_CLIE").Value & " " & Rs.Fields("APEL_CLIE").Value
                End If

                lblTelefonos.Text = Rs.Fields("TELE_HAB").Value
                If Not IsDBNull(Rs.Fields("CODIGO").Value) Then
                    lblCodClie.Text = Rs.Fields("CODIGO").Value
                Else
                    lblCodClie.Text = Nothing
                End If
            End If
            ' Rs has to be closed here because Rp below is the same object.
            Rs.Close()


            'PAGOS PENDIENTES 
            Dim Rp As ADODB.Recordset = Rs
            ' Only payments with no FEC_PAGO are read, and each one becomes a PP row.
            Rp.Open("Select FEC_PAGO, Ced_Clie, Nro_Docu, TIPO_VENTA, Mon_Pago FROM PAGOS Where FEC_PAGO Is Null and Ced_Clie = '" & SqlTexto(ced_Clie) & "'", Cn)
            Do While Not Rp.EOF
                ' Rows.Add(1) appends one row and returns its index, which every cell write below
                ' uses.
                rowIndex = DataGridView1.Rows.Add(1)

                DataGridView1.Rows(rowIndex).Cells(0).Value() = Rp.Fields("NRO_DOCU").Value
                DataGridView1.Rows(rowIndex).Cells(1).Value() = Rp.Fields("TIPO_VENTA").Value
                DataGridView1.Rows(rowIndex).Cells(2).Value() = "PP"
                ' Factura is concatenated as text into the next queries, so 1234 gives WHERE
                ' NRO_FAC = '1234'.
                Dim Factura As Double = Rp.Fields("Nro_Docu").Value

                If Rp.Fields("TIPO_VENTA").Value = "VD" Then

                    ' Rf, Rm and Rd all refer to Rx and are opened one after another while Rs
                    ' stays open, so each must be closed before the next Open. Setting a variable
                    ' to Nothing clears only that local name, not Rx.
                    Dim Rf As ADODB.Recordset = Rx
                    Rf.Open("SELECT NRO_FAC, TIPO_DIVI, TASA_CAMB FROM SUFAC_1 WHERE NRO_FAC = '" & Factura & "'", Cn)
                    If Not Rf.EOF Then
                        If Not IsDBNull(Rf.Fields("TIPO_DIVI").Value) Then
                            ' When no SUFAC_1 row matches, CODDIVI falls back to VEB and tasac to
                            ' 0. The other currency lookups below do the same.
                            CODDIVI = Rf.Fields("TIPO_DIVI").Value
                        Else
                            CODDIVI = "VEB"
                        End If
                        ' A null TASA_CAMB stores rate 0 in TASA_DIV.
                        If Not IsDBNull(Rf.Fields("TASA_CAMB").Value) Then
                            tasac = Rf.Fields("TASA_CAMB").Value
                        Else
                            tasac = 0
                        End If
                    Else
                        CODDIVI = "VEB"
                        tasac = 0
                    End If
                    Rf.Close()
                    Rf = Nothing

                    Dim Rm As ADODB.Recordset = Rx
                    ' leyenda becomes Nothing when SUMON has no row or a null SIMBOLO, and Nothing
                    ' concatenates as an empty prefix in the cells below.
                    Rm.Open("SELECT CODIGO, SIMBOLO FROM SUMON WHERE CODIGO = '" & SqlTexto(CODDIVI) & "'", Cn)
                    If Not Rm.EOF Then
                        If Not IsDBNull(Rm.Fields("SIMBOLO").Value) Then
                            leyenda = Rm.Fields("SIMBOLO").Value
                        Else
                            leyenda = Nothing
                        End If
                    Else
                        leyenda = Nothing
                    End If
                    Rm.Close()
                    Rm = Nothing

                    Dim Rd As ADODB.Recordset = Rx
                    Rd.Open("Select NRO_FAC, Mon_Ven, Impuesto, Des_Ven, FEC_FAC FROM SUFAC where NRO_FAC = '" & Factura & "'", Cn)
                    If Not Rd.EOF Then
                        ' CDate converts the field, and assigning the result to the String Fecha
                        ' formats it in the current culture; that text is what goes into FECHA.
                        Fecha = CDate(Rd.Fields("FEC_FAC").Value)
                        ' The symbol is prefixed to the raw value, so leyenda "$" and 250.5 give
                        ' "$250.5"; only column 6 is formatted to two decimals.
                        DataGridView1.Rows(rowIndex).Cells(3).Value() = leyenda & Rd.Fields("Mon_Ven").Value
                        DataGridView1.Rows(rowIndex).Cells(4).Value() = leyenda & Rd.Fields("Impuesto").Value
                        DataGridView1.Rows(rowIndex).Cells(5).Value() = leyenda & Rd.Fields("Des_Ven").Value
                        ' These totals grow only when the invoice row exists. Without it, cells 3
                        ' to 5 stay empty and nothing is inserted, but Mon_Pago is still shown and
                        ' counted below.
                        Const_Saldo = Const_Saldo + Rd.Fields("Mon_Ven").Value
                        const_Impu = const_Impu + Rd.Fields("Impuesto").Value
                        Const_Des = Const_Des + Rd.Fields("Des_Ven").Value

                        'INSERTA LOS VALORES EQUIVALENTE A LA TABLA TEMPORAL
                        Cn.Execute("INSERT INTO S081122 (COD_SUC,COD_CLIE,CED_CLIE,CLIENTE,TELE_HAB,NRO_DOCU,TIPO_DOCU,CONDICION,COD_DIV,SIM_DIV,TASA_DIV,MON_VEN,IMPU_VEN,DES_VEN,SALDO,FECHA)VALUES('" & SqlTexto(innCod_Suc) & "','" & SqlTexto(lblCodClie.Text) & "','" & SqlTexto(lblCedula.Text) _
                                      & "','" & SqlTexto(lblNombre.Text) & "','" & SqlTexto(lblTelefonos.Text) & "','" & Factura & "','" & "VD" & "','" & "PP" & "','" & SqlTexto(CODDIVI) & "','" & SqlTexto(leyenda) _
                                      & "','" & tasac & "','" & Rd.Fields("Mon_Ven").Value & "','" & Rd.Fields("Impuesto").Value & "','" & Rd.Fields("Des_Ven").Value _
                                      & "','" & Rd.Fields("Mon_Ven").Value & "','" & Fecha & "')")

                    End If
                    Rd.Close()
                    Rd = Nothing

                ElseIf Rp.Fields("TIPO_VENTA").Value = "OT" Then
                    Dim Rt As ADODB.Recordset = Rx
                    Rt.Open("SELECT NRO_ORDEN, TIPO_DIVI, TASA_CAMB FROM SUORD_1 WHERE NRO_ORDEN = '" & Factura & "'", Cn)
                    If Not Rt.EOF Then
                        If Not IsDBNull(Rt.Fields("TIPO_DIVI").Value) Then
                            CODDIVI = Rt.Fields("TIPO_DIVI").Value
                        Else
                            CODDIVI = "VEB"
                        End If
                        If Not IsDBNull(Rt.Fields("TASA_CAMB").Value) Then
                            tasac = Rt.Fields("TASA_CAMB").Value
                        Else
                            tasac = 0
                        End If
                    Else
                        CODDIVI = "VEB"
                        tasac = 0
                    End If
                    Rt.Close()
                    Rt = Nothing

                    Dim Rd As ADODB.Recordset = Rx
                    Rd.Open("SELECT CODIGO, SIMBOLO FROM SUMON WHERE CODIGO = '" & SqlTexto(CODDIVI) & "'", Cn)
                    If Not Rd.EOF Then
                        If Not IsDBNull(Rd.Fields("SIMBOLO").Value) Then
                            leyenda = Rd.Fields("SIMBOLO").Value
                        Else
                            leyenda = Nothing
                        End If
                    Else
                        leyenda = Nothing
                    End If
                    Rd.Close()
                    Rd = Nothing


                    Dim Ro As ADODB.Recordset = Rx
                    Ro.Open("Select NRO_ORDEN, Mon_Ven, Impuesto, Des_Ven,FEC_ORDEN FROM SUORD where NRO_ORDEN = '" & Factura & "'", Cn)
                    If Not Ro.EOF Then
                        Fecha = CDate(Ro.Fields("FEC_ORDEN").Value)
                        DataGridView1.Rows(rowIndex).Cells(3).Value() = leyenda & Ro.Fields("Mon_Ven").Value
                        DataGridView1.Rows(rowIndex).Cells(4).Value() = leyenda & Ro.Fields("Impuesto").Value
                        DataGridView1.Rows(rowIndex).Cells(5).Value() = leyenda & Ro.Fields("Des_Ven").Value
                        Const_Saldo = Const_Saldo + Ro.Fields("Mon_Ven").Value
                        const_Impu = const_Impu + Ro.Fields("Impuesto").Value
                        Const_Des = Const_Des + Ro.Fields("Des_Ven").Value

                        'INSERTA LOS VALORES EQUIVALENTE A LA TABLA TEMPORAL
                        Cn.Execute("INSERT INTO S081122 (COD_SUC,COD_CLIE,CED_CLIE,CLIENTE,TELE_HAB,NRO_DOCU,TIPO_DOCU,CONDICION,COD_DIV,SIM_DIV,TASA_DIV,MON_VEN,IMPU_VEN,DES_VEN,SALDO,FECHA)VALUES('" & SqlTexto(innCod_Suc) & "','" & SqlTexto(lblCodClie.Text) & "','" & SqlTexto(lblCedula.Text) _
                                      & "','" & SqlTexto(lblNombre.Text) & "','" & SqlTexto(lblTelefonos.Text) & "','" & Factura & "','" & "OT" & "','" & "PP" & "','" & SqlTexto(CODDIVI) & "','" & SqlTexto(leyenda) _
                                      & "','" & tasac & "','" & Ro.Fields("Mon_Ven").Value & "','" & Ro.Fields("Impuesto").Value & "','" & Ro.Fields("Des_Ven").Value _
                                      & "','" & Ro.Fields("Mon_Ven").Value & "','" & Fecha & "')")

                    End If
                    Ro.Close()
                    Ro = Nothing
                End If
                ' Column 6 and Const_Monto use the payment amount for every PP row, whichever
                ' branch ran; Mon_Pago 1500 shows after the symbol as 1500 with two decimals and
                ' the current culture's grouping.
                DataGridView1.Rows(rowIndex).Cells(6).Value() = leyenda & FormatNumber(Rp.Fields("Mon_Pago").Value, 2)
                Const_Monto = Const_Monto + Rp.Fields("Mon_Pago").Value
                ' lbltems must already hold a number, and each listed row adds 1 to whatever it
                ' holds.
                lbltems.Text = Convert.ToDouble(lbltems.Text) + 1
                Rp.MoveNext()

            Loop
            Rp.Close()
            Rp = Nothing

            'OTRAS CONDICIONES
            Dim Ro_Crn As ADODB.Recordset = Rs
            ' SQL treats STATUS_VTAS <> 'C' as unknown when the status is null, so this query
            ' drops null-status orders as well as status C.
            Ro_Crn.Open("Select FEC_FACT, CON_VENT, STATUS_VTAS, CEDULA, Nro_Orden, Mon_Ven, Impuesto, Des_Ven, Saldo, FEC_ORDEN FROM SUORD Where FEC_FACT IS NOT NULL and CON_VENT = 'A' AND STATUS_VTAS <> 'C' and CEDULA = '" & SqlTexto(ced_Clie) & "'", Cn)

            Do While Not Ro_Crn.EOF
                ' Every order from this query gets a row, with no further filtering in code.
                rowIndex = DataGridView1.Rows.Add(1)
                Fecha = CDate(Ro_Crn.Fields("FEC_ORDEN").Value)

                Dim NumOrd As Double = Ro_Crn.Fields("Nro_Orden").Value
                Dim Ro_crc As ADODB.Recordset = Rx
                ' Same currency fallback as above, keyed here by NumOrd.
                Ro_crc.Open("SELECT NRO_ORDEN, TIPO_DIVI, TASA_CAMB FROM SUORD_1 WHERE NRO_ORDEN = '" & NumOrd & "'", Cn)
                If Not Ro_crc.EOF Then
                    If Not IsDBNull(Ro_crc.Fields("TIPO_DIVI").Value) Then
                        CODDIVI = Ro_crc.Fields("TIPO_DIVI").Value
                    Else
                        CODDIVI = "VEB"
                    End If
                    If Not IsDBNull(Ro_crc.Fields("TASA_CAMB").Value) Then
                        tasac = Ro_crc.Fields("TASA_CAMB").Value
                    Else
                        tasac = 0
                    End If
                Else
                    CODDIVI = "VEB"
                    tasac = 0
                End If
                Ro_crc.Close()
                Ro_crc = Nothing

                Dim Rd As ADODB.Recordset = Rx
                Rd.Open("SELECT CODIGO, SIMBOLO FROM SUMON WHERE CODIGO = '" & SqlTexto(CODDIVI) & "'", Cn)
                If Not Rd.EOF Then
                    If Not IsDBNull(Rd.Fields("SIMBOLO").Value) Then
                        leyenda = Rd.Fields("SIMBOLO").Value
                    Else
                        leyenda = Nothing
                    End If
                Else
                    leyenda = Nothing
                End If
                Rd.Close()
                Rd = Nothing

                DataGridView1.Rows(rowIndex).Cells(0).Value() = NumOrd
                DataGridView1.Rows(rowIndex).Cells(1).Value() = "OT"
                DataGridView1.Rows(rowIndex).Cells(2).Value() = "FA"
                DataGridView1.Rows(rowIndex).Cells(3).Value() = leyenda & Ro_Crn.Fields("Mon_Ven").Value
                DataGridView1.Rows(rowIndex).Cells(4).Value() = leyenda & Ro_Crn.Fields("Impuesto").Value
                DataGridView1.Rows(rowIndex).Cells(5).Value() = leyenda & Ro_Crn.Fields("Des_Ven").Value
                ' FA rows show, total and insert the order's Saldo as the amount owed.
                DataGridView1.Rows(rowIndex).Cells(6).Value() = leyenda & FormatNumber(Ro_Crn.Fields("Saldo").Value, 2)
                Const_Saldo = Const_Saldo + Ro_Crn.Fields("Mon_Ven").Value
                const_Impu = const_Impu + Ro_Crn.Fields("Impuesto").Value
                Const_Des = Const_Des + Ro_Crn.Fields("Des_Ven").Value
                Const_Monto = Const_Monto + Ro_Crn.Fields("Saldo").Value
                lbltems.Text = Convert.ToDouble(lbltems.Text) + 1

                'INSERTA LOS VALORES EQUIVALENTE A LA TABLA TEMPORAL
                Cn.Execute("INSERT INTO S081122 (COD_SUC,COD_CLIE,CED_CLIE,CLIENTE,TELE_HAB,NRO_DOCU,TIPO_DOCU,CONDICION,COD_DIV,SIM_DIV,TASA_DIV,MON_VEN,IMPU_VEN,DES_VEN,SALDO,FECHA)VALUES('" & SqlTexto(innCod_Suc) & "','" & SqlTexto(lblCodClie.Text) & "','" & SqlTexto(lblCedula.Text) _
                              & "','" & SqlTexto(lblNombre.Text) & "','" & SqlTexto(lblTelefonos.Text) & "','" & NumOrd & "','" & "OT" & "','" & "FA" & "','" & SqlTexto(CODDIVI) & "','" & SqlTexto(leyenda) _
                              & "','" & tasac & "','" & Ro_Crn.Fields("Mon_Ven").Value & "','" & Ro_Crn.Fields("Impuesto").Value & "','" & Ro_Crn.Fields("Des_Ven").Value _
                              & "','" & Ro_Crn.Fields("SALDO").Value & "','" & Fecha & "')")

                Ro_Crn.MoveNext()
            Loop
            Ro_Crn.Close()
            Ro_Crn = Nothing

            ' Set on every pass by the If/ElseIf below, which covers both EOF outcomes, so no
            ' value carries over between orders.
            Dim Blnpgs As Boolean

            'CREDITO PENDIENTE
            Dim Ro_crp As ADODB.Recordset = Rs
            ' Unbilled condition-A orders with a non-null status; unlike the FA query, status C is
            ' not excluded here.
            Ro_crp.Open("Select FEC_FACT, CON_VENT, CEDULA, STATUS_VTAS, Nro_Orden, Mon_Ven, Impuesto, Des_Ven, Saldo, FEC_ORDEN FROM SUORD Where FEC_FACT IS NULL and CON_VENT = 'A' and CEDULA = '" & SqlTexto(ced_Clie) & "' AND STATUS_VTAS IS NOT NULL", Cn)

            Do While Not Ro_crp.EOF
                Fecha = CDate(Ro_crp.Fields("FEC_ORDEN").Value)

                Dim numOrden As Double = Ro_crp.Fields("Nro_Orden").Value
                Dim Ro_Rd As ADODB.Recordset = Rx
                Ro_Rd.Open("SELECT NRO_ORDEN, TIPO_DIVI, TASA_CAMB FROM SUORD_1 WHERE NRO_ORDEN = '" & numOrden & "'", Cn)
                If Not Ro_Rd.EOF Then
                    If Not IsDBNull(Ro_Rd.Fields("TIPO_DIVI").Value) Then
                        CODDIVI = Ro_Rd.Fields("TIPO_DIVI").Value
                    Else
                        CODDIVI = "VEB"
                    End If
                    If Not IsDBNull(Ro_Rd.Fields("TASA_CAMB").Value) Then
                        tasac = Ro_Rd.Fields("TASA_CAMB").Value
                    Else
                        tasac = 0
                    End If
                Else
                    CODDIVI = "VEB"
                    tasac = 0
                End If
                Ro_Rd.Close()
                Ro_Rd = Nothing

                Dim Rd As ADODB.Recordset = Rx
                Rd.Open("SELECT CODIGO, SIMBOLO FROM SUMON WHERE CODIGO = '" & SqlTexto(CODDIVI) & "'", Cn)
                If Not Rd.EOF Then
                    If Not IsDBNull(Rd.Fields("SIMBOLO").Value) Then
                        leyenda = Rd.Fields("SIMBOLO").Value
                    Else
                        leyenda = Nothing
                    End If
                Else
                    leyenda = Nothing
                End If
                Rd.Close()
                Rd = Nothing



                Dim Ro_det As ADODB.Recordset = Rx
                ' Matches this customer's pending OT payments with this number, which hide the
                ' order. This keeps orders already listed as PP rows from showing twice.
                Ro_det.Open("Select FEC_PAGO, NRO_DOCU FROM PAGOS Where FEC_PAGO Is Null and NRO_DOCU = '" & numOrden & "' and TIPO_VENTA = 'OT' and Ced_Clie = '" & SqlTexto(ced_Clie) & "'", Cn)
                If Ro_det.EOF = True Then
                    Blnpgs = True
                ElseIf Not Ro_det.EOF Then
                    Blnpgs = False
                End If
                Ro_det.Close()
                Ro_det = Nothing

                ' Only orders with no matching pending payment get a row, totals, count and an
                ' insert. The date and currency lookups above still run for every order.
                If Blnpgs = True Then
                    rowIndex = DataGridView1.Rows.Add(1)
                    DataGridView1.Rows(rowIndex).Cells(0).Value() = numOrden
                    DataGridView1.Rows(rowIndex).Cells(1).Value() = "OT"
                    DataGridView1.Rows(rowIndex).Cells(2).Value() = "OP"
                    DataGridView1.Rows(rowIndex).Cells(3).Value() = leyenda & Ro_crp.Fields("Mon_Ven").Value
                    DataGridView1.Rows(rowIndex).Cells(4).Value() = leyenda & Ro_crp.Fields("Impuesto").Value
                    DataGridView1.Rows(rowIndex).Cells(5).Value() = leyenda & Ro_crp.Fields("Des_Ven").Value
                    DataGridView1.Rows(rowIndex).Cells(6).Value() = leyenda & FormatNumber(Ro_crp.Fields("Saldo").Value, 2)
                    Const_Saldo = Const_Saldo + Ro_crp.Fields("Mon_Ven").Value
                    const_Impu = const_Impu + Ro_crp.Fields("Impuesto").Value
                    Const_Des = Const_Des + Ro_crp.Fields("Des_Ven").Value
                    Const_Monto = Const_Monto + Ro_crp.Fields("Saldo").Value
                    lbltems.Text = Convert.ToDouble(lbltems.Text) + 1

                    'INSERTA LOS VALORES EQUIVALENTE A LA TABLA TEMPORAL
                    Cn.Execute("INSERT INTO S081122 (COD_SUC,COD_CLIE,CED_CLIE,CLIENTE,TELE_HAB,NRO_DOCU,TIPO_DOCU,CONDICION,COD_DIV,SIM_DIV,TASA_DIV,MON_VEN,IMPU_VEN,DES_VEN,SALDO,FECHA)VALUES('" & SqlTexto(innCod_Suc) & "','" & SqlTexto(lblCodClie.Text) & "','" & SqlTexto(lblCedula.Text) _
                              & "','" & SqlTexto(lblNombre.Text) & "','" & SqlTexto(lblTelefonos.Text) & "','" & numOrden & "','" & "OT" & "','" & "OP" & "','" & SqlTexto(CODDIVI) & "','" & SqlTexto(leyenda) _
                              & "','" & tasac & "','" & Ro_crp.Fields("Mon_Ven").Value & "','" & Ro_crp.Fields("Impuesto").Value & "','" & Ro_crp.Fields("Des_Ven").Value _
                              & "','" & Ro_crp.Fields("SALDO").Value & "','" & Fecha & "')")
                End If
                Ro_crp.MoveNext()
            Loop
            Ro_crp.Close()
            Ro_crp = Nothing

            'A Cuenta
            Dim Ro_acnt As ADODB.Recordset = Rs
            ' Status is filtered in code instead of SQL: null and C statuses are skipped inside
            ' the loop.
            Ro_acnt.Open("Select CON_VENT, CEDULA, STATUS_VTAS, Nro_Orden, Mon_Ven, Impuesto, Des_Ven, Saldo, FEC_ORDEN FROM SUORD Where CON_VENT = 'B' AND CEDULA = '" & SqlTexto(ced_Clie) & "'", Cn)

            Do While Not Ro_acnt.EOF

                If Not IsDBNull(Ro_acnt.Fields("STATUS_VTAS").Value) Then
                    If Not Ro_acnt.Fields("STATUS_VTAS").Value = "C" Then
                        ' The row is added only after both status checks pass, so a skipped order
                        ' leaves no blank row.
                        rowIndex = DataGridView1.Rows.Add(1)
                        Fecha = CDate(Ro_acnt.Fields("FEC_ORDEN").Value)


                        Dim numOrden As Double = Ro_acnt.Fields("Nro_Orden").Value
                        Dim Ro_Rd As ADODB.Recordset = Rx
                        Ro_Rd.Open("SELECT NRO_ORDEN, TIPO_DIVI, TASA_CAMB FROM SUORD_1 WHERE NRO_ORDEN = '" & numOrden & "'", Cn)
                        If Not Ro_Rd.EOF Then
                            If Not IsDBNull(Ro_Rd.Fields("TIPO_DIVI").Value) Then
                                CODDIVI = Ro_Rd.Fields("TIPO_DIVI").Value
                            Else
                                CODDIVI = "VEB"
                            End If
                            If Not IsDBNull(Ro_Rd.Fields("TASA_CAMB").Value) Then
                                tasac = Ro_Rd.Fields("TASA_CAMB").Value
                            Else
                                tasac = 0
                            End If
                        Else
                            CODDIVI = "VEB"
                            tasac = 0
                        End If
                        Ro_Rd.Close()
                        Ro_Rd = Nothing

                        Dim Rd As ADODB.Recordset = Rx
                        Rd.Open("SELECT CODIGO, SIMBOLO FROM SUMON WHERE CODIGO = '" & SqlTexto(CODDIVI) & "'", Cn)
                        If Not Rd.EOF Then
                            If Not IsDBNull(Rd.Fields("SIMBOLO").Value) Then
                                leyenda = Rd.Fields("SIMBOLO").Value
                            Else
                                leyenda = Nothing
                            End If
                        Else
                            leyenda = Nothing
                        End If
                        Rd.Close()
                        Rd = Nothing


                        DataGridView1.Rows(rowIndex).Cells(0).Value() = numOrden
                        DataGridView1.Rows(rowIndex).Cells(1).Value() = "OT"
                        DataGridView1.Rows(rowIndex).Cells(2).Value() = "FC"
                        DataGridView1.Rows(rowIndex).Cells(3).Value() = leyenda & Ro_acnt.Fields("Mon_Ven").Value
                        DataGridView1.Rows(rowIndex).Cells(4).Value() = leyenda & Ro_acnt.Fields("Impuesto").Value
                        DataGridView1.Rows(rowIndex).Cells(5).Value() = leyenda & Ro_acnt.Fields("Des_Ven").Value
                        DataGridView1.Rows(rowIndex).Cells(6).Value() = leyenda & FormatNumber(Ro_acnt.Fields("Saldo").Value, 2)
                        Const_Saldo = Const_Saldo + Ro_acnt.Fields("Mon_Ven").Value
                        const_Impu = const_Impu + Ro_acnt.Fields("Impuesto").Value
                        Const_Des = Const_Des + Ro_acnt.Fields("Des_Ven").Value
                        Const_Monto = Const_Monto + Ro_acnt.Fields("Saldo").Value
                        lbltems.Text = Convert.ToDouble(lbltems.Text) + 1

                        'INSERTA LOS VALORES EQUIVALENTE A LA TABLA TEMPORAL
                        Cn.Execute("INSERT INTO S081122 (COD_SUC,COD_CLIE,CED_CLIE,CLIENTE,TELE_HAB,NRO_DOCU,TIPO_DOCU,CONDICION,COD_DIV,SIM_DIV,TASA_DIV,MON_VEN,IMPU_VEN,DES_VEN,SALDO,FECHA)VALUES('" & SqlTexto(innCod_Suc) & "','" & SqlTexto(lblCodClie.Text) & "','" & SqlTexto(lblCedula.Text) _
                                  & "','" & SqlTexto(lblNombre.Text) & "','" & SqlTexto(lblTelefonos.Text) & "','" & numOrden & "','" & "OT" & "','" & "FC" & "','" & SqlTexto(CODDIVI) & "','" & SqlTexto(leyenda) _
                                  & "','" & tasac & "','" & Ro_acnt.Fields("Mon_Ven").Value & "','" & Ro_acnt.Fields("Impuesto").Value & "','" & Ro_acnt.Fields("Des_Ven").Value _
                                  & "','" & Ro_acnt.Fields("SALDO").Value & "','" & Fecha & "')")
                    End If
                End If

                Ro_acnt.MoveNext()
            Loop
            Ro_acnt.Close()
            Ro_acnt = Nothing

            ' lblMonto receives the Mon_Ven sum and lblSaldo the owed sum. These labels change
            ' only when all four sections finished without an exception.
            lblMonto.Text = FormatNumber(Const_Saldo, 2)
            lblImpuesto.Text = FormatNumber(const_Impu, 2)
            lblDescuento.Text = FormatNumber(Const_Des, 2)
            lblSaldo.Text = FormatNumber(Const_Monto, 2)

        Catch ex As Exception
            ' State is a bit field, so And with adStateOpen tests whether each shared recordset is
            ' still open; closing it lets the next call open it again. Err.Description carries the
            ' message of the same exception caught as ex.
            If (Rs.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then Rs.Close()
            If (Rx.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then Rx.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    Private Sub frmDetalleEdoCtaCobrar_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Escape closes without dropping S081122. Setting Checked to False raises CheckedChanged
        ' when the button was checked.
        If e.KeyCode = Keys.Escape Then
            RadioButton1.Checked = False
            Me.Close()
        End If
    End Sub

    Private Sub frmDetalleEdoCtaCobrar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ConectADO runs at load, ahead of any handler that uses Cn; the label appends IVA as
        ' text.
        ConectADO()
        Label8.Text = "Total | Impuesto " & IVA
    End Sub

    ''' <summary>
    ''' Runs on every change of Checked, whether checking or unchecking. CreateBDtmp must come first
    ''' so S081122 exists before BusEdoCta deletes from it and inserts into it.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Call CreateBDtmp()
        Call BusEdoCta()

    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Try
            ' Close runs only after the DROP succeeds; if the DROP throws, the empty Catch leaves
            ' the form open.
            RadioButton1.Checked = False
            'DESTRUIR TABLA EN BACKEND
            Cn.Execute("DROP TABLE S081122")
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        'genero el reporte

        With rpEdoCtaCobrar
            ' Sets three text fields on rpEdoCtaCobrar before Show, so the values are in place
            ' when it is displayed.
            .txtCodSuc.Text = innCod_Suc
            .txtEmpl.Text = innCod_Usu
            .txtCedula.Text = lblCedula.Text
            .Show()
        End With

    End Sub


End Class
