''' <summary>
''' Builds the data for three sales reports in per-user work tables, then opens the matching report
''' dialog. The print button first creates the work tables Cab_Arti plus CostoVe1 or VENTAPRO if
''' they are missing. Actualiza_Venta or Actualiza_VenTpoTras then deletes the current user's rows
''' and refills them from Venhis or Vencom. The rows come either from a date range (Ord_1 = 1) or
''' from a month and year typed in Text2 (Ord_1 = 2). Ord_1, Ord_2 and the visibility of Panel5 are
''' set by the radio-button and combo handlers and read later by the fill routines, so those choices
''' must be made before printing. Parameterised statements go through AbrirConParametros and
''' EjecutarConParametros, and closing the form drops the three work tables.
''' </summary>
Public Class frmListadoDetalleVentas

    ''' <summary>
    ''' Period filter read by both fill routines: 1 uses DateTimePicker1 to DateTimePicker2, 2 uses
    ''' the month and year typed in Text2; set by Limpiar and the first two radio buttons and stored
    ''' in Cab_Arti.Orden.
    ''' </summary>
    Private Ord_1 As Integer
    ''' <summary>
    ''' Grouping for VENTAPRO rows, set by Combo1: 1 transaction type, 2 product type, 3 seller
    ''' (Cod_Emp), 4 delivery (Cod_opt); any other value leaves Grupo_Ord untouched per row.
    ''' </summary>
    Private Ord_2 As Integer
    Private Ord_3 As Integer
    ''' <summary>
    ''' Grupo_Ord is a field and is only overwritten when the grouping lookup finds a row, so a row
    ''' whose lookup comes back empty carries the label of the previous row into VENTAPRO.
    ''' </summary>
    Private Per_Year, Per_Month, Grupo_Ord As String
    Private TpoProd As Integer
    ''' <summary>
    ''' Employee code of the current Vencom row, filled only when Ord_2 is 3 or 4; with other
    ''' groupings it keeps its last value, and the delivery filter compares it with TextBox1.
    ''' </summary>
    Private CoEmple As String
    ''' <summary>
    ''' Casa_Loc is set from Combo7's category and Usuario from the employee found by busLogin.
    ''' </summary>
    Private Casa_Loc, Usuario As String

    ''' <summary>
    ''' Opens r from a command whose ? markers are bound by position, in the order of valores, each
    ''' as an input adVarWChar. Callers also pass Integer values such as NDoc; these turn into text
    ''' when passed, so 1234 is sent as "1234" and the server converts it back when comparing.
    ''' </summary>
    Private Sub AbrirConParametros(ByVal r As ADODB.Recordset, ByVal sql As String, ByVal ParamArray valores() As String)
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = cn
        cmd.CommandText = sql
        For Each valor As String In valores
            ' Len of an empty string is 0, and a zero-size variable-length parameter is refused,
            ' so the size is raised to 1; an empty value is still sent as an empty string.
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(valor)), valor))
        Next
        ' ADO refuses to open a recordset that is already open, which is why every caller closes r
        ' after reading it and before the next call with the same object.
        r.Open(cmd)
    End Sub

    ''' <summary>
    ''' Runs an action statement with the same positional binding as AbrirConParametros, but takes
    ''' Object so Doubles, Integers and raw field values can be passed directly.
    ''' </summary>
    Private Sub EjecutarConParametros(ByVal sql As String, ByVal ParamArray valores() As Object)
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = cn
        cmd.CommandText = sql
        For Each valor As Object In valores
            ' Nothing and DBNull both become an empty string, so a null field reaches the database
            ' as '' and not as SQL NULL; numbers go through CStr, which uses the current culture's
            ' decimal separator.
            Dim texto As String = If(valor Is Nothing OrElse IsDBNull(valor), "", CStr(valor))
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(texto)), texto))
        Next
        cmd.Execute()
    End Sub

    ''' <summary>
    ''' Creates the work tables the reports read: Cab_Arti always, CostoVe1 for the cost and history
    ''' views, VENTAPRO for the transaction view. Each CREATE sits in its own empty Catch, so when a
    ''' table already exists, as on a second print in the same session, the error is ignored and the
    ''' table is reused; the fill routines then delete only the current user's rows.
    ''' </summary>
    Public Sub ArchTemporal()

        Try
            cn.Execute("CREATE TABLE Cab_Arti (Cod_Suc NVARCHAR(05) ,Rif_Suc VARCHAR(15) ,Cod_Usu nVARCHAR(05) ,Nom_Suc VARCHAR(100) ," & _
                        "Desde VARCHAR(10) ,HASTA VARCHAR(10) ,Des_Arti VARCHAR(35) ,Cod_Arti VARCHAR(7) ,Comp_Exen float , " & _
                        "Comp_Adic float , Comp_Redu float , Comp_Gene float , Comp_Rete float , Can_Exis float , Can_Rese float , Orden float )")
        Catch ex As Exception

        End Try

        ' The choice follows the exact text in cmbPresenta; any other text creates only Cab_Arti.
        If cmbPresenta.Text = "Costo de Venta" Or cmbPresenta.Text = "Historico de Venta" Then
            Try
                cn.Execute("CREATE TABLE CostoVe1 (Cod_Suc NVARCHAR(05) ,Empleado NVARCHAR(100) ,Cod_Usu NVARCHAR(05) ," & _
                            "Ref_Nro float ,Fac_Nro float ,Con_Nro VARCHAR(50) ,Cod_arti VARCHAR(7) ,Des_Arti VARCHAR(250) ," & _
                            "Can_Arti FLOAT ,Bru_Arti FLOAT ,Dec_Arti FLOAT ,Net_Arti FLOAT ,Imp_Arti FLOAT ,Cos_Arti FLOAT , " & _
                            "Fecha smalldatetime ,HORA VARCHAR(14) ,IMPU_IGTF FLOAT ,IGTF FLOAT ,Tpo_Prod Float ,Trans float )")
            Catch ex As Exception

            End Try
        ElseIf cmbPresenta.Text = "Detalle de ventas por transacción" Then
            Try
                cn.Execute("CREATE TABLE VENTAPRO (Cod_Suc NVARCHAR(05) ,Cod_Usu nvarchar(5) ,Grupo VARCHAR(50) ,Cod_Emp nvarchar(5) ," & _
                            "Fecha Smalldatetime ,Nro_Fac varchar(15) ,Nro_Doc varchar(7) ,Control varchar(15) ,Cliente varchar(200) ," & _
                            "Cedula varchar(14) ,Transac Float ,Cod_Arti VARCHAR(15) ,Des_Arti VARCHAR(250) ,Can_Arti Float ,Bru_Arti Float ," & _
                            "Pde_Arti Float ,Bde_Arti Float ,PIm_Arti Float ,BIm_Arti Float ,P_Rete Float ," & _
                            "N_Rete nvarchar(15) ,Net_Arti float )")

            Catch ex As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Fills Cab_Arti and CostoVe1 for the two Venhis views. "Historico de Venta" folds the lines
    ''' of each invoice/document pair into one CostoVe1 row with summed amounts. "Costo de Venta"
    ''' copies every Venhis line as its own row. In both views, transaction 251 rows are stored with
    ''' negated amounts so that sums in the report subtract them.
    ''' </summary>
    Public Sub Actualiza_Venta()

        Dim Precio_Neto, Precio_Descuento, Precio_Bruto, Desc, BaseDesc, BaseImp, Impu, ConsImpu, nImpuesto As Double
        Dim Fec, Hor, Contr, Nom_Cli, Emple As String
        Dim NFac, Trans, NDoc As Integer

        If cmbPresenta.Text = "Historico de Venta" Then
            Try
                ' Only the current user's rows are removed, so several users can share the same
                ' work tables.
                cn.Execute("Delete From Cab_Arti where cod_usu = '" & innCod_Usu & "'")
                cn.Execute("Delete From CostoVe1 where cod_usu = '" & innCod_Usu & "'")
                If Ord_1 = 1 Then
                    ' With Ord_1 = 1, nMes and nAnio hold the from and to dates, which the header
                    ' stores as Desde and Hasta.
                    nMes = DateTimePicker1.Value
                    nAnio = DateTimePicker2.Value
                    rs.Open("Select *From Venhis Where Fec_Fac >= '" & DateTimePicker1.Value & "' and Fec_Fac <= '" & DateTimePicker2.Value & "' order by Nro_Fac asc", cn)
                ElseIf Ord_1 = 2 Then
                    ' Characters 1 to 2 of Text2 are taken as the month and everything from
                    ' character 4 as the year, so one separator is expected at position 3.
                    nMes = Mid(Text2.Text, 1, 2)
                    nAnio = Mid(Text2.Text, 4, 8)
                    AbrirConParametros(rs, "Select *From Venhis Where DatePart(Month,Fec_Fac) = ? and DatePart(Year,Fec_Fac) = ? order by Nro_Fac asc", nMes, nAnio)
                End If
                ' The header row is written before the detail loop and carries Ord_1 as Orden, so
                ' the report can tell whether Desde/Hasta are dates or month/year.
                EjecutarConParametros("Insert Into Cab_Arti (Cod_Usu,Cod_suc,Rif_Suc,Nom_Suc,Desde,Hasta,Orden) Values (?, ?, ?, ?, ?, ?, ?)", _
                            innCod_Usu, innCod_Suc, innRif_Suc, innNom_Suc, nMes, nAnio, Ord_1)
                Do While Not rs.EOF
                    ' Reset on each row because only one of Precio_Neto and Precio_Bruto is
                    ' assigned below, depending on the tax percentage.
                    Precio_Bruto = 0 : Precio_Neto = 0 : BaseImp = 0 : Desc = 0 : BaseDesc = 0
                    Fec = rs.Fields("fec_fac").Value
                    If Not IsDBNull(rs.Fields("hor_fec").Value) Then
                        Hor = rs.Fields("hor_fec").Value
                    Else
                        ' A null time ends up as an empty string in the Hora column, through
                        ' EjecutarConParametros.
                        Hor = Nothing
                    End If
                    NDoc = rs.Fields("nro_doc").Value
                    NFac = rs.Fields("nro_fac").Value
                    Contr = rs.Fields("control").Value
                    Emple = rs.Fields("cod_emp").Value

                    ' If no EMPL row matches, Emple stays as the bare code; otherwise it becomes
                    ' code-name.
                    AbrirConParametros(rx, "SELECT *FROM EMPL WHERE COD_EMP = ?", Emple)
                    If Not rx.EOF Then
                        Emple = Emple & "-" & rx.Fields("nombre").Value
                    End If
                    rx.Close()

                    Nom_Cli = rs.Fields("CEDULA").Value & " " & rs.Fields("NOM_CLIE").Value
                    ' The tax values for the document come from HISIGTF; a missing row stores 0 in
                    ' both IGTF columns.
                    AbrirConParametros(rx, "SELECT *FROM HISIGTF WHERE NRO_DOC = ?", NDoc)
                    If Not rx.EOF Then
                        Impu = rx.Fields("P_IGTF").Value
                        ConsImpu = rx.Fields("B_IGTF").Value
                    Else
                        Impu = 0
                        ConsImpu = 0
                    End If
                    rx.Close()
                    Precio_Descuento = rs.Fields("p_desc").Value
                    nImpuesto = rs.Fields("p_impuesto").Value
                    ' Taxed lines put pvp_bruto in Precio_Neto, which goes to Cos_Arti, together
                    ' with the tax base. Untaxed lines put it in Precio_Bruto, which goes to
                    ' Bru_Arti. A taxed line of 100 therefore gives Cos_Arti 100 and Bru_Arti 0.
                    If nImpuesto <> 0 Then
                        Precio_Neto = rs.Fields("pvp_bruto").Value
                        BaseImp = rs.Fields("b_impuesto").Value
                    ElseIf nImpuesto = 0 Then
                        Precio_Bruto = rs.Fields("pvp_bruto").Value
                    End If
                    ' Desc holds pvp_neto (stored in Net_Arti) and BaseDesc holds b_desc (stored
                    ' in Dec_Arti).
                    Desc = rs.Fields("pvp_neto").Value
                    BaseDesc = rs.Fields("b_desc").Value
                    Trans = rs.Fields("TRANSAC").Value
                    ' Returns (251) negate every amount except the two IGTF values, which are
                    ' stored as read.
                    If rs.Fields("TRANSAC").Value = 251 Then
                        Precio_Neto = Precio_Neto * -1 : BaseImp = BaseImp * -1 : Precio_Bruto = Precio_Bruto * -1 : Desc = Desc * -1 : BaseDesc = BaseDesc * -1
                    End If
                    ' With Tpo_Imp "F", the control field becomes the invoice number. NFac is an
                    ' Integer, so a non-numeric control value raises an error that ends in the
                    ' Catch below.
                    If Tpo_Imp = "F" Then
                        NFac = rs.Fields("control").Value
                        Contr = SerialImpfi
                    End If

                    ' The first line of a user/invoice/document combination is inserted and later
                    ' lines are added onto it. Two taxed lines of 100 and 50 first insert Cos_Arti
                    ' 100, then read it back and update it to 150. The date, time, employee and
                    ' IGTF values stay those of the first line.
                    AbrirConParametros(rx, "SELECT *FROM CostoVe1 WHERE fac_nro = ? and ref_nro = ? and cod_usu = ?", NFac, NDoc, innCod_Usu)
                    If rx.EOF Then
                        ' Cod_Arti and Can_Arti are written as NULL, Des_Arti receives the
                        ' customer's id plus name, and Tpo_Prod receives the tax percentage.
                        EjecutarConParametros("Insert Into CostoVe1 (Cod_Usu,Empleado,Cod_suc,Fac_Nro,Ref_Nro,Con_nro,Cod_Arti,Des_Arti," & _
                                    "Can_Arti,Bru_Arti,Dec_Arti,Net_Arti,Imp_Arti,Cos_Arti,Fecha,Hora,Impu_igtf,igtf,Trans,Tpo_Prod) Values (?, ?, " & _
                                    "?, ?, ?, ?, null, ?,null, " & _
                                    "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                                    innCod_Usu, Emple, innCod_Suc, NFac, NDoc, Contr, Nom_Cli, _
                                    Precio_Bruto, BaseDesc, Desc, BaseImp, Precio_Neto, Fec, Hor, Impu, ConsImpu, Trans, nImpuesto)

                    ElseIf Not rx.EOF Then
                        ' Each running total is the current line's value plus what is already
                        ' stored, after the 251 sign flip, so returns reduce the stored sum.
                        Precio_Neto = Precio_Neto + rx.Fields("Cos_Arti").Value
                        Precio_Bruto = Precio_Bruto + rx.Fields("bru_arti").Value
                        BaseImp = BaseImp + rx.Fields("Imp_Arti").Value
                        BaseDesc = BaseDesc + rx.Fields("Dec_Arti").Value
                        Desc = Desc + rx.Fields("Net_Arti").Value
                        EjecutarConParametros("Update CostoVe1 set bru_arti = ?, Cos_Arti = ?, dec_arti = ?, net_arti = ?, imp_arti = ? WHERE fac_nro = ? and ref_nro = ? and cod_usu = ?", _
                                    Precio_Bruto, Precio_Neto, BaseDesc, Desc, BaseImp, NFac, NDoc, innCod_Usu)

                    End If
                    ' rx is closed on both branches so the next iteration can reopen it through
                    ' AbrirConParametros.
                    rx.Close()
                    rs.MoveNext()
                Loop
                rs.Close()

            Catch ex As Exception
                ' Any error shows the message and closes whichever recordsets are still open so
                ' the next report can reopen them; rows already written stay in the work tables.
                MessageBox.Show(Err.Description)
                If rx.State <> ADODB.ObjectStateEnum.adStateClosed Then rx.Close()
                If rs.State <> ADODB.ObjectStateEnum.adStateClosed Then rs.Close()
            End Try

        ElseIf cmbPresenta.Text = "Costo de Venta" Then
            Try
                ' Clears the same user rows as the history view, because both views share
                ' CostoVe1.
                cn.Execute("Delete From Cab_Arti where cod_usu = '" & innCod_Usu & "'")
                cn.Execute("Delete From CostoVe1 where cod_usu = '" & innCod_Usu & "'")

                If Ord_1 = 1 Then
                    nMes = DateTimePicker1.Value
                    nAnio = DateTimePicker2.Value
                    rs.Open("Select *From Venhis Where Fec_Fac >= '" & DateTimePicker1.Value & "' and Fec_Fac <= '" & DateTimePicker2.Value & "' order by Nro_Fac asc", cn)
                ElseIf Ord_1 = 2 Then
                    nMes = Mid(Text2.Text, 1, 2)
                    nAnio = Mid(Text2.Text, 4, 8)
                    AbrirConParametros(rs, "Select *From Venhis Where DatePart(Month,Fec_Fac) = ? and DatePart(Year,Fec_Fac) = ? order by Nro_Fac asc", nMes, nAnio)
                End If
                EjecutarConParametros("Insert Into Cab_Arti (Cod_Usu,Cod_suc,Rif_Suc,Nom_Suc,Desde,Hasta,Orden) Values (?, ?, ?, ?, ?, ?, ?)", _
                            innCod_Usu, innCod_Suc, innRif_Suc, innNom_Suc, nMes, nAnio, Ord_1)
                Do While Not rs.EOF

                    ' Returns negate quantity, gross, discount base, net, tax base and cost.
                    ' Ref_Nro receives NRO_FAC, Fac_Nro receives Control, and Tpo_Prod receives
                    ' the product type.
                    If rs.Fields("TRANSAC").Value = 251 Then
                        EjecutarConParametros("Insert Into CostoVe1 (Cod_Usu,Cod_suc,Ref_Nro,Fac_Nro,Cod_Arti,Des_Arti," & _
                                    "Can_Arti,Bru_Arti,Dec_Arti,Net_Arti,Imp_Arti,Cos_Arti,Fecha,Trans,Tpo_Prod) Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                                    innCod_Usu, innCod_Suc, rs.Fields("NRO_FAC").Value, rs.Fields("Control").Value, rs.Fields("Cod_Arti").Value, rs.Fields("Des_Arti").Value, _
                                    rs.Fields("Can_Arti").Value * -1, rs.Fields("Pvp_Bruto").Value * -1, rs.Fields("B_Desc").Value * -1, rs.Fields("Pvp_Neto").Value * -1, rs.Fields("B_Impuesto").Value * -1, rs.Fields("Cos_Arti").Value * -1, rs.Fields("Fec_Fac").Value, rs.Fields("TRANSAC").Value, rs.Fields("Tipo_Pro").Value)
                    Else
                        EjecutarConParametros("Insert Into CostoVe1 (Cod_Usu,Cod_suc,Ref_Nro,Fac_Nro,Cod_Arti,Des_Arti," & _
                                    "Can_Arti,Bru_Arti,Dec_Arti,Net_Arti,Imp_Arti,Cos_Arti,Fecha,Trans,Tpo_Prod) Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                                    innCod_Usu, innCod_Suc, rs.Fields("NRO_FAC").Value, rs.Fields("Control").Value, rs.Fields("Cod_Arti").Value, rs.Fields("Des_Arti").Value, _
                                    rs.Fields("Can_Arti").Value, rs.Fields("Pvp_Bruto").Value, rs.Fields("B_Desc").Value, rs.Fields("Pvp_Neto").Value, rs.Fields("B_Impuesto").Value, rs.Fields("Cos_Arti").Value, rs.Fields("Fec_Fac").Value, rs.Fields("TRANSAC").Value, rs.Fields("Tipo_Pro").Value)

                    End If
                    rs.MoveNext()
                Loop
                rs.Close()
            Catch ex As Exception
                ' Only the message is shown here; rows inserted before the failure remain.
                MessageBox.Show(Err.Description)
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Fills VENTAPRO with one row per Vencom line. Each row gets a group label chosen by Ord_2.
    ''' Its prices are re-read from the detail table of its transaction type and tagged with a
    ''' currency symbol. Net amounts are totalled per currency into the Cab_Arti header written at
    ''' the end. There is no error handling here, so any failure goes back to btImprimir_Click.
    ''' </summary>
    Public Sub Actualiza_VenTpoTras()

        Dim NumRet, CodArti, Simb_Mon As String
        Dim ExisteArti As Boolean
        Dim PrecioBru, DescEmp, Impu, BaseDesc, BaseImp, PrecioNeto, Balance_Emp, Balance_IGTF As Double
        Dim RsF As ADODB.Recordset
        Dim NumTrans As Integer

        cn.Execute("Delete From Cab_Arti where cod_usu = '" & innCod_Usu & "'")
        cn.Execute("Delete From VENTAPRO where cod_usu = '" & innCod_Usu & "'")
        NumRet = Nothing : Simb_Mon = Nothing
        If Ord_1 = 1 Then
            nMes = DateTimePicker1.Value
            nAnio = DateTimePicker2.Value
            ' ComboBox1 splits by P_RETE: null rows are invoices, non-null rows are notes. rs is
            ' opened only when the text is one of the three listed.
            If ComboBox1.Text = "Todas las salidas" Then
                rs.Open("Select *From Vencom Where Fec_Fac >= '" & DateTimePicker1.Value & "' and Fec_Fac <= '" & DateTimePicker2.Value & "' order by Nro_Fac asc", cn)
            ElseIf ComboBox1.Text = "Salidas por facturas" Then
                rs.Open("Select *From Vencom Where Fec_Fac >= '" & DateTimePicker1.Value & "' and Fec_Fac <= '" & DateTimePicker2.Value & "' and P_RETE IS NULL order by Nro_Fac asc", cn)
            ElseIf ComboBox1.Text = "Salidas por notas" Then
                rs.Open("Select *From Vencom Where Fec_Fac >= '" & DateTimePicker1.Value & "' and Fec_Fac <= '" & DateTimePicker2.Value & "'  and P_RETE IS NOT NULL order by Nro_Fac asc", cn)
            End If
        ElseIf Ord_1 = 2 Then
            nMes = Mid(Text2.Text, 1, 2)
            nAnio = Mid(Text2.Text, 4, 8)
            If ComboBox1.Text = "Todas las salidas" Then
                AbrirConParametros(rs, "Select *From Vencom Where DatePart(Month,Fec_Fac) = ? and DatePart(Year,Fec_Fac) = ? order by Nro_Fac asc", nMes, nAnio)
            ElseIf ComboBox1.Text = "Salidas por facturas" Then
                AbrirConParametros(rs, "Select *From Vencom Where DatePart(Month,Fec_Fac) = ? and DatePart(Year,Fec_Fac) = ? and P_RETE IS NULL order by Nro_Fac asc", nMes, nAnio)
            ElseIf ComboBox1.Text = "Salidas por notas" Then
                AbrirConParametros(rs, "Select *From Vencom Where DatePart(Month,Fec_Fac) = ? and DatePart(Year,Fec_Fac) = ? and P_RETE IS NOT NULL  order by Nro_Fac asc", nMes, nAnio)
            End If
        End If

        Do While Not rs.EOF
            ExisteArti = False
            ' Amounts and the currency are reset for each line, while Balance_IGTF and Balance_Emp
            ' start at 0 and keep growing across the whole loop.
            PrecioBru = 0 : DescEmp = 0 : BaseDesc = 0 : Impu = 0 : BaseImp = 0 : PrecioNeto = 0 : Simb_Mon = Nothing
            NumTrans = rs.Fields("NRO_DOC").Value : CodArti = rs.Fields("COD_ARTI").Value
            If Ord_2 = 1 Then
                If rs.Fields("TRANSAC").Value = 201 Then
                    Grupo_Ord = "Transacción ...   VENTA DIRECTA"
                ElseIf rs.Fields("TRANSAC").Value = 211 Then
                    Grupo_Ord = "Transacción ...   VENTA POR PEDIDOS"
                ElseIf rs.Fields("TRANSAC").Value = 251 Then
                    Grupo_Ord = "Transacción ...   N/C DEVOLUCION VENTA"
                End If
            ElseIf Ord_2 = 2 Then
                TpoProd = rs.Fields("Tipo_Pro").Value
                ' Product-type grouping uses TipoPro's description as the label.
                AbrirConParametros(rc, "Select *From TipoPro Where Tipo_Pro = ?", TpoProd)
                If Not rc.EOF Then
                    Grupo_Ord = rc.Fields("Descripcio").Value
                End If
                rc.Close()
            ElseIf Ord_2 = 3 Then
                CoEmple = rs.Fields("Cod_Emp").Value
                ' Only active employees (STATUS 'A') give a label, as code followed by name.
                AbrirConParametros(rc, "Select *From EMPL Where Cod_Emp = ? and STATUS = 'A'", CoEmple)
                If Not rc.EOF Then
                    Grupo_Ord = rc.Fields("Cod_Emp").Value & " " & rc.Fields("Nombre").Value

                End If
                rc.Close()
            ElseIf Ord_2 = 4 Then
                CoEmple = rs.Fields("Cod_opt").Value
                AbrirConParametros(rc, "Select *From EMPL Where Cod_Emp = ? and STATUS = 'A'", CoEmple)
                If Not rc.EOF Then
                    Grupo_Ord = rc.Fields("Cod_Emp").Value & " " & rc.Fields("Nombre").Value

                End If
                rc.Close()
            End If

            ' NumRet is "N" when P_RETE has a value and "F" when it is null, the same split
            ' ComboBox1 filters on; it is stored in N_Rete.
            If Not IsDBNull(rs.Fields("P_RETE").Value) Then
                NumRet = "N"
            ElseIf IsDBNull(rs.Fields("P_RETE").Value) Then
                NumRet = "F"
            End If

            ' RsF and rc refer to the same recordset object, so opening RsF opens rc, and closing
            ' RsF below leaves rc closed for its later reuse.
            RsF = rc
            ' The prices come from the detail table of the transaction type, matched on NRO_DOC
            ' and the article: 201 reads SUFAC_1, 211 reads SUORD_1, 251 reads SUNOC_1. Rows of
            ' any other type open nothing, so RsF.EOF needs one of these three codes.
            If rs.Fields("TRANSAC").Value = 201 Then
                AbrirConParametros(RsF, "Select *From SUFAC_1 Where NRO_FAC = ? and Cod_Arti = ?", NumTrans, CodArti)
            End If
            If rs.Fields("TRANSAC").Value = 211 Then
                AbrirConParametros(RsF, "Select *From SUORD_1 Where NRO_ORDEN = ? and Cod_Arti = ?", NumTrans, CodArti)
            End If
            If rs.Fields("TRANSAC").Value = 251 Then
                AbrirConParametros(RsF, "Select *From SUNOC_1 Where NRO_NOTA = ? and Cod_Arti = ?", NumTrans, CodArti)
            End If

            ' Null detail fields keep the 0 set at the start of the row.
            If Not RsF.EOF Then
                If Not IsDBNull(RsF.Fields("PVP_BRUTO").Value) Then
                    PrecioBru = RsF.Fields("PVP_BRUTO").Value
                End If
                If Not IsDBNull(RsF.Fields("P_DESC").Value) Then
                    DescEmp = RsF.Fields("P_DESC").Value
                End If
                If Not IsDBNull(RsF.Fields("B_DESC").Value) Then
                    BaseDesc = RsF.Fields("B_DESC").Value
                End If
                If Not IsDBNull(RsF.Fields("P_IMPUESTO").Value) Then
                    Impu = RsF.Fields("P_IMPUESTO").Value
                End If
                If Not IsDBNull(RsF.Fields("B_IMPUESTO").Value) Then
                    BaseImp = RsF.Fields("B_IMPUESTO").Value
                End If
                If Not IsDBNull(RsF.Fields("PVP_NETO").Value) Then
                    PrecioNeto = RsF.Fields("PVP_NETO").Value
                End If
                If Not IsDBNull(RsF.Fields("TIPO_DIVI").Value) Then
                    Simb_Mon = RsF.Fields("TIPO_DIVI").Value
                Else
                    Simb_Mon = Nothing
                End If
            ElseIf RsF.EOF Then
                ' With no detail line, the row is relabelled "VENTA DESINCORPORADA", replacing the
                ' grouping label, and SUORD_1 is tried below as a fallback.
                ExisteArti = True : Grupo_Ord = "Transacción ...   VENTA DESINCORPORADA"
            End If
            RsF.Close() : RsF = Nothing

            If ExisteArti = True Then
                ' If the order details also lack the article, the amounts stay 0 and the currency
                ' falls back to the local one.
                AbrirConParametros(rc, "Select *From SUORD_1 Where NRO_ORDEN = ? and Cod_Arti = ?", NumTrans, CodArti)
                If Not rc.EOF Then
                    If Not IsDBNull(rc.Fields("PVP_BRUTO").Value) Then
                        PrecioBru = rc.Fields("PVP_BRUTO").Value
                    End If
                    If Not IsDBNull(rc.Fields("P_DESC").Value) Then
                        DescEmp = rc.Fields("P_DESC").Value
                    End If
                    If Not IsDBNull(rc.Fields("B_DESC").Value) Then
                        BaseDesc = rc.Fields("B_DESC").Value
                    End If
                    If Not IsDBNull(rc.Fields("P_IMPUESTO").Value) Then
                        Impu = rc.Fields("P_IMPUESTO").Value
                    End If
                    If Not IsDBNull(rc.Fields("B_IMPUESTO").Value) Then
                        BaseImp = rc.Fields("B_IMPUESTO").Value
                    End If
                    If Not IsDBNull(rc.Fields("PVP_NETO").Value) Then
                        PrecioNeto = rc.Fields("PVP_NETO").Value
                    End If
                    If Not IsDBNull(rc.Fields("TIPO_DIVI").Value) Then
                        Simb_Mon = rc.Fields("TIPO_DIVI").Value
                    Else
                        Simb_Mon = Nothing
                    End If
                End If
                rc.Close()
            End If

            ' Up to here Simb_Mon holds a currency code from TIPO_DIVI; afterwards it holds that
            ' currency's symbol. A null or empty code uses the SUMON row flagged as local
            ' currency, and a code without a SUMON row is kept as it is.
            If Simb_Mon = Nothing Then
                rc.Open("SELECT *FROM SUMON WHERE MONEDA_LOCAL = 'x'", cn)
                If Not rc.EOF Then
                    Simb_Mon = rc.Fields("SIMBOLO").Value
                End If
                rc.Close()
            Else
                AbrirConParametros(rc, "SELECT *FROM SUMON WHERE CODIGO = ?", Simb_Mon)
                If Not rc.EOF Then
                    Simb_Mon = rc.Fields("SIMBOLO").Value
                End If
                rc.Close()
            End If

            ' When Panel5 is shown (Combo1 "Delivery"), a row is written only if TextBox1 equals
            ' the row's Cod_opt and the article code is "DV". Rows that fail this test are neither
            ' written nor added to the balances.
            If TextBox1.Text = CoEmple And CodArti = "DV" And Panel5.Visible = True Then
                If (rs.Fields("TRANSAC").Value) = 251 Then
                    ' The net amount goes into Balance_IGTF for "$" and into Balance_Emp for
                    ' "Bs."; other symbols are not totalled. A sale of 100 and a return of 30,
                    ' both in "$", leave Balance_IGTF at 70.
                    If Simb_Mon = "$" Then
                        Balance_IGTF = Balance_IGTF + (PrecioNeto * -1)
                    ElseIf Simb_Mon = "Bs." Then
                        Balance_Emp = Balance_Emp + (PrecioNeto * -1)
                    End If

                    ' Returns are stored with quantity and every amount negated. N_Rete receives
                    ' NumRet and the Cod_Emp column receives the currency symbol.
                    EjecutarConParametros("Insert Into VENTAPRO (cod_Usu,Cod_suc,Grupo,Fecha,Nro_Fac,Nro_Doc,Transac,Cod_Arti,Des_Arti,Can_Arti,Bru_Arti,Pde_Arti,Bde_Arti,Pim_Arti,Bim_Arti,Net_Arti,N_Rete,Cod_Emp) Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                               innCod_Usu, innCod_Suc, Grupo_Ord, rs.Fields("Fec_Fac").Value, rs.Fields("NRO_FAC").Value, NumTrans, rs.Fields("TRANSAC").Value, rs.Fields("Cod_Arti").Value, rs.Fields("Des_Arti").Value, rs.Fields("Can_Arti").Value * -1, PrecioBru * -1, DescEmp * -1, BaseDesc * -1, Impu * -1, _
                               BaseImp * -1, PrecioNeto * -1, NumRet, Simb_Mon)
                Else
                    If Simb_Mon = "$" Then
                        Balance_IGTF = Balance_IGTF + PrecioNeto
                    ElseIf Simb_Mon = "Bs." Then
                        Balance_Emp = Balance_Emp + PrecioNeto
                    End If

                    EjecutarConParametros("Insert Into VENTAPRO (Cod_Usu,Cod_suc,Grupo,Fecha,Nro_Fac,Nro_Doc,Transac,Cod_Arti,Des_Arti,Can_Arti,Bru_Arti,Pde_Arti,Bde_Arti,Pim_Arti,Bim_Arti,Net_Arti,N_Rete,Cod_Emp) Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                               innCod_Usu, innCod_Suc, Grupo_Ord, rs.Fields("Fec_Fac").Value, rs.Fields("NRO_FAC").Value, NumTrans, rs.Fields("TRANSAC").Value, rs.Fields("Cod_Arti").Value, rs.Fields("Des_Arti").Value, rs.Fields("Can_Arti").Value, PrecioBru, DescEmp, BaseDesc, Impu, _
                               BaseImp, PrecioNeto, NumRet, Simb_Mon)
                End If
            ElseIf Panel5.Visible = False Then

                ' Without the delivery panel every row is written, with the same sign rule and
                ' totals as the filtered branch above.
                If (rs.Fields("TRANSAC").Value) = 251 Then

                    If Simb_Mon = "$" Then
                        Balance_IGTF = Balance_IGTF + (PrecioNeto * -1)
                    ElseIf Simb_Mon = "Bs." Then
                        Balance_Emp = Balance_Emp + (PrecioNeto * -1)
                    End If
                    EjecutarConParametros("Insert Into VENTAPRO (cod_Usu,Cod_suc,Grupo,Fecha,Nro_Fac,Nro_Doc,Transac,Cod_Arti,Des_Arti,Can_Arti,Bru_Arti,Pde_Arti,Bde_Arti,Pim_Arti,Bim_Arti,Net_Arti,N_Rete,Cod_Emp) Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                               innCod_Usu, innCod_Suc, Grupo_Ord, rs.Fields("Fec_Fac").Value, rs.Fields("NRO_FAC").Value, NumTrans, rs.Fields("TRANSAC").Value, rs.Fields("Cod_Arti").Value, rs.Fields("Des_Arti").Value, rs.Fields("Can_Arti").Value * -1, PrecioBru * -1, DescEmp * -1, BaseDesc * -1, Impu * -1, _
                               BaseImp * -1, PrecioNeto * -1, NumRet, Simb_Mon)
                Else
                    If Simb_Mon = "$" Then
                        Balance_IGTF = Balance_IGTF + PrecioNeto
                    ElseIf Simb_Mon = "Bs." Then
                        Balance_Emp = Balance_Emp + PrecioNeto
                    End If

                    EjecutarConParametros("Insert Into VENTAPRO (Cod_Usu,Cod_suc,Grupo,Fecha,Nro_Fac,Nro_Doc,Transac,Cod_Arti,Des_Arti,Can_Arti,Bru_Arti,Pde_Arti,Bde_Arti,Pim_Arti,Bim_Arti,Net_Arti,N_Rete,Cod_Emp) Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                               innCod_Usu, innCod_Suc, Grupo_Ord, rs.Fields("Fec_Fac").Value, rs.Fields("NRO_FAC").Value, NumTrans, rs.Fields("TRANSAC").Value, rs.Fields("Cod_Arti").Value, rs.Fields("Des_Arti").Value, rs.Fields("Can_Arti").Value, PrecioBru, DescEmp, BaseDesc, Impu, _
                               BaseImp, PrecioNeto, NumRet, Simb_Mon)

                End If
            End If
            rs.MoveNext()
        Loop
        rs.Close()
        ' The header is written after the loop because it carries the totals: Comp_Exen holds the
        ' "$" total and Comp_Adic holds the "Bs." total.
        EjecutarConParametros("Insert Into Cab_Arti (Cod_Usu,Cod_suc,Rif_Suc,Nom_Suc,Desde,Hasta,Orden,Comp_Exen,Comp_Adic) Values (?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                    innCod_Usu, innCod_Suc, innRif_Suc, innNom_Suc, nMes, nAnio, Ord_1, Balance_IGTF, Balance_Emp)

    End Sub
    ''' <summary>
    ''' Resets the filters to their defaults and refills Combo7 with the NOM_CATE descriptions for
    ''' use '06', with a blank first entry.
    ''' </summary>
    Public Sub Limpiar()

        RadioButton1.Checked = True
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        ' Set here as well because checking a radio button that is already checked raises no
        ' CheckedChanged.
        Ord_1 = 1
        ' Today is turned into text by the current culture and cut from character 4, so a
        ' day-first short date leaves the month/year shape that the fill routines split with Mid.
        Text2.Text = Mid(Today, 4, 8)
        cmbPresenta.Text = "Costo de Venta"
        Combo7.Items.Clear()
        Combo7.Items.Add("")
        ComboBox1.Text = "Todas las salidas"
        Panel5.Visible = False
        TextBox1.Text = Nothing
        TextBox2.Text = Nothing

        ' This query runs when the form loads, so it needs the connection that the Load handler
        ' opens before calling Limpiar.
        rs.Open("Select *From NOM_CATE Where COD_USO = '06' order by DESCRIPCIO asc", cn)
        Do While Not rs.EOF
            Combo7.Items.Add(rs.Fields("Descripcio").Value)
            rs.MoveNext()
        Loop
        rs.Close()

    End Sub

    ''' <summary>
    ''' All three drops share one Try, so a failure on one skips the drops after it.
    ''' </summary>
    Private Sub frmListadoDetalleVentas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            cn.Execute("Drop Table Cab_Arti")
            cn.Execute("Drop Table CostoVe1")
            cn.Execute("Drop Table ventapro")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmListadoDetalleVentas_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' ConectADO is called before Limpiar, which already runs a query.
    ''' </summary>
    Private Sub frmListadoDetalleVentas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub

    ''' <summary>
    ''' Switches to the date-range filter: both pickers shown, Text2 hidden.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Ord_1 = 1
        Label7.Visible = True
        Label2.Visible = True
        Label12.Visible = False
        DateTimePicker1.Visible = True
        DateTimePicker2.Visible = True
        Text2.Visible = False
    End Sub

    ''' <summary>
    ''' Switches to the month/year filter: Text2 shown, pickers hidden.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Ord_1 = 2
        Label7.Visible = False
        Label2.Visible = False
        Label12.Visible = True
        DateTimePicker1.Visible = False
        DateTimePicker2.Visible = False
        Text2.Visible = True
    End Sub

    ''' <summary>
    ''' Creates the work tables, fills them for the chosen view and period, opens the matching
    ''' report, and then writes an audit row. The audit row is written on every click, including
    ''' when the date check stops the report.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ArchTemporal()

        If Ord_1 = 1 Then

            ' An inverted range resets the to-date to today and prints nothing.
            If DateTimePicker2.Value < DateTimePicker1.Value Then
                MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", vbInformation + vbOKOnly)
                DateTimePicker2.Value = Today
            ElseIf cmbPresenta.Text = "Costo de Venta" Then
                Call Actualiza_Venta()
                rpListadoCostoVenta.ShowDialog()
            ElseIf cmbPresenta.Text = "Detalle de ventas por transacción" Then
                Call Actualiza_VenTpoTras()
                rpListadoVentaPro.ShowDialog()
            ElseIf cmbPresenta.Text = "Historico de Venta" Then
                Call Actualiza_Venta()
                ' In the history view, Tpo_Imp "N" selects the FL report form and any other value
                ' selects the other one.
                If Tpo_Imp = "N" Then
                    rpListadoHistoricoVentaFL.ShowDialog()
                Else
                    rpListadoHistoricoVenta.ShowDialog()
                End If
            End If
        ElseIf Ord_1 = 2 Then
            nMes = Funciones.nPer(Text2.Text) : nAnio = Funciones.nPer(Text2.Text)
            If cmbPresenta.Text = "Costo de Venta" Then
                Call Actualiza_Venta()
                rpListadoCostoVenta.ShowDialog()
            ElseIf cmbPresenta.Text = "Detalle de ventas por transacción" Then
                Call Actualiza_VenTpoTras()
                rpListadoVentaPro.ShowDialog()
            ElseIf cmbPresenta.Text = "Historico de Venta" Then
                Call Actualiza_Venta()
                If Tpo_Imp = "N" Then
                    rpListadoHistoricoVentaFL.ShowDialog()
                Else
                    rpListadoHistoricoVenta.ShowDialog()
                End If
            End If
        End If

        'AUDITORIA
        EjecutarConParametros("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL," & _
                   "FEC_ING,HOR_ING,USUARIO) VALUES (?,'REPORTE GENERADO',null,null,null,null,null,null,null, ?, ?, ?)", _
                   Me.Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu)
        'AUDITORIA

    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keystrokes in the month/year box go through Func.SoloNumeros.
    ''' </summary>
    Private Sub Text2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
        Func.SoloNumeros(e)
    End Sub

    ''' <summary>
    ''' Shows or hides the grouping controls for the chosen view. Choosing the transaction view
    ''' leaves Label9 and ComboBox1 as they were, and sets Combo1 to "Transacciones".
    ''' </summary>
    Private Sub cmbPresenta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPresenta.SelectedIndexChanged
        If cmbPresenta.Text = "Costo de Venta" Then
            Label6.Visible = False
            Label8.Visible = False
            Label9.Visible = False
            Combo1.Visible = False
            Combo7.Visible = False
            ComboBox1.Visible = False
        ElseIf cmbPresenta.Text = "Detalle de ventas por transacción" Then
            Label6.Visible = True
            Label8.Visible = True
            Combo1.Visible = True
            Combo7.Visible = True
            Combo1.Text = "Transacciones"
        ElseIf cmbPresenta.Text = "Historico de Venta" Then
            Label6.Visible = False
            Label8.Visible = False
            Label9.Visible = False
            Combo1.Visible = False
            Combo7.Visible = False
            ComboBox1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Panel5 is hidden first and shown only for "Delivery"; its visibility is what switches on the
    ''' employee filter in Actualiza_VenTpoTras.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo1.SelectedIndexChanged
        Panel5.Visible = False
        If Combo1.Text = "Transacciones" Then
            Ord_2 = 1
        ElseIf Combo1.Text = "Productos" Then
            Ord_2 = 2
        ElseIf Combo1.Text = "Vendedores" Then
            Ord_2 = 3
        ElseIf Combo1.Text = "Delivery" Then
            Ord_2 = 4 : Panel5.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Casa_Loc takes COD_DEFI from the last NOM_CATE row that matches the chosen description; a
    ''' null becomes Nothing, and no match leaves the previous value.
    ''' </summary>
    Private Sub Combo7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo7.SelectedIndexChanged
        AbrirConParametros(rc, "Select *From NOM_CATE Where COD_USO = '06' and Descripcio = ?", Combo7.Text)

        Do While Not rc.EOF
            If Not IsDBNull(rc.Fields("COD_DEFI").Value) Then
                Casa_Loc = rc.Fields("COD_DEFI").Value
            Else
                Casa_Loc = Nothing
            End If
            rc.MoveNext()
        Loop
        rc.Close()

    End Sub

    ''' <summary>
    ''' Enter on an empty code opens the employee lookup form with FormAct set to 184; Enter on a
    ''' filled code validates it through busLogin.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Func.SoloNumeros(e)
        If e.KeyChar = Chr(13) Then
            If TextBox1.Text = Nothing Then
                FormAct = 184
                Dim mostrar As frmConsEmpl = My.Forms.frmConsEmpl
                mostrar.ShowDialog()
                mostrar = Nothing
            Else
                busLogin()
            End If
        End If
        If TextBox2.Text <> Nothing Then Func.enter(e)
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Left-pads the typed code with zeros to five characters, so "42" becomes "00042". Each check
    ''' sees the already padded text, so only one padding applies; empty text or text longer than
    ''' five characters is left alone.
    ''' </summary>
    Public Sub busLogin()

        If Len(TextBox1.Text) = 1 Then
            TextBox1.Text = "0000" & TextBox1.Text
        End If

        If Len(TextBox1.Text) = 2 Then
            TextBox1.Text = "000" & TextBox1.Text
        End If

        If Len(TextBox1.Text) = 3 Then
            TextBox1.Text = "00" & TextBox1.Text
        End If

        If Len(TextBox1.Text) = 4 Then
            TextBox1.Text = "0" & TextBox1.Text
        End If

        ' Only active employees with COD_CAR 'TRA' are accepted. This uses rs, so busLogin must
        ' not run while a fill routine has rs open.
        AbrirConParametros(rs, "Select *FROM EMPL Where COD_EMP = ? and STATUS = 'A' AND COD_CAR='TRA'", TextBox1.Text)
        If Not rs.EOF Then
            Usuario = rs.Fields("Cod_Emp").Value
            TextBox2.Text = rs.Fields("NOMBRE").Value
        ElseIf rs.EOF Then
            MsgBox("Usuario no existe", vbInformation + vbOKOnly)
            TextBox1.Focus()
        End If
        rs.Close()
    End Sub

    ''' <summary>
    ''' Acts as a button: it validates the code, then unchecks itself so the next click checks it
    ''' again and raises the event anew.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        busLogin()
        RadioButton3.Checked = False
    End Sub
End Class
