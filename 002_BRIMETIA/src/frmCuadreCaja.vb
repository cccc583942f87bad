''' <summary>
''' Runs the daily cash close for the date picked in DateTimePicker1 and shows two reports from the
''' results. The Imprimir click stops if PAGOS has any row with a null FEC_PAGO. Otherwise it stamps
''' FECHREG across the day's documents, totals credit notes, and builds a cash summary in CAJA and
''' CAJA_1. It also writes commission rows to COMISION, copies them with signs into tmpCOMIC, and
''' groups invoice lines into VENTEMP. All steps share the date in xFecCierre and the cTot_NC_*
''' totals, which Bus_NC fills and RepIngreso reads, so the call order in btImprimir_Click matters.
''' CAJA, CAJA_1 and tmpCOMIC are created by ArchTemp when the form loads and dropped by salir when
''' it closes.
''' </summary>
Public Class frmCuadreCaja

    ''' <summary>
    ''' Closing date with any time part removed. It is set only at the start of btImprimir_Click,
    ''' and every query in the form filters on it, so no processing method can run before that
    ''' click.
    ''' </summary>
    Dim xFecCierre As Date
    ''' <summary>
    ''' Credit note totals for the closing date. Bus_NC resets and fills them, and RepIngreso writes
    ''' them into the single CAJA row, so Bus_NC has to run first or the previous run's values are
    ''' reused.
    ''' </summary>
    Dim cTot_NC_Pendiente As Double = 0, cTot_NC_Reintegro As Double = 0, cTot_NC_Anulacion As Double = 0
    ''' <summary>
    ''' True when PAGOS holds at least one row with no FEC_PAGO on any date. In that case
    ''' btImprimir_Click skips all processing and only rebuilds the work tables.
    ''' </summary>
    Dim Valid_Cier As Boolean

    ''' <summary>
    ''' Builds a text command on Cn with one input parameter per value, bound in order to the ?
    ''' placeholders. Every value goes through CStr as Unicode text, so numbers and dates reach the
    ''' server as strings and are converted to the column types there. For example, 251 becomes
    ''' "251" with size 3.
    ''' </summary>
    Private Function CreaComando(ByVal sql As String, ByVal valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandType = ADODB.CommandTypeEnum.adCmdText
        cmd.CommandText = sql
        For Each v As Object In valores
            ' Nothing and DBNull become an empty string, so a null database field passed along is
            ' written as '' and not as SQL NULL.
            Dim texto As String = If(v Is Nothing OrElse IsDBNull(v), "", CStr(v))
            ' The size is the text length, with a minimum of 1, so an empty string still gets a
            ' positive size for a variable-length parameter.
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(texto.Length, 1), texto))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Runs a parameterised statement that returns no rows. With ParamArray, callers can list the
    ''' values inline in the same order as the ? marks.
    ''' </summary>
    Private Sub EjecutaSql(ByVal sql As String, ByVal ParamArray valores() As Object)
        CreaComando(sql, valores).Execute()
    End Sub

    ''' <summary>
    ''' Opens the given recordset from a parameterised command. The recordset has to be closed
    ''' before the call, and the caller closes it afterwards.
    ''' </summary>
    Private Sub AbreSql(ByVal rec As ADODB.Recordset, ByVal sql As String, ByVal ParamArray valores() As Object)
        rec.Open(CreaComando(sql, valores))
    End Sub

    ''' <summary>
    ''' Each DROP has its own empty Catch, so a table that is already gone does not stop the others.
    ''' The VENTEMP delete has no Try, so an error there reaches the caller.
    ''' </summary>
    Sub salir()
        Try
            Cn.Execute("DROP TABLE CAJA")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("DROP TABLE CAJA_1")
        Catch ex As Exception
        End Try

        Try
            Cn.Execute("DROP TABLE tmpCOMIC")
        Catch ex As Exception
        End Try

        Cn.Execute("DELETE FROM VENTEMP")
    End Sub

    ''' <summary>
    ''' Marks the closing date as registered. It sets FECHREG on that day's rows in each document
    ''' table and writes FEC_CIER to CONTROL. It then recomputes open-order ages, zeroes the balance
    ''' of credit notes past the day limit, stamps the detail tables through their headers, and sets
    ''' FecCierredia. btImprimir_Click calls it only when PAGOS has no row with FECHREG on this
    ''' date.
    ''' </summary>
    Sub Actualiza()
        Dim ultafact As Integer
        Dim dias As Integer
        Dim FechClave As Date


        ' Any failure closes Rs if it is open and rethrows, so btImprimir_Click's handler shows
        ' the error and the later steps do not run.
        Try


            'Pagos registrado por fecha
            Cn.Execute("Update AJUSTE set FECHREG = '" & xFecCierre & "' Where FECHA = '" & xFecCierre & "'")
            Cn.Execute("Update HIDEV_0 set FECHREG = '" & xFecCierre & "' Where FEC_DEV = '" & xFecCierre & "'")
            Cn.Execute("Update NCPED set FECHREG = '" & xFecCierre & "' Where FEC_NOTA = '" & xFecCierre & "'")
            Cn.Execute("Update NCPEDC set FECHREG = '" & xFecCierre & "' Where FEC_NOTA = '" & xFecCierre & "'")
            Cn.Execute("Update NCPEDS set FECHREG = '" & xFecCierre & "' Where FEC_NOTA = '" & xFecCierre & "'")
            Cn.Execute("Update PAGOS set FECHREG = '" & xFecCierre & "' Where FEC_PAGO = '" & xFecCierre & "'")
            Cn.Execute("Update SALIDA set FECHREG = '" & xFecCierre & "' Where FEC_DOC = '" & xFecCierre & "'")
            Cn.Execute("Update SIPED set FECHREG = '" & xFecCierre & "' Where FECHA = '" & xFecCierre & "'")
            Cn.Execute("Update SIPEDS set FECHREG = '" & xFecCierre & "' Where FECHA = '" & xFecCierre & "'")
            Cn.Execute("Update SIPEDC set FECHREG = '" & xFecCierre & "' Where FECHA = '" & xFecCierre & "'")
            Cn.Execute("Update SUCONNOC set FECHREG = '" & xFecCierre & "' Where FECHA = '" & xFecCierre & "'")
            Cn.Execute("Update SUFAC set FECHREG = '" & xFecCierre & "' Where FEC_FAC = '" & xFecCierre & "'")
            Cn.Execute("Update SUNOC set FECHREG = '" & xFecCierre & "' Where FEC_NOTA = '" & xFecCierre & "'")
            Cn.Execute("Update SUORD set FECHREG = '" & xFecCierre & "' Where FEC_ORDEN = '" & xFecCierre & "'")

            'tabla de monedas
            Cn.Execute("Update cuadremoneda_1 set FECHREG = '" & xFecCierre & "' Where dia_cierre = '" & xFecCierre & "'")

            'Actualiza ultima fecha de cierre a control
            EjecutaSql("Update CONTROL set FEC_CIER = ? Where Cod_suc = ?", xFecCierre, innCod_Suc)

            ' Calcula dias transcurridos de una orden desde su generación a fecha de cierre
            Label3.Text = "Calculado días de ordenes sin entregar..."
            ' Lets the form repaint Label3 before the long loops that follow.
            Application.DoEvents()

            'ordenes con status A pendientes
            Rs.Open("Select *From SUORD Where Status_Vtas = 'A'", Cn)
            ' For each order with Status_Vtas 'A', DIASTRANS becomes the number of whole days from
            ' Fec_Orden to the closing date. An order dated three days before the close gets 3.
            Do While Not Rs.EOF
                dias = DateDiff("d", Rs.Fields("Fec_Orden").Value, xFecCierre)
                EjecutaSql("Update SUORD set DIASTRANS = ? Where Nro_Orden = ?", Val(dias), Rs.Fields("Nro_Orden").Value)
                Rs.MoveNext()
            Loop
            Rs.Close()


            Label3.Text = "Calculado días de N/C por consumir..."
            Application.DoEvents()

            ' Calcula dias transcurridos de una nota de credito desde su generación a fecha de cierre
            Rs.Open("Select *FROM SUNOC Where MON_DISP > '" & 0 & "'", Cn)
            Do While Not Rs.EOF
                dias = DateDiff("d", Rs.Fields("Fec_Nota").Value, xFecCierre)
                Rs.MoveNext()
            Loop
            Rs.Close()

            Label3.Text = "cancelando N/C no vigentes..."
            Application.DoEvents()

            ' Reads VEN_NC for this branch as the day limit for credit notes. If CONTROL has no
            ' row, ultafact stays 0, and the next query then matches every note with a positive
            ' MON_DISP.
            AbreSql(Rs, "SELECT *FROM CONTROL WHERE COD_SUC = ?", innCod_Suc)
            If Not Rs.EOF Then
                ultafact = Rs.Fields("VEN_NC").Value
            Else
                'No hay ultima fecha efectiva de ventas
            End If
            Rs.Close()

            ' Busca N/C vencidas con saldo disponible y lo lleva a cero
            Rs.Open("Select *FROM SUNOC Where DIASTRANS >= '" & ultafact & "' AND MON_DISP > '" & 0 & "'", Cn)
            ' Each matching note has its MON_DISP set to '0', one NRO_NOTA at a time. For example,
            ' with a limit of 30, a note with DIASTRANS 45 and MON_DISP 120 ends at 0. This runs
            ' before Bus_NC, so zeroed notes do not count toward the pending total.
            Do While Not Rs.EOF
                If Not IsDBNull(Rs.Fields("DIASTRANS").Value) Then

                    'Existe dias de una orden
                    EjecutaSql("Update SUNOC set Mon_Disp = '0' Where DIASTRANS >= ? AND MON_DISP > '0'  and NRO_NOTA = ?", ultafact, Rs.Fields("NRO_NOTA").Value)

                End If
                Rs.MoveNext()
            Loop
            Rs.Close()

            'Devoluciones registrado por fecha
            Rs.Open("Select *FROM HIDEV_0 WHERE FEC_DEV = '" & xFecCierre & "'", Cn)
            ' For each header row dated the close, the matching detail table gets the same
            ' FECHREG, joined on the document number. The next four loops do the same for SALIDA,
            ' SUFAC, SUNOC and SUORD.
            Do While Not Rs.EOF
                EjecutaSql("Update HIDEV_1 set FECHREG = ? Where NRO_DEV = ?", xFecCierre, Rs.Fields("Nro_Dev").Value)
                Rs.MoveNext()
            Loop
            Rs.Close()

            'Ubica Notas de Entrega Facturadas
            Rs.Open("Select *FROM SALIDA WHERE FEC_DOC = '" & xFecCierre & "'", Cn)
            Do While Not Rs.EOF
                EjecutaSql("Update SALIDA_1 set FECHREG = ? Where NRO_DOC = ?", xFecCierre, Rs.Fields("NRO_DOC").Value)
                Rs.MoveNext()
            Loop
            Rs.Close()

            'facturas registrado por fecha
            Rs.Open("Select *FROM SUFAC WHERE FEC_FAC = '" & xFecCierre & "'", Cn)
            Do While Not Rs.EOF
                EjecutaSql("Update SUFAC_1 set FECHREG = ? Where NRO_FAC = ?", xFecCierre, Rs.Fields("NRO_FAC").Value)
                Rs.MoveNext()
            Loop
            Rs.Close()

            'N/C registrado por fecha
            Rs.Open("Select *FROM SUNOC WHERE FEC_NOTA = '" & xFecCierre & "'", Cn)
            Do While Not Rs.EOF
                EjecutaSql("Update SUNOC_1 set FECHREG = ? Where NRO_NOTA = ?", xFecCierre, Rs.Fields("Nro_Nota").Value)
                Rs.MoveNext()
            Loop
            Rs.Close()

            'ORD  registrado por fecha
            Rs.Open("Select *FROM SUORD WHERE FEC_ORDEN = '" & xFecCierre & "'", Cn)
            ' Detail rows of orders are keyed by NRO_ORDEN only, so all lines of an order created
            ' that day are stamped.
            Do While Not Rs.EOF
                EjecutaSql("Update SUORD_1 set FECHREG = ? Where NRO_ORDEN = ?", xFecCierre, Rs.Fields("Nro_Orden").Value)
                Rs.MoveNext()
            Loop
            Rs.Close()


            ' Rows stamped above no longer have a null FECHREG, so only coin rows from other days
            ' remain here, and only the first one returned is checked.
            Rs.Open("SELECT *FROM cuadremoneda_1 WHERE fechreg is null ", Cn)
            If Not Rs.EOF Then
                ' FormatDateTime returns text, and assigning it to a Date parses it back with the
                ' time part dropped, so the comparisons with Today are by whole day.
                FechClave = FormatDateTime(Rs.Fields("dia_cierre").Value, DateFormat.ShortDate)
                ' FecCierredia is True when no unstamped row exists or its date is today or later.
                ' It is False only when the date is earlier than today; for example, a leftover
                ' row two days old gives False.
                If FechClave > Today Then
                    FecCierredia = True
                ElseIf FechClave <> Today Then
                    FecCierredia = False
                Else
                    FecCierredia = True
                End If
            Else
                FecCierredia = True
            End If

            Rs.Close()
        Catch ex As Exception

            ' Closing Rs here keeps later Rs.Open calls from failing on an open recordset, and the
            ' bare Throw passes the original exception up unchanged.
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            Throw
        End Try


    End Sub

    ''' <summary>
    ''' Creates the three work tables. Each CREATE has its own empty Catch, so a table that already
    ''' exists is kept as it is and the remaining ones are still attempted. It runs on load and
    ''' again after a blocked close.
    ''' </summary>
    Public Sub ArchTemp()
        Application.DoEvents()

        Try
            ' RepIngreso empties this table and writes one summary row per run, including the
            ' credit note totals.
            Cn.Execute("CREATE TABLE CAJA (COD_SUC nVARCHAR(05) " & _
                      ",Fec_Cier smalldatetime " & _
                      ",Nom_Suc nvarchar(50) " & _
                      ",Refere nvarchar(20) " & _
                      ",Abonos nvarchar(20) " & _
                      ",TOT_EFEC FLOAT " & _
                      ",TOT_CHEQ FLOAT " & _
                      ",TOT_TARJ FLOAT " & _
                      ",TOT_DIVI FLOAT " & _
                      ",Tot_VeCr float " & _
                      ",TOT_FOND FLOAT " & _
                      ",TOT_RETE FLOAT " & _
                      ",TOT_Depo FLOAT " & _
                      ",TOT_Empl FLOAT " & _
                      ",NC_CANCE FLOAT " & _
                      ",NC_SISTE FLOAT " & _
                      ",NC_REINT FLOAT " & _
                      ",NC_DEVOL FLOAT " & _
                      ",NC_ANULA FLOAT " & _
                      ",NC_CONSU FLOAT " & _
                      ")")
        Catch ex As Exception
        End Try

        Try

            ' One row per payment listed by RepIngreso. Only some columns are filled here; the
            ' others stay null.
            Cn.Execute("CREATE TABLE CAJA_1 (COD_SUC nVARCHAR(05) " & _
                       ",Tpo_Rep  nvarchar(02) " & _
                       ",Cod_Pago nvarchar(02) " & _
                       ",TPO_VENT nvarchar(02) " & _
                       ",NRO_DOCU FLOAT " & _
                       ",NRO_FACT FLOAT " & _
                       ",LITERAL  NVARCHAR(50) " & _
                       ",BANCO    NVARCHAR(30) " & _
                       ",MON_PAGO FLOAT " & _
                       ",BAN_COMI FLOAT " & _
                       ",Cliente  NVARCHAR(40) " & _
                       ",RECIBOS  NVARCHAR(35) " & _
                       ",FECHA    SMALLDATETIME " & _
                       ",MON_VEN  FLOAT " & _
                       ",SALDO    FLOAT " & _
                       ",ATENDIDO NVARCHAR(05) " & _
                       ",ENTREGAD NVARCHAR(05) " & _
                       ",MOTIVO   NVARCHAR(60) " & _
                       ",MON_EXA  FLOAT " & _
                       ",MON_ATE  FLOAT " & _
                       ",MON_ENT  FLOAT " & _
                       ",MON_VTA  FLOAT " & _
                       ",MON_GER  NVARCHAR(37) " & _
                       ",DIAS     FLOAT " & _
                       ",BAN_IMPU FLOAT " & _
                       ")")
        Catch ex As Exception
        End Try

        Try

            ' Holds a signed copy of the day's COMISION rows plus a TOTAL column, rebuilt by
            ' TotalizaComision on every run.
            Cn.Execute("CREATE TABLE tmpCOMIC (COD_SUC nVARCHAR(03) " & _
                        ",COD_EMP nvarchar(5) " & _
                        ",NOMBRE nvarchar(30) " & _
                        ",COD_CAR nvarchar(30) " & _
                        ",STATUS nvarchar(1) " & _
                        ",NRO_FAC FLOAT " & _
                        ",NRO_ORDEN FLOAT " & _
                        ",MON_VEN FLOAT " & _
                        ",CON_VENT nvarchar(1) " & _
                        ",MON_CRED float " & _
                        ",ATENDIDO FLOAT " & _
                        ",ENTREGADO FLOAT " & _
                        ",EXAMEN FLOAT " & _
                        ",VENTADIR FLOAT " & _
                        ",GERENTE FLOAT " & _
                        ",FEC_CAN Smalldatetime " & _
                        ",TIPO_SUC nvarchar(1) " & _
                        ",TOTAL FLOAT " & _
                        ")")

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets three totals for the closing date. The pending total is the MON_DISP of notes dated
    ''' that day, and the cancellation total is MON_CRED for notes with COD_MOTIVO "10" or "11". The
    ''' refund total is MONTO from SUCONNOC for that date. Errors are shown and not rethrown, so the
    ''' caller goes on to RepIngreso with whatever was summed so far.
    ''' </summary>
    Public Sub Bus_NC()

        Try
            cTot_NC_Pendiente = 0
            cTot_NC_Reintegro = 0
            cTot_NC_Anulacion = 0

            Label3.Text = "Procesando Cuadre"
            Application.DoEvents()

            ' Ubica nota de  credito por pagar
            Rs.Open("SELECT *FROM SUNOC WHERE FEC_NOTA = '" & xFecCierre & "'", Cn)
            Do While Not Rs.EOF
                If Not IsDBNull(Rs.Fields("MON_DISP").Value) Then
                    cTot_NC_Pendiente = cTot_NC_Pendiente + Rs.Fields("MON_DISP").Value
                End If

                If Not IsDBNull(Rs.Fields("COD_MOTIVO").Value) Then
                    ' Two notes with motive 10 and MON_CRED 50 and 30 add 80 to the cancellation
                    ' total. Other motives add only their MON_DISP to the pending total.
                    If Rs.Fields("COD_MOTIVO").Value = "10" Or Rs.Fields("COD_MOTIVO").Value = "11" Then
                        cTot_NC_Anulacion = cTot_NC_Anulacion + Rs.Fields("MON_CRED").Value
                    End If
                End If
                Rs.MoveNext()
            Loop
            Rs.Close()

            ' Ubica nota de  credito por reintegro
            Rs.Open("SELECT *FROM SUCONNOC WHERE FECHA = '" & xFecCierre & "'", Cn)
            Do While Not Rs.EOF
                If Not IsDBNull(Rs.Fields("MONTO").Value) Then
                    cTot_NC_Reintegro = cTot_NC_Reintegro + Rs.Fields("MONTO").Value
                End If
                Rs.MoveNext()
            Loop
            Rs.Close()

        Catch ex As Exception

            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds COMISION for the closing date. For each active employee with a COD_EMP above
    ''' '00001' (compared as text), it loads the role percentages for their cargo. It then scans
    ''' every VENCOM line of the day and adds the employee's shares to one row per order, invoice,
    ''' employee and status. VENCOM is read again for each employee, so the work grows with
    ''' employees times lines.
    ''' </summary>
    Public Sub ActComision()
        Dim xNumf As String
        Dim xNumo As String
        Dim Numf As String
        Dim Nomb As String
        Dim Fec_Fac As String
        Dim NumOrd, NumFac As Integer
        Dim Transac As Integer
        Dim PvpN, PorVDa, PorAtes, PorEntr, PorExam, PorGeren As Double
        Dim AtesD, EntrD, ExaD, GerD As Double
        Dim VentDirect As Double
        Dim Num_Doc, xStatus As String
        Dim Xcargo As String

        Try

            Xcargo = Nothing
            Num_Doc = Nothing
            Nomb = Nothing
            xStatus = Nothing

            ' Old rows for the date are removed first, so a rerun does not add the day's sales on
            ' top of an earlier run.
            Cn.Execute("DELETE FROM COMISION WHERE FEC_CAN = '" & xFecCierre & "'")

            Rc.Open("SELECT *FROM EMPL WHERE STATUS = 'A' AND COD_EMP > '00001'", Cn)


            Do While Not Rc.EOF

                Num_Doc = Rc.Fields("COD_EMP").Value
                'Buscando datos del empleado y su cargo actual
                Xcargo = Rc.Fields("COD_CAR").Value
                Nomb = Rc.Fields("NOMBRE").Value

                'Verifica que tipo de empleado es
                PorVDa = 0 : PorAtes = 0 : PorEntr = 0 : PorExam = 0 : PorGeren = 0
                AbreSql(Rx, "SELECT *FROM CARGOS WHERE COD_CAR = ?", Xcargo)
                'Totaliza las ventas por tipo de vendedor
                If Not Rx.EOF Then
                    If Not IsDBNull(Rx.Fields("V_DIRECTA").Value) Then
                        PorVDa = Rx.Fields("V_DIRECTA").Value
                    Else
                        PorVDa = 0
                    End If
                End If

                If Not Rx.EOF Then
                    If Not IsDBNull(Rx.Fields("ATENDIDO").Value) Then
                        PorAtes = Rx.Fields("ATENDIDO").Value
                    Else
                        PorAtes = 0
                    End If
                End If

                If Not Rx.EOF Then
                    If Not IsDBNull(Rx.Fields("ENTREGADO").Value) Then
                        PorEntr = Rx.Fields("ENTREGADO").Value
                    Else
                        PorEntr = 0
                    End If
                End If

                If Not Rx.EOF Then
                    If Not IsDBNull(Rx.Fields("EXAMEN_OPT").Value) Then
                        PorExam = Rx.Fields("EXAMEN_OPT").Value
                    Else
                        PorExam = 0
                    End If
                End If

                If Not Rx.EOF Then
                    If Not IsDBNull(Rx.Fields("GERENTE").Value) Then
                        PorGeren = Rx.Fields("GERENTE").Value
                    Else
                        PorGeren = 0
                    End If
                End If
                Rx.Close()

                'Buscando las ventas para calculo de comision
                Rs.Open("SELECT COD_ARTI, NRO_DOC, NRO_FAC, FEC_FAC, TRANSAC, PVP_NETO, B_IMPUESTO,COD_EMP, COD_EMP2, COD_OPT FROM VENCOM WHERE FEC_FAC = '" & xFecCierre & "'", Cn)

                'Buscando transaciones por facturas del rango
                Do While Not Rs.EOF

                    ' A null code becomes Nothing, and VB string equality treats Nothing as "", so
                    ' a null code matches only an employee whose code is empty.
                    If Not IsDBNull(Rs.Fields("COD_EMP").Value) Then
                        xNumf = Rs.Fields("COD_EMP").Value
                    Else
                        xNumf = Nothing
                    End If

                    If Not IsDBNull(Rs.Fields("COD_EMP2").Value) Then
                        xNumo = Rs.Fields("COD_EMP2").Value
                    Else
                        xNumo = Nothing
                    End If

                    If Not IsDBNull(Rs.Fields("COD_OPT").Value) Then
                        Numf = Rs.Fields("COD_OPT").Value
                    Else
                        Numf = Nothing
                    End If

                    NumOrd = Rs.Fields("NRO_DOC").Value
                    NumFac = Rs.Fields("NRO_FAC").Value
                    Transac = Rs.Fields("TRANSAC").Value
                    Fec_Fac = Rs.Fields("FEC_FAC").Value
                    ' The commission base is the price without tax. For example, PVP_NETO 116 with
                    ' B_IMPUESTO 16 gives 100.
                    PvpN = Rs.Fields("PVP_NETO").Value - Rs.Fields("B_IMPUESTO").Value

                    ' For a return (251), the line's NRO_DOC is looked up as a credit note.
                    ' TIPODOC "VD" treats it as a direct sale (201), and anything else as an order
                    ' sale (211), while the status is marked "D". If no note is found, Transac
                    ' stays 251, so neither role branch below runs.
                    If Transac = 251 Then
                        Rx.Open("SELECT *FROM SUNOC WHERE NRO_NOTA = '" & NumOrd & "'", Cn)
                        If Not Rx.EOF Then
                            If Rx.Fields("TIPODOC").Value = "VD" Then
                                Transac = 201
                            Else
                                Transac = 211
                            End If
                        End If
                        Rx.Close()
                        xStatus = "D"
                    End If

                    If Transac = 201 Then
                        ' A base of 100 at a direct-sale percentage of 5 gives 5. NumOrd is set to
                        ' 0, so all direct-sale lines on an invoice build up in the same row with
                        ' order 0.
                        VentDirect = PvpN * PorVDa / 100
                        If xStatus <> "D" Then
                            xStatus = "V"
                        End If
                        NumOrd = 0

                    ElseIf Transac = 211 Then
                        ' Order sales split into attended and delivered shares. For example, 3 and
                        ' 2 percent of 100 give 3 and 2. A return keeps its "D" status here, and
                        ' other sales get "O".
                        AtesD = PvpN * PorAtes / 100
                        EntrD = PvpN * PorEntr / 100
                        If xStatus <> "D" Then
                            xStatus = "O"
                        End If
                    End If

                    ' The exam and manager shares are computed for every line, including an
                    ' unresolved 251.
                    ExaD = PvpN * PorExam / 100
                    GerD = PvpN * PorGeren / 100


                    ' A line counts for this employee if they are the seller, the second employee
                    ' or the optometrist code on it. It also counts for every employee whose cargo
                    ' is "GER", whatever codes the line carries.
                    If (xNumf = Num_Doc Or xNumo = Num_Doc Or Numf = Num_Doc Or Xcargo = "GER") Then

                        ' A zero row is inserted when none exists, then read back, so new and
                        ' existing rows build up the same way. CON_VENT is 'A', TIPO_SUC is 'N',
                        ' and FEC_CAN and FECHREG both get the closing date.
                        AbreSql(Rx, "SELECT *FROM COMISION WHERE NRO_ORDEN = ? AND NRO_FAC = ? AND COD_EMP = ? AND STATUS = ?", NumOrd, NumFac, Num_Doc, xStatus)
                        If Rx.EOF Then
                            EjecutaSql("INSERT INTO COMISION (COD_SUC,COD_EMP,NOMBRE,COD_CAR,STATUS,NRO_FAC,NRO_ORDEN,MON_VEN,CON_VENT,MON_CRED,ATENDIDO,ENTREGADO,EXAMEN,VENTADIR,GERENTE,FEC_CAN,FECHREG,TIPO_SUC) VALUES (?,?,?,?,?,?,?,'0','A','0','0','0','0','0','0',?,?,'N')", innCod_Suc, Num_Doc, Nomb, Xcargo, xStatus, NumFac, NumOrd, xFecCierre, xFecCierre)
                        End If
                        Rx.Close()

                        AbreSql(Rx, "SELECT *FROM COMISION WHERE NRO_ORDEN = ? AND NRO_FAC = ? AND COD_EMP = ? AND STATUS = ?", NumOrd, NumFac, Num_Doc, xStatus)
                        'actualiza columna monto
                        If Not Rx.EOF Then
                            ' Sales add to MON_VEN and returns add to MON_CRED. For example, a
                            ' stored MON_VEN of 100 plus a line base of 50 is written back as 150.
                            If xStatus <> "D" Then
                                PvpN = PvpN + Rx.Fields("MON_VEN").Value
                            End If
                            If xStatus = "D" Then
                                PvpN = PvpN + Rx.Fields("MON_CRED").Value
                            End If
                            ' Every role amount is added to its stored value. Each one is written
                            ' back only for the role the employee holds on this line. A manager
                            ' who is not on the line only gets GERENTE updated, while their sale
                            ' or credit amount still grows.
                            VentDirect = VentDirect + Rx.Fields("VENTADIR").Value
                            AtesD = AtesD + Rx.Fields("ATENDIDO").Value
                            EntrD = EntrD + Rx.Fields("ENTREGADO").Value
                            ExaD = ExaD + Rx.Fields("EXAMEN").Value
                            GerD = GerD + Rx.Fields("GERENTE").Value

                            If xStatus <> "D" Then
                                EjecutaSql("UPDATE COMISION SET MON_VEN = ? WHERE NRO_ORDEN = ? AND NRO_FAC = ? AND COD_EMP = ? AND STATUS = ?", PvpN, NumOrd, NumFac, Num_Doc, xStatus)
                            End If

                            If xStatus = "D" Then
                                EjecutaSql("UPDATE COMISION SET MON_CRED = ? WHERE NRO_ORDEN = ? AND NRO_FAC = ? AND COD_EMP = ? AND STATUS = ?", PvpN, NumOrd, NumFac, Num_Doc, xStatus)
                            End If


                            If xNumf = Num_Doc Then
                                EjecutaSql("UPDATE COMISION SET VENTADIR = ?, ATENDIDO = ? WHERE NRO_ORDEN = ? AND NRO_FAC = ? AND COD_EMP = ? AND STATUS = ?", VentDirect, AtesD, NumOrd, NumFac, Num_Doc, xStatus)
                            End If
                            If xNumo = Num_Doc Then
                                EjecutaSql("UPDATE COMISION SET ENTREGADO = ? WHERE NRO_ORDEN = ? AND NRO_FAC = ? AND COD_EMP = ? AND STATUS = ?", EntrD, NumOrd, NumFac, Num_Doc, xStatus)
                            End If

                            If Numf = Num_Doc Then
                                EjecutaSql("UPDATE COMISION SET EXAMEN = ? WHERE NRO_ORDEN = ? AND NRO_FAC = ? AND COD_EMP = ? AND STATUS = ?", ExaD, NumOrd, NumFac, Num_Doc, xStatus)
                            End If
                            If Xcargo = "GER" Then
                                EjecutaSql("UPDATE COMISION SET GERENTE = ? WHERE NRO_ORDEN = ? AND NRO_FAC = ? AND COD_EMP = ? AND STATUS = ?", GerD, NumOrd, NumFac, Num_Doc, xStatus)

                            End If

                            ' For returns, MON_VEN is forced to '0', and MON_CRED is written again
                            ' with the same total used above.
                            If xStatus = "D" Then
                                EjecutaSql("UPDATE COMISION SET MON_VEN = '0', MON_CRED = ? WHERE NRO_ORDEN = ? AND NRO_FAC = ? AND COD_EMP = ? AND STATUS = ?", PvpN, NumOrd, NumFac, Num_Doc, xStatus)
                            End If

                        End If
                        Rx.Close()

                    End If

                    ' The per-line values are reset to 0, and xStatus is reset so a "D" from a
                    ' return does not carry into the next line. VentDirect stays 0 on order lines
                    ' because it is only computed for 201.
                    VentDirect = Nothing
                    AtesD = Nothing
                    EntrD = Nothing
                    ExaD = Nothing
                    GerD = Nothing
                    xStatus = Nothing

                    Application.DoEvents()

                    Rs.MoveNext()
                Loop
                Rs.Close()

                Rc.MoveNext()
            Loop
            Rc.Close()

        Catch ex As Exception

            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the cash summary. It takes each payment of the day with NRO_PAGO above 0, adds it
    ''' to a total by COD_PAGO, and for codes 1, 2, 3, 4 and 6 also writes a CAJA_1 detail row. It
    ''' then writes one CAJA row with the invoice and abono ranges and the credit note totals left
    ''' by Bus_NC.
    ''' </summary>
    Public Sub RepIngreso()
        Dim FacSist, Ult_Fact, Ult_NcP, Ult_Abon As Integer
        Dim LitNumero As String
        Dim LitAbonos, TPo_VENT As String
        Dim NumDocu As Integer
        Dim TotEfec, TotCheq, TotTarj, totDivi, TotFond, TotRet, TotVeCr, TotDep, TotNotCre As Double

        Try

            Label3.Text = "Procesando Ingreso"
            Application.DoEvents()

            Ult_NcP = 0
            Ult_Abon = 0
            FacSist = 0
            Ult_Fact = 0

            Cn.Execute("DELETE FROM CAJA")
            Cn.Execute("DELETE FROM CAJA_1")


            Rs.Open("Select *FROM PAGOS WHERE FEC_PAGO = '" & xFecCierre & "'" & " AND NRO_PAGO > '" & 0 & "'", Cn)

            Do While Not Rs.EOF
                TPo_VENT = Rs.Fields("TIPO_VENTA").Value
                NumDocu = Rs.Fields("NRO_DOCU").Value

                ' COD_PAGO is compared as text. Codes 5, 11, 16 and 17 are only totalled, and any
                ' other code adds nothing.
                Select Case Rs.Fields("COD_PAGO").Value
                    Case "1"
                        TotEfec = TotEfec + Rs.Fields("MON_PAGO").Value

                        EjecutaSql("Insert Into CAJA_1 (COD_SUC,Cod_Pago,TPO_VENT,NRO_DOCU,LITERAL,MON_PAGO) Values (?, ?, ?, ?, ?, ?)", innCod_Suc, Rs.Fields("COD_PAGO").Value, Rs.Fields("TIPO_VENTA").Value, Rs.Fields("NRO_DOCU").Value, Rs.Fields("LITERAL").Value, Rs.Fields("MON_PAGO").Value)

                    Case "2"
                        TotCheq = TotCheq + Rs.Fields("MON_PAGO").Value
                        ' For cheques, the cheque number goes into MOTIVO and NOTA_CONS into
                        ' RECIBOS. Cards below store NRO_TARJ the same way.
                        EjecutaSql("Insert Into CAJA_1 (COD_SUC,Cod_Pago,TPO_VENT,NRO_DOCU,LITERAL,MON_PAGO,MOTIVO,RECIBOS) Values (?, ?, ?, ?, ?, ?, ?, ?)", innCod_Suc, Rs.Fields("COD_PAGO").Value, Rs.Fields("TIPO_VENTA").Value, Rs.Fields("NRO_DOCU").Value, Rs.Fields("LITERAL").Value, Rs.Fields("MON_PAGO").Value, Rs.Fields("NRO_CHEQ").Value, Rs.Fields("NOTA_CONS").Value)

                    Case "3"
                        TotTarj = TotTarj + Rs.Fields("MON_PAGO").Value
                        EjecutaSql("Insert Into CAJA_1 (COD_SUC,Cod_Pago,TPO_VENT,NRO_DOCU,LITERAL,MON_PAGO,MOTIVO,RECIBOS) Values (?, ?, ?, ?, ?, ?, ?, ?)", innCod_Suc, Rs.Fields("COD_PAGO").Value, Rs.Fields("TIPO_VENTA").Value, Rs.Fields("NRO_DOCU").Value, Rs.Fields("LITERAL").Value, Rs.Fields("MON_PAGO").Value, Rs.Fields("NRO_TARJ").Value, Rs.Fields("NOTA_CONS").Value)

                    Case "4"
                        totDivi = totDivi + Rs.Fields("MON_PAGO").Value
                        EjecutaSql("Insert Into CAJA_1 (COD_SUC,Cod_Pago,TPO_VENT,NRO_DOCU,LITERAL,MON_PAGO) Values (?, ?, ?, ?, ?, ?)", innCod_Suc, Rs.Fields("COD_PAGO").Value, Rs.Fields("TIPO_VENTA").Value, Rs.Fields("NRO_DOCU").Value, Rs.Fields("LITERAL").Value, Rs.Fields("MON_PAGO").Value)

                    Case "5"
                        TotNotCre = TotNotCre + Rs.Fields("MON_PAGO").Value

                    Case "6"
                        TotFond = TotFond + Rs.Fields("MON_PAGO").Value
                        EjecutaSql("Insert Into CAJA_1 (COD_SUC,Cod_Pago,TPO_VENT,NRO_DOCU,LITERAL,MON_PAGO,RECIBOS) Values (?, ?, ?, ?, ?, ?, ?)", innCod_Suc, Rs.Fields("COD_PAGO").Value, Rs.Fields("TIPO_VENTA").Value, Rs.Fields("NRO_DOCU").Value, Rs.Fields("LITERAL").Value, Rs.Fields("MON_PAGO").Value, Rs.Fields("NOTA_CONS").Value)

                    Case "11"
                        TotRet = TotRet + Rs.Fields("MON_PAGO").Value

                    Case "16"
                        ' Codes 16 and 17 both add to the same TotVeCr total.
                        TotVeCr = TotVeCr + Rs.Fields("MON_PAGO").Value

                    Case "17"
                        TotVeCr = TotVeCr + Rs.Fields("MON_PAGO").Value


                End Select

                'busca ultimo numero de abono
                If TPo_VENT = "OT" Then
                    ' For OT payments, the order's highest filled abono slot is used, checking
                    ' NRO_ABO5 down to NRO_ABO1. The smallest such number across the day's
                    ' payments is kept, with 0 meaning none found yet. For example, latest abonos
                    ' of 120 and 115 leave 115.
                    Rx.Open("SELECT *FROM SUORD WHERE NRO_ORDEN = '" & NumDocu & "'", Cn)
                    If Not Rx.EOF Then
                        If Not IsDBNull(Rx.Fields("NRO_ABO5").Value) Then
                            If Ult_NcP = 0 Then
                                Ult_NcP = Rx.Fields("NRO_ABO5").Value
                            End If
                            If Ult_NcP > Rx.Fields("NRO_ABO5").Value Then
                                Ult_NcP = Rx.Fields("NRO_ABO5").Value
                            End If
                        ElseIf Not IsDBNull(Rx.Fields("NRO_ABO4").Value) Then
                            If Ult_NcP = 0 Then
                                Ult_NcP = Rx.Fields("NRO_ABO4").Value
                            End If
                            If Ult_NcP > Rx.Fields("NRO_ABO4").Value Then
                                Ult_NcP = Rx.Fields("NRO_ABO4").Value
                            End If

                        ElseIf Not IsDBNull(Rx.Fields("NRO_ABO3").Value) Then
                            If Ult_NcP = 0 Then
                                Ult_NcP = Rx.Fields("NRO_ABO3").Value
                            End If
                            If Ult_NcP > Rx.Fields("NRO_ABO3").Value Then
                                Ult_NcP = Rx.Fields("NRO_ABO3").Value
                            End If

                        ElseIf Not IsDBNull(Rx.Fields("NRO_ABO2").Value) Then
                            If Ult_NcP = 0 Then
                                Ult_NcP = Rx.Fields("NRO_ABO2").Value
                            End If
                            If Ult_NcP > Rx.Fields("NRO_ABO2").Value Then
                                Ult_NcP = Rx.Fields("NRO_ABO2").Value
                            End If

                        ElseIf Not IsDBNull(Rx.Fields("NRO_ABO1").Value) Then
                            If Ult_NcP = 0 Then
                                Ult_NcP = Rx.Fields("NRO_ABO1").Value
                            End If
                            If Ult_NcP > Rx.Fields("NRO_ABO1").Value Then
                                Ult_NcP = Rx.Fields("NRO_ABO1").Value
                            End If

                        End If

                    End If
                    Rx.Close()

                End If

                Rs.MoveNext()

            Loop
            Rs.Close()

            'Busca ultima factura del dia
            Rs.Open("SELECT *FROM VENHIS WHERE FEC_FAC = '" & xFecCierre & "' ORDER BY NRO_FAC ASC", Cn)
            If Not Rs.EOF Then
                FacSist = Rs.Fields("NRO_FAC").Value
            End If
            Rs.Close()


            ' ULT_FACT and ULT_ABON come from this branch's CONTROL row. Both stay 0 when the row
            ' is missing.
            AbreSql(Rs, "SELECT *FROM CONTROL WHERE COD_SUC = ?", innCod_Suc)
            If Not Rs.EOF Then
                Ult_Fact = Rs.Fields("ULT_FACT").Value
            End If
            If Not Rs.EOF Then
                Ult_Abon = Rs.Fields("ULT_ABON").Value
            End If
            Rs.Close()


            ' For example, a lowest invoice of 1001 and ULT_FACT 1050 give the reference "1001 -
            ' 1050". The abono range is built the same way.
            LitNumero = Convert.ToString(FacSist) & " - " & Convert.ToString(Ult_Fact)
            LitAbonos = Convert.ToString(Ult_NcP) & " - " & Convert.ToString(Ult_Abon)

            ' The ? marks follow the column list. The code 5 total goes to Nc_Cance, the refund,
            ' cancellation and pending totals go to Nc_Reint, Nc_Anula and NC_Consu, and NC_Siste
            ' and Nc_Devol are fixed at '0'.
            EjecutaSql("Insert Into CAJA (cod_suc,Fec_Cier,Nom_Suc,Refere,Abonos,Tot_Efec,Tot_Cheq,Tot_Tarj,TOT_DIVI,Tot_VeCr,Tot_Fond,Nc_Cance,NC_Siste,Nc_Reint,Nc_Devol,Nc_Anula,NC_Consu,TOT_RETE,TOT_Depo) Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, '0', ?, '0', ?, ?, ?, ?)", innCod_Suc, FormatDateTime(xFecCierre, DateFormat.ShortDate), innNom_Suc, LitNumero, LitAbonos, TotEfec, TotCheq, TotTarj, totDivi, TotVeCr, TotFond, TotNotCre, cTot_NC_Reintegro, cTot_NC_Anulacion, cTot_NC_Pendiente, TotRet, TotDep)

        Catch ex As Exception

            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every COMISION row for the date into an emptied tmpCOMIC, with TOTAL set to the sum
    ''' of the five role amounts. Rows with status "D" have MON_CRED, each role amount and TOTAL
    ''' negated, so returns subtract when the report adds them up; MON_VEN is copied unchanged. For
    ''' example, a "D" row with ATENDIDO 3 and ENTREGADO 2 gets TOTAL -5.
    ''' </summary>
    Public Sub TotalizaComision()
        Dim TotTotal As Double

        Try

            Cn.Execute("DELETE FROM tmpCOMIC")

            Rc.Open("SELECT *FROM COMISION WHERE FEC_CAN = '" & xFecCierre & "'", Cn)
            Do While Not Rc.EOF

                If Rc.Fields("STATUS").Value = "D" Then
                    TotTotal = (Rc.Fields("ATENDIDO").Value + Rc.Fields("ENTREGADO").Value + Rc.Fields("EXAMEN").Value + Rc.Fields("VENTADIR").Value + Rc.Fields("GERENTE").Value) * -1

                    EjecutaSql("INSERT INTO tmpCOMIC (COD_SUC,COD_EMP,NOMBRE,COD_CAR,STATUS,NRO_FAC,NRO_ORDEN,MON_VEN,CON_VENT,MON_CRED,ATENDIDO,ENTREGADO,EXAMEN,VENTADIR,GERENTE,FEC_CAN,TIPO_SUC,TOTAL) Values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", Rc.Fields("COD_SUC").Value, Rc.Fields("COD_EMP").Value, Rc.Fields("NOMBRE").Value, Rc.Fields("COD_CAR").Value, Rc.Fields("STATUS").Value, Rc.Fields("NRO_FAC").Value, Rc.Fields("NRO_ORDEN").Value, Rc.Fields("MON_VEN").Value, Rc.Fields("CON_VENT").Value, Rc.Fields("MON_CRED").Value * -1, Rc.Fields("ATENDIDO").Value * -1, Rc.Fields("ENTREGADO").Value * -1, Rc.Fields("EXAMEN").Value * -1, Rc.Fields("VENTADIR").Value * -1, Rc.Fields("GERENTE").Value * -1, Rc.Fields("FEC_CAN").Value, Rc.Fields("TIPO_SUC").Value, TotTotal)
                Else
                    TotTotal = Rc.Fields("ATENDIDO").Value + Rc.Fields("ENTREGADO").Value + Rc.Fields("EXAMEN").Value + Rc.Fields("VENTADIR").Value + Rc.Fields("GERENTE").Value
                    EjecutaSql("INSERT INTO tmpCOMIC (COD_SUC,COD_EMP,NOMBRE,COD_CAR,STATUS,NRO_FAC,NRO_ORDEN,MON_VEN,CON_VENT,MON_CRED,ATENDIDO,ENTREGADO,EXAMEN,VENTADIR,GERENTE,FEC_CAN,TIPO_SUC,TOTAL) Values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", Rc.Fields("COD_SUC").Value, Rc.Fields("COD_EMP").Value, Rc.Fields("NOMBRE").Value, Rc.Fields("COD_CAR").Value, Rc.Fields("STATUS").Value, Rc.Fields("NRO_FAC").Value, Rc.Fields("NRO_ORDEN").Value, Rc.Fields("MON_VEN").Value, Rc.Fields("CON_VENT").Value, Rc.Fields("MON_CRED").Value, Rc.Fields("ATENDIDO").Value, Rc.Fields("ENTREGADO").Value, Rc.Fields("EXAMEN").Value, Rc.Fields("VENTADIR").Value, Rc.Fields("GERENTE").Value, Rc.Fields("FEC_CAN").Value, Rc.Fields("TIPO_SUC").Value, TotTotal)

                End If

                TotTotal = Nothing

                Rc.MoveNext()

            Loop
            Rc.Close()


        Catch ex As Exception

            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds VENTEMP from the day's VENHIS lines, adding up gross, discount, net, taxable,
    ''' exempt, tax and gross-with-tax per NRO_DOC, NRO_FAC, CONTROL and TRANSAC. Returns (251) are
    ''' added with negative signs. The status label is set before the Try, so the message is shown
    ''' even if the delete fails.
    ''' </summary>
    Public Sub AnaResumenDia()


        Label3.Text = "Procesando Análisis de Resumen"
        Application.DoEvents()


        Dim vpvpbruto, totdesc, totneto, grava, exent, impues, totiva As Double
        Dim NumDoc, Numfact, xtrans, ncontrol As Integer

        Try

            Cn.Execute("DELETE FROM VENTEMP")

            'Busca la venta de cada factura 
            Rc.Open("Select *FROM VENHIS WHERE FEC_FAC = '" & xFecCierre & "' ORDER BY TRANSAC ASC", Cn)
            ' With no sales, a row holding only FEC_FAC is inserted, so the day still has a row in
            ' VENTEMP.
            If Rc.EOF Then
                Cn.Execute("INSERT INTO VENTEMP (FEC_FAC) Values ('" & xFecCierre & "')")
            End If
            Do While Not Rc.EOF


                'redefine valores de variables numericas
                NumDoc = Rc.Fields("NRO_DOC").Value
                Numfact = Rc.Fields("NRO_FAC").Value
                ncontrol = Rc.Fields("CONTROL").Value


                xtrans = Rc.Fields("TRANSAC").Value
                vpvpbruto = Rc.Fields("PVP_BRUTO").Value
                totdesc = Rc.Fields("B_DESC").Value
                ' For example, a gross of 200 with a discount of 20 gives a net of 180. A nonzero
                ' P_IMPUESTO puts the 180 in the taxable total, and a zero rate puts it in the
                ' exempt total. The reset at the end of the loop leaves the other one at 0.
                totneto = vpvpbruto - totdesc
                If Not Rc.Fields("P_IMPUESTO").Value = 0 Then
                    grava = totneto
                End If
                If Rc.Fields("P_IMPUESTO").Value = 0 Then
                    exent = totneto
                End If

                totiva = Rc.Fields("B_IMPUESTO").Value
                ' impues takes PVP_NETO, the price with tax included, and not the tax amount.
                impues = Rc.Fields("PVP_NETO").Value

                If xtrans = 251 Then   'buscar dato de devoluciones
                    vpvpbruto = vpvpbruto * -1
                    totdesc = totdesc * -1
                    totneto = totneto * -1
                    grava = grava * -1
                    exent = exent * -1
                    totiva = totiva * -1
                    impues = impues * -1
                End If

                Rs.Open("SELECT *FROM VENTEMP WHERE NRO_DOC = '" & NumDoc & "' AND NRO_FAC = '" & Numfact & "' AND CONTROL = '" & ncontrol & "' AND TRANSAC = '" & xtrans & "'", Cn)

                ' A zero row is inserted for a new key and then read back, so the first line and
                ' later lines for the same key take the same adding path.
                If Rs.EOF Then
                    Cn.Execute("INSERT INTO VENTEMP (NRO_DOC,NRO_FAC,CONTROL,TRANSAC,FEC_FAC,PVP_BRUTO,B_DESC,TOTAL_NETO,GRAVABLE,EXENTO,B_IMPUESTO,PVP_NETO) Values ('" & NumDoc & "','" & Numfact & "','" & ncontrol & "','" & xtrans & "','" & xFecCierre & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "')")
                End If
                Rs.Close()


                'busca si la transaccion se generó en el dia de la fecha
                Rs.Open("SELECT *FROM VENTEMP WHERE NRO_DOC = '" & NumDoc & "' AND NRO_FAC = '" & Numfact & "' AND CONTROL = '" & ncontrol & "' AND TRANSAC = '" & xtrans & "'", Cn)

                If Not Rs.EOF Then
                    vpvpbruto = vpvpbruto + Rs.Fields("PVP_BRUTO").Value
                    totdesc = totdesc + Rs.Fields("B_DESC").Value
                    totneto = totneto + Rs.Fields("TOTAL_NETO").Value
                    grava = grava + Rs.Fields("GRAVABLE").Value
                    exent = exent + Rs.Fields("EXENTO").Value
                    totiva = totiva + Rs.Fields("B_IMPUESTO").Value
                    impues = impues + Rs.Fields("PVP_NETO").Value

                    Cn.Execute("UPDATE VENTEMP SET PVP_BRUTO = '" & vpvpbruto & "', B_DESC = '" & totdesc & "', TOTAL_NETO = '" & totneto & "', GRAVABLE = '" & grava & "', EXENTO = '" & exent & "', B_IMPUESTO = '" & totiva & "', PVP_NETO = '" & impues & "' WHERE NRO_DOC = '" & NumDoc & "' AND NRO_FAC = '" & Numfact & "' AND CONTROL = '" & ncontrol & "' AND TRANSAC = '" & xtrans & "' ")

                End If
                Rs.Close()

                ' Resetting to 0 keeps a taxable or exempt amount from one line from carrying into
                ' the next.
                vpvpbruto = Nothing
                totdesc = Nothing
                totneto = Nothing
                grava = Nothing
                exent = Nothing
                totiva = Nothing
                impues = Nothing

                Rc.MoveNext()
            Loop
            Rc.Close()


        Catch ex As Exception

            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the close. Both buttons are disabled while it works and re-enabled on every exit path.
    ''' If PAGOS already has FECHREG on this date, Proceso is True, Actualiza and ActComision are
    ''' skipped, and the reports are rebuilt from data already stored.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        btImprimir.Enabled = False
        btSalir.Enabled = False
        Dim Proceso As Boolean
        Try

            ' Converting through ShortDate text drops the picker's time part, so comparisons
            ' against stored dates use the day only.
            xFecCierre = FormatDateTime(DateTimePicker1.Value, DateFormat.ShortDate)

            'verifica si existe ventas en pagos pendiente por pagos
            Proceso = False
            Valid_Cier = False
            ' This check is not limited to the chosen date, so an unpaid row from any day blocks
            ' the close.
            Rs.Open("SELECT *FROM PAGOS WHERE FEC_PAGO IS NULL", Cn)
            If Not Rs.EOF Then
                MsgBox("Existen ventas pendientes por pagos, no se actualizaron los registros.", MsgBoxStyle.Information)
                Valid_Cier = True
                btImprimir.Enabled = True
                btSalir.Enabled = True
            End If
            Rs.Close()

            ' Busca si ya existe un proceso de cierre realizado
            Rs.Open("SELECT *FROM PAGOS WHERE FECHREG = '" & xFecCierre & "'", Cn)
            If Not Rs.EOF Then
                MsgBox("Cierre fue procesado con anterioridad, se genera copia.", MsgBoxStyle.Information)
                Proceso = True
            End If
            Rs.Close()

            ' When the close is blocked, the buttons come back and the work tables are dropped and
            ' created again.
            If Valid_Cier = False Then

                Label3.Text = "Favor Espere... Procesando analisis de día"
                Application.DoEvents()


                ' Actualiza runs before Bus_NC because it zeroes expired credit note balances that
                ' Bus_NC would otherwise count as pending.
                If Proceso = False Then
                    Actualiza()
                End If
                ' Búsqueda de NCredito reportada en Cuadre
                Bus_NC()



                ' RepIngreso has to follow Bus_NC, since it writes the cTot_NC_* values into CAJA.
                RepIngreso()
                ' encabezado de reportes

                If Proceso = False Then
                    Label3.Text = "Favor Espere... Procesando Cuadre de comisión"
                    Application.DoEvents()
                    ' ActComision fills COMISION, which TotalizaComision copies next. On a repeat
                    ' close, the copy uses the rows written by the earlier run.
                    ActComision()
                End If

                ' sumarizando por ventas directas
                TotalizaComision()


                ' rpCuadreCaja is shown after CAJA, CAJA_1 and tmpCOMIC are filled, with the
                ' closing date put in its txtFecCierre box.
                With rpCuadreCaja
                    .txtFecCierre.Text = xFecCierre
                    .Show()
                End With


                'rutina para analisis de dia
                AnaResumenDia()

                ' AnaResumenDia has just filled VENTEMP for the date, and this report gets the
                ' date and the COD_SUC value.
                With rpAnalVtaDia
                    .txtFecCierre.Text = xFecCierre
                    .txtCodSuc.Text = innCod_Suc
                    .Show()
                End With

                Label3.Text = Nothing

                btImprimir.Enabled = True
                btSalir.Enabled = True

                ' Writes an audit row with the form caption as PROCESO, the current date and time
                ' as text, and the user code and name joined by a dash.
                EjecutaSql("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO NUEVO','Reporte',null,null,null,null,null,null, ?, ?, ?)", Me.Text, Today.ToShortDateString(), TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu)

            Else

                btImprimir.Enabled = True
                btSalir.Enabled = True
                salir()
                ArchTemp()

            End If
        Catch ex As Exception

            ' On any error, the buttons come back and the message is shown. Tables already written
            ' by earlier steps keep their contents.
            btImprimir.Enabled = True
            btSalir.Enabled = True
            MessageBox.Show(Err.Description)
        End Try


    End Sub

    ''' <summary>
    ''' Closing the form drops the work tables. The Escape key and Salir also call salir before
    ''' Close, so it runs twice on those paths; the second DROPs fail inside their Try blocks and
    ''' VENTEMP is emptied again.
    ''' </summary>
    Private Sub frmCuadreCaja_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        salir()

    End Sub

    Private Sub frmCuadreCaja_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape does the same as the Salir button.
        If e.KeyCode = Keys.Escape Then
            salir()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The work tables are created on load so RepIngreso and TotalizaComision find them on the
    ''' first click. ProgressBar1 is hidden and is not shown anywhere else in this form.
    ''' </summary>
    Private Sub frmCuadreCaja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        StaRecorset()
        ProgressBar1.Visible = False
        Label3.Text = Nothing

        ConectADO()

        ArchTemp()             ' Crea Tablas temporales para informes

    End Sub

    ''' <summary>
    ''' Drops the work tables and empties VENTEMP before closing the form.
    ''' </summary>
    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        salir()
        Me.Close()

    End Sub
End Class
