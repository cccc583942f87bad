''' <summary>
''' Builds a movement listing for one article in one warehouse type over a date range, shows a
''' report dialog, and then writes an audit row. The print button sets the order of work.
''' ArchTemporal creates the Cab_Arti and Articulo work tables if they are missing. Actual_Inv then
''' deletes this user's rows and refills them from the purchase, adjustment, supplier-return,
''' stock-exit, direct-sale, order-sale and customer-return tables, and only after that is
''' rpListadoMovimientoINV shown. Class fields carry the current source row's document number, date,
''' reason and remarks between nested queries, and closing the form drops both tables.
''' </summary>
Public Class frmListadoMovimientoInv

    ''' <summary>
    ''' Written into Cab_Arti.Orden; this class never assigns it, so the header row always gets 0.
    ''' </summary>
    Dim Ord_1 As Integer
    ''' <summary>
    ''' Warehouse type code from txtCodAlmacen held as an Integer; the Producto lookup filters on it
    ''' and every Articulo row stores it in Tipo_Pro.
    ''' </summary>
    Dim Ord_3 As Integer
    ''' <summary>
    ''' Remarks for the current source row, set again in each section that writes Articulo.Obs
    ''' before that insert runs.
    ''' </summary>
    Dim SipObs As String
    ''' <summary>
    ''' Reason code of the current source document, written to Articulo.Mot; in the stock-exit and
    ''' customer-return sections certain values change the stored quantity.
    ''' </summary>
    Dim MotObs As String
    ''' <summary>
    ''' Document number of the current source row; it also keys the nested queries that fetch that
    ''' document's lines, prices or header.
    ''' </summary>
    Dim NroDoc As String
    ''' <summary>
    ''' Invoice number for order and customer-return rows; set to 0 when the header column is null.
    ''' </summary>
    Dim NroFac As String
    ''' <summary>
    ''' Date of the current document as text; left as Nothing for an order that has no invoice date.
    ''' </summary>
    Dim FecDoc As String
    ''' <summary>
    ''' Set by the Producto lookup in Actual_Inv; when False, every movement section is skipped.
    ''' </summary>
    Dim ValRep As Boolean
    ''' <summary>
    ''' Article description: the Producto lookup sets it, the stock-exit rows reuse that value, and
    ''' the sales sections overwrite it for each line.
    ''' </summary>
    Dim DesArtic As String
    ''' <summary>
    ''' Quantity, sale price and cost of the current sale or return line; the sales sections zero
    ''' all three together when no matching price row exists.
    ''' </summary>
    Dim CanArtic As Double
    Dim PreArtic As Double
    Dim CosArtic As Double
    Dim xValidSalida As Boolean

    ''' <summary>
    ''' Turns a field value or text into the body of a quoted SQL literal. Nothing and DBNull become
    ''' an empty string, and each single quote is doubled, so it's becomes it''s. Callers still add
    ''' the surrounding quotes themselves.
    ''' </summary>
    Private Function TextoSql(ByVal valor As Object) As String
        If valor Is Nothing OrElse IsDBNull(valor) Then
            Return ""
        End If
        Return CStr(valor).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Creates the two work tables. Each CREATE sits in its own Try, so a failure such as the table
    ''' already existing from an earlier run is ignored and the second statement still runs. Rows
    ''' are kept apart per user through the Cod_Usu column.
    ''' </summary>
    Sub ArchTemporal()
        'Crear Archivo temporal 
        Try
            Cn.Execute("CREATE TABLE Cab_Arti (Cod_Suc NVARCHAR(05) ,Rif_Suc VARCHAR(15) ,Cod_Usu nVARCHAR(05) ,Nom_Suc VARCHAR(100) ,Desde VARCHAR(10) ,HASTA VARCHAR(10) ,Des_Arti VARCHAR(250) ,Cod_Arti VARCHAR(7) ,Comp_Exen float , Comp_Adic float , Comp_Redu float , Comp_Gene float , Comp_Rete float , Can_Exis float , Can_Rese float , Orden float )")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TABLE Articulo (Cod_Suc NVARCHAR(05) ,Cod_Usu nVARCHAR(05) ,Rif_Suc VARCHAR(15) ,Nom_Suc VARCHAR(100) ,Tipo_Pro FLOAT ,Cod_arti VARCHAR(7) ,Des_Arti VARCHAR(250) ,Pvp_Arti FLOAT ,Iva_Arti FLOAT ,Can_Exis FLOAT ,Costo FLOAT ,Linea VARCHAR(30) ,SUBLI VARCHAR(30) ,PROVEEDOR VARCHAR(50) ,Nro_Doc VARCHAR(7) ,Nro_Fac VARCHAR(15) ,Fecha smalldatetime ,Mot VARCHAR(02) ,Obs varchar(50) ,Moneda varchar(3) ,Trans FLOAT ,Can_Rese float )")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills the work tables for the article in Text1 and the warehouse type in txtCodAlmacen,
    ''' between the two date pickers. It deletes this user's earlier rows and looks the article up.
    ''' Only if the article is found does it write one Cab_Arti header and then one Articulo row per
    ''' movement, each tagged with a fixed Trans number for its section. Purchases, adjustments and
    ''' customer returns keep their source sign; supplier returns, stock exits (except reason 98)
    ''' and sales are negated.
    ''' </summary>
    Sub Actual_Inv()
        Dim R1 As ADODB.Recordset
        Dim R2 As ADODB.Recordset
        Dim R3 As ADODB.Recordset
        Dim R4 As ADODB.Recordset
        Dim R6 As ADODB.Recordset
        Dim R7 As ADODB.Recordset
        Dim R8 As ADODB.Recordset
        Dim R9 As ADODB.Recordset
        Dim R10 As ADODB.Recordset
        Dim R11 As ADODB.Recordset
        Dim R12 As ADODB.Recordset
        Dim R13 As ADODB.Recordset
        Dim R14 As ADODB.Recordset
        Dim R15 As ADODB.Recordset
        Dim R16 As ADODB.Recordset

        Dim LINEAS As String
        Dim CanSalida As Integer
        Dim xValidSalida As Boolean
        Try
            ' Deleting only this user's rows lets several users share the tables; this must run
            ' after ArchTemporal, because the tables have to exist first.
            Cn.Execute("Delete From Articulo where cod_usu = '" & TextoSql(innCod_Usu) & "'")

            Cn.Execute("Delete From Cab_Arti where cod_usu = '" & TextoSql(innCod_Usu) & "'")
            ' Implicit string-to-Integer conversion: "007" becomes 7 and is then written as '7' in
            ' the queries; non-numeric text throws and lands in the Catch at the end.
            Ord_3 = txtCodAlmacen.Text
            ' Quotes are doubled once here, so CodArti can be pasted into every query below
            ' without going through TextoSql.
            Dim CodArti As String = Text1.Text.Replace("'", "''")

            R1 = Rs
            R1.Open("Select DES_ARTI, CAN_EXIS, CAN_RESE, STATUS FROM Producto Where Cod_arti = '" & CodArti & "' and Tipo_pro = '" & Ord_3 & "' ", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            ' If no product matches this code and warehouse type, ValRep stays False and nothing
            ' is inserted.
            If R1.EOF Then
                ValRep = False
            Else
                ' LINEAS holds the product Status and is stored in the Linea column of every
                ' movement row.
                LINEAS = R1.Fields("Status").Value
                DesArtic = R1.Fields("Des_Arti").Value
                ' Header row for the report: branch fields from innCod_Suc, innNom_Suc and
                ' innRif_Suc, the date range as the pickers give it, and the current stock and
                ' reserved quantity.
                Cn.Execute("Insert Into Cab_Arti (cod_Usu,Cod_suc,Nom_Suc,Desde,Hasta,Des_Arti,Cod_Arti,Can_Exis,Can_Rese,Orden,Rif_suc) Values ('" & TextoSql(innCod_Usu) & "', '" & TextoSql(innCod_Suc) & "', '" & TextoSql(innNom_Suc) & "', '" & DateTimePicker1.Value & "', '" & DateTimePicker2.Value & "', '" & TextoSql(R1.Fields("Des_Arti").Value) & "', '" & CodArti & "', '" & R1.Fields("Can_Exis").Value & "', '" & R1.Fields("Can_Rese").Value & "', '" & Ord_1 & "','" & TextoSql(innRif_Suc) & "')")
                ValRep = True

            End If

            R1.Close()
            R1 = Nothing

            If ValRep = False Then
                MsgBox("Artículo no Existe o no pertenece al almacén", MsgBoxStyle.Information)
            End If
            If ValRep = True Then
                'Compras
                Label1.Text = "Favor Espere ... Procesando Recepción"
                ' DoEvents lets the label repaint before the query loop takes over the UI thread;
                ' each section below repeats this.
                Application.DoEvents()

                R2 = Rs
                ' Purchases are filtered by article and date inside the query, and each line is
                ' copied with its unit cost and its quantity unchanged.
                R2.Open("Select Cod_Arti, NRO_PEDI, DES_ARTI, CAN_ARTI, NRO_FACT, COST_UNI, FECHA from siped Where Cod_Arti = '" & CodArti & "' and Fecha >= '" & DateTimePicker1.Value & "' and Fecha <= '" & DateTimePicker2.Value & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Do While Not R2.EOF

                    ' A zero-quantity purchase line is still recorded, with a cancellation remark
                    ' instead of an empty Obs.
                    If R2.Fields("Can_Arti").Value = 0 Then
                        SipObs = "ANULACION DEL PEDIDO"
                    Else
                        SipObs = Nothing
                    End If


                    Cn.Execute("Insert Into Articulo (LINEA,Cod_Usu,Tipo_Pro,Cod_Arti,Des_Arti,Costo,Can_Exis,Nro_Doc,Nro_Fac,Fecha,Obs,Trans) Values ('" & TextoSql(LINEAS) & "', '" & TextoSql(innCod_Usu) & "', '" & Ord_3 & "', '" & CodArti & "', '" & TextoSql(R2.Fields("Des_Arti").Value) & "', '" & R2.Fields("Cost_Uni").Value & "', '" & R2.Fields("Can_Arti").Value & "', '" & TextoSql(R2.Fields("Nro_Pedi").Value) & "', '" & TextoSql(R2.Fields("Nro_Fact").Value) & "', '" & R2.Fields("Fecha").Value & "', '" & TextoSql(SipObs) & "', '" & 122 & "')")
                    R2.MoveNext()
                Loop

                R2.Close()
                R2 = Nothing


                ' Procesando Ajustes
                Label1.Text = "Favor Espere ... Procesando Ajustes"
                Application.DoEvents()

                R3 = Rs
                ' Adjustments are copied with their quantity as stored and with no cost, price or
                ' remarks.
                R3.Open("Select Cod_Arti, Des_Arti, Can_Arti, Nro_Pedi, Fecha From AJUSTE Where Cod_Arti = '" & CodArti & "' and Fecha >= '" & DateTimePicker1.Value & "' and Fecha <= '" & DateTimePicker2.Value & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                Do While Not R3.EOF
                    Cn.Execute("Insert Into Articulo (LINEA,cod_usu,Tipo_Pro,Cod_Arti,Des_Arti,Can_Exis,Nro_Doc,Fecha,Trans) Values ('" & TextoSql(LINEAS) & "', '" & TextoSql(innCod_Usu) & "', '" & Ord_3 & "', '" & CodArti & "', '" & TextoSql(R3.Fields("Des_Arti").Value) & "', '" & R3.Fields("Can_Arti").Value & "', '" & TextoSql(R3.Fields("Nro_Pedi").Value) & "', '" & R3.Fields("Fecha").Value & "', '" & 153 & "')")
                    R3.MoveNext()
                Loop
                R3.Close()
                R3 = Nothing

                'Procesando Devoluciones de Proveedor
                Label1.Text = "Favor Espere ... Procesando Devoluciones al Proveedor"
                Application.DoEvents()

                R4 = Rs
                ' Return headers are filtered only by date; the article test happens in the nested
                ' query run for each header.
                R4.Open("Select Nro_Dev, Motivo, Fec_Dev, Cod_Causa From HIDEV_0 Where FEC_DEV >= '" & DateTimePicker1.Value & "' and FEC_DEV <= '" & DateTimePicker2.Value & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Do While Not R4.EOF
                    NroDoc = R4.Fields("Nro_Dev").Value
                    SipObs = R4.Fields("Motivo").Value
                    FecDoc = R4.Fields("Fec_Dev").Value
                    MotObs = R4.Fields("Cod_Causa").Value
                    R16 = Rc
                    R16.Open("Select Cod_Arti, Nro_Dev, Des_Arti, Cant_Dev, NRO_FACT FROM HIDEV_1 Where Nro_Dev = '" & TextoSql(NroDoc) & "' and Cod_arti = '" & CodArti & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    ' Only the first matching line of each return is inserted, with Cant_Dev
                    ' negated, so 3 returned units are stored as -3.
                    If Not R16.EOF Then
                        Cn.Execute("Insert Into Articulo (LINEA,cod_usu,Tipo_Pro,Cod_Arti,Des_Arti,Can_Exis,Nro_Doc,Nro_Fac,Fecha,Mot,Obs,Trans) Values ('" & TextoSql(LINEAS) & "', '" & TextoSql(innCod_Usu) & "', '" & Ord_3 & "', '" & CodArti & "', '" & TextoSql(R16.Fields("Des_Arti").Value) & "', '" & (R16.Fields("Cant_Dev").Value * -1) & "', '" & TextoSql(NroDoc) & "', '" & TextoSql(R16.Fields("Nro_Fact").Value) & "', '" & TextoSql(FecDoc) & "', '" & TextoSql(MotObs) & "', '" & TextoSql(SipObs) & "', '" & 154 & "')")
                    End If
                    R16.Close()
                    R16 = Nothing

                    R4.MoveNext()
                Loop

                R4.Close()
                R4 = Nothing

                'Monatjes
                Label1.Text = "Favor Espere ... Procesando Montajes"
                Application.DoEvents()

                Label1.Text = "Favor Espere ... Procesando Salidas de Inv."
                Application.DoEvents()
                'Salidas de Inventario
                R6 = Rs
                ' Exit headers are filtered by date, and the article's lines in each document are
                ' summed below.
                R6.Open("Select NRO_DOC, OBS1, FEC_DOC, MOTIVO, STATUS, FEC_ANU From SALIDA Where FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Do While Not R6.EOF

                    ' Both values are reset for each document, so a document with no line for this
                    ' article adds no row.
                    CanSalida = 0
                    xValidSalida = False

                    NroDoc = R6.Fields("NRO_DOC").Value
                    SipObs = R6.Fields("OBS1").Value
                    FecDoc = R6.Fields("fec_doc").Value
                    MotObs = R6.Fields("Motivo").Value

                    ' For a cancelled exit, the Obs text is replaced by the cancellation date, but
                    ' the quantity is still recorded.
                    If R6.Fields("Status").Value = "A" Then
                        SipObs = "SALIDA ANULADA EL: " & R6.Fields("FEC_ANU").Value
                    End If

                    R7 = Rc
                    R7.Open("Select Cod_Arti, cantidad, Nro_Doc, *FROM SALIDA_1 Where Nro_Doc = '" & TextoSql(NroDoc) & "' and Cod_arti = '" & CodArti & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    ' Sums every line of this article in the document; lines of 3 and 2 give a
                    ' CanSalida of 5.
                    Do While Not R7.EOF
                        CanSalida = CanSalida + R7.Fields("cantidad").Value
                        xValidSalida = True
                        R7.MoveNext()
                    Loop
                    R7.Close()
                    R7 = Nothing

                    If xValidSalida = True Then
                        ' Reason "98" keeps the sum positive, while any other reason negates it,
                        ' so the 5 above is stored as -5.
                        If MotObs <> "98" Then
                            CanSalida = CanSalida * (-1)
                        End If

                        ' Uses the DesArtic value from the Producto lookup, because no sales
                        ' section has run yet at this point.
                        Cn.Execute("Insert Into Articulo (LINEA,cod_Usu,Tipo_Pro,Cod_Arti,Des_Arti,Can_Exis,Nro_Doc,Fecha,Mot,Obs,Trans) Values ('" & TextoSql(LINEAS) & "', '" & TextoSql(innCod_Usu) & "', '" & Ord_3 & "', '" & CodArti & "', '" & TextoSql(DesArtic) & "', '" & CanSalida & "', '" & TextoSql(R6.Fields("NRO_DOC").Value) & "', '" & TextoSql(FecDoc) & "', '" & TextoSql(MotObs) & "', '" & TextoSql(SipObs) & "', '" & 161 & "')")
                    End If


                    R6.MoveNext()
                Loop
                R6.Close()
                R6 = Nothing

                'Ventas Directas
                Label1.Text = "Favor Espere ... Procesando V/Directas"
                Application.DoEvents()
                R7 = Rc
                ' Invoice lines are read for this article across all dates; the date range is
                ' applied to each invoice through SUFAC further down.
                R7.Open("Select Cod_Arti, DES_ARTI, CAN_ARTI,PRE_ARTI, NRO_FAC FROM SUFAC_1 Where Cod_arti = '" & CodArti & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Do While Not R7.EOF
                    NroDoc = R7.Fields("NRO_FAC").Value
                    DesArtic = R7.Fields("Des_Arti").Value
                    CanArtic = R7.Fields("Can_Arti").Value

                    R8 = Rs
                    R8.Open("Select NRO_DOC, TRANSAC, COD_ARTI, COS_ARTI, PVP_ARTI From VENHIS Where NRO_DOC = '" & TextoSql(NroDoc) & "' AND TRANSAC = '" & 201 & "' and COD_ARTI = '" & CodArti & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                    ' Without a matching VENHIS row for transaction 201, the line's quantity,
                    ' price and cost all become 0, and it is later written as a zero row with a
                    ' remark.
                    If R8.EOF = True Then
                        CanArtic = CanArtic * 0
                        PreArtic = 0
                        CosArtic = 0
                    End If

                    If R8.EOF = False Then
                        PreArtic = R8.Fields("Pvp_Arti").Value
                        CosArtic = R8.Fields("Cos_Arti").Value
                    End If
                    R8.Close()
                    R8 = Nothing


                    R9 = Rs
                    R9.Open("Select NRO_FAC, FEC_FAC, OTORGADO From SUFAC Where NRO_FAC = '" & TextoSql(NroDoc) & "' AND FEC_Fac >= '" & DateTimePicker1.Value & "' and FEC_Fac <= '" & DateTimePicker2.Value & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                    ' A line whose invoice is outside the date range, or missing from SUFAC,
                    ' produces no row.
                    If R9.EOF = False Then

                        FecDoc = R9.Fields("Fec_Fac").Value
                        ' Sales are stored negated, so a line of 4 units becomes -4, together with
                        ' its price and cost.
                        If CanArtic <> 0 Then
                            Cn.Execute("Insert Into Articulo (LINEA,cod_usu,Tipo_Pro,Cod_Arti,Des_Arti,COSTO,Pvp_Arti,Can_Exis,Nro_Doc,Nro_Fac,Fecha,Trans) Values ('" & TextoSql(LINEAS) & "', '" & TextoSql(innCod_Usu) & "', '" & Ord_3 & "', '" & CodArti & "', '" & TextoSql(DesArtic) & "', '" & CosArtic & "', '" & PreArtic & "', '" & CanArtic * -1 & "', '" & TextoSql(NroDoc) & "', '" & TextoSql(NroDoc) & "', '" & TextoSql(FecDoc) & "', '" & 201 & "')")

                        End If

                        ' Zero-quantity lines are still listed, marked as suppressed and followed
                        ' by the OTORGADO value.
                        If CanArtic = 0 Then
                            Cn.Execute("Insert Into Articulo (LINEA,cod_usu,Tipo_Pro,Cod_Arti,Des_Arti,COSTO,Pvp_Arti,Can_Exis,Nro_Doc,Nro_Fac,Fecha,Obs,Trans) Values ('" & TextoSql(LINEAS) & "', '" & TextoSql(innCod_Usu) & "', '" & Ord_3 & "', '" & CodArti & "', '" & TextoSql(DesArtic) & "', '" & CosArtic & "', '" & PreArtic & "', '" & CanArtic * -1 & "', '" & TextoSql(NroDoc) & "', '" & TextoSql(NroDoc) & "', '" & TextoSql(FecDoc) & "', '" & TextoSql("Suprimida " + R9.Fields("OTORGADO").Value) & "', '" & 201 & "')")
                        End If
                    End If

                    R9.Close()
                    R9 = Nothing

                    R7.MoveNext()
                Loop
                R7.Close()
                R7 = Nothing

                'Ventas por Ordenes
                Label1.Text = "Favor Espere ... Procesando V/Ordenes"
                Application.DoEvents()
                R10 = Rc
                ' Order lines follow the same pattern as direct sales: price and cost come from
                ' VENCOM with transaction 211, and the SUORD header decides the date range.
                R10.Open("Select Cod_Arti, DES_ARTI, CAN_ARTI, PVP_ARTI, NRO_ORDEN FROM SUORD_1 Where Cod_arti = '" & CodArti & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Do While Not R10.EOF
                    NroDoc = R10.Fields("Nro_Orden").Value
                    DesArtic = R10.Fields("Des_Arti").Value
                    CanArtic = R10.Fields("Can_Arti").Value

                    R11 = Rs
                    R11.Open("Select NRO_DOC, TRANSAC, COD_ARTI, PVP_ARTI, COS_ARTI From VENCOM Where NRO_DOC = '" & TextoSql(NroDoc) & "' AND TRANSAC = '" & 211 & "' and COD_ARTI = '" & CodArti & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                    ' A missing VENCOM row zeroes the quantity, price and cost, in the same way as
                    ' the direct-sale section.
                    If R11.EOF = True Then
                        CanArtic = CanArtic * 0
                        PreArtic = 0
                        CosArtic = 0
                    End If

                    If R11.EOF = False Then
                        PreArtic = R11.Fields("Pvp_Arti").Value
                        CosArtic = R11.Fields("Cos_Arti").Value
                    End If
                    R11.Close()
                    R11 = Nothing

                    R12 = Rs
                    ' The range is tested on the order date, while the Fecha stored later comes
                    ' from the invoice date.
                    R12.Open("Select NRO_ORDEN, NRO_FACT, FEC_FACT, NOTACRED, STATUS_VTAS From SUORD Where Nro_Orden = '" & TextoSql(NroDoc) & "' and FEC_Orden >= '" & DateTimePicker1.Value & "' and FEC_Orden <= '" & DateTimePicker2.Value & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    If R12.EOF = False Then
                        ' A null invoice number becomes 0, and a null invoice date leaves FecDoc
                        ' as Nothing, which TextoSql turns into an empty string.
                        If Not IsDBNull(R12.Fields("Nro_Fact").Value) Then
                            NroFac = R12.Fields("Nro_Fact").Value
                        Else
                            NroFac = 0
                        End If
                        If Not IsDBNull(R12.Fields("Fec_Fact").Value) Then
                            FecDoc = R12.Fields("Fec_Fact").Value
                        Else
                            FecDoc = Nothing
                        End If

                        ' Status "A" takes precedence over the credit-note flag. Otherwise "S"
                        ' marks the order as returned and "D" forces its quantity to 0, so a "D"
                        ' order of 6 units is listed as 0.
                        If R12.Fields("STATUS_VTAS").Value = "A" Then
                            SipObs = "Reservada"
                        Else
                            If Not IsDBNull(R12.Fields("NotaCred").Value) Then
                                If R12.Fields("NotaCred").Value = "S" Then
                                    SipObs = "Devuelta"
                                ElseIf R12.Fields("NotaCred").Value = "D" Then
                                    SipObs = "Desincor."
                                    CanArtic = 0
                                Else
                                    SipObs = Nothing
                                End If
                            Else
                                If IsDBNull(R12.Fields("NotaCred").Value) Then
                                    SipObs = Nothing
                                Else
                                    SipObs = Nothing
                                End If
                            End If
                        End If

                        ' Zero-quantity orders are stored with a null invoice number and a null
                        ' date.
                        If CanArtic = 0 Then
                            Cn.Execute("Insert Into Articulo (LINEA,cod_usu,Tipo_Pro,Cod_Arti,Des_Arti,COSTO,Pvp_Arti,Can_Exis,Nro_Doc,Nro_Fac,Fecha,Obs,Trans) Values ('" & TextoSql(LINEAS) & "', '" & TextoSql(innCod_Usu) & "', '" & Ord_3 & "', '" & CodArti & "', '" & TextoSql(DesArtic) & "', '" & CosArtic & "', '" & PreArtic & "', '" & CanArtic * -1 & "', '" & TextoSql(NroDoc) & "', null, null, '" & TextoSql(SipObs) & "', '" & 211 & "')")
                        End If

                        ' All other orders are stored negated, with their invoice number and date.
                        If CanArtic <> 0 Then
                            Cn.Execute("Insert Into Articulo (LINEA,cod_usu,Tipo_Pro,Cod_Arti,Des_Arti,COSTO,Pvp_Arti,Can_Exis,Nro_Doc,Nro_Fac,Fecha,Obs,Trans) Values ('" & TextoSql(LINEAS) & "', '" & TextoSql(innCod_Usu) & "', '" & Ord_3 & "', '" & CodArti & "', '" & TextoSql(DesArtic) & "', '" & CosArtic & "', '" & PreArtic & "', '" & CanArtic * -1 & "', '" & TextoSql(NroDoc) & "', '" & TextoSql(NroFac) & "', '" & TextoSql(FecDoc) & "', '" & TextoSql(SipObs) & "', '" & 211 & "')")
                        End If


                    End If

                    R12.Close()
                    R12 = Nothing
                    R10.MoveNext()
                Loop
                R10.Close()
                R10 = Nothing

                'Devoluciones
                Label1.Text = "Favor Espere ... Procesando Devoluciones"
                Application.DoEvents()
                R13 = Rc
                ' Credit-note lines are read across all dates; the SUNOC header applies the date
                ' range.
                R13.Open("Select Cod_Arti, NRO_NOTA, CAN_ARTI FROM SUNOC_1 Where Cod_arti = '" & CodArti & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Do While Not R13.EOF

                    CanArtic = R13.Fields("Can_Arti").Value
                    NroDoc = R13.Fields("Nro_Nota").Value

                    R14 = Rs
                    R14.Open("Select NRO_DOC, TRANSAC, COD_ARTI, PVP_ARTI, COS_ARTI From VENCOM Where NRO_DOC = '" & TextoSql(NroDoc) & "' AND TRANSAC = '" & 251 & "' and COD_ARTI = '" & CodArti & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                    ' Unlike the sales sections, a missing VENCOM row keeps the quantity and
                    ' zeroes only the price and cost.
                    If R14.EOF = True Then
                        CanArtic = CanArtic
                        PreArtic = 0
                        CosArtic = 0
                    End If

                    If R14.EOF = False Then
                        PreArtic = R14.Fields("PVP_ARTI").Value
                        CosArtic = R14.Fields("COS_ARTI").Value
                    End If

                    R14.Close()
                    R14 = Nothing
                    R15 = Rs
                    R15.Open("Select *From SUNOC Where Nro_NOTA = '" & TextoSql(NroDoc) & "' and FEC_Nota >= '" & DateTimePicker1.Value & "' and FEC_Nota <= '" & DateTimePicker2.Value & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    ' Only notes inside the date range produce a row, and their quantity is stored
                    ' without negation.
                    If R15.EOF = False Then
                        If Not IsDBNull(R15.Fields("NRO_FAC").Value) Then
                            NroFac = R15.Fields("NRO_FAC").Value
                        Else
                            NroFac = 0
                        End If

                        FecDoc = R15.Fields("Fec_Nota").Value


                        ' The reason code selects a description from SIMOTIVO, cut to its first 35
                        ' characters for Obs; an unknown code leaves Obs empty.
                        MotObs = R15.Fields("Cod_motivo").Value
                        R16 = Rx
                        R16.Open("Select *FROM SIMOTIVO Where Cod_Motivo = '" & TextoSql(MotObs) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                        If R16.EOF = False Then
                            SipObs = Mid(R16.Fields("Des_Motivo").Value, 1, 35)
                        Else
                            SipObs = Nothing
                        End If
                        R16.Close()
                        R16 = Nothing
                        ' Reason "11" forces the quantity to 0.
                        If MotObs = "11" Then
                            CanArtic = 0
                        End If

                        ' Zero rows take Nro_Fac from the note's NRO_DOC column and leave Fecha
                        ' null; other rows use NRO_FAC (0 when null) and the note date.
                        If CanArtic = 0 Then
                            Cn.Execute("Insert Into Articulo (LINEA,Cod_Usu,Tipo_Pro,Cod_Arti,Des_Arti,COSTO,Pvp_Arti,Can_Exis,Nro_Doc,Nro_Fac,Fecha,Mot,Obs,Trans) Values ('" & TextoSql(LINEAS) & "', '" & TextoSql(innCod_Usu) & "', '" & Ord_3 & "', '" & CodArti & "', '" & TextoSql(DesArtic) & "', '" & CosArtic & "', '" & PreArtic & "', '" & CanArtic & "', '" & TextoSql(NroDoc) & "','" & TextoSql(R15.Fields("NRO_DOC").Value) & "', NULL,  '" & TextoSql(MotObs) & "', '" & TextoSql(SipObs) & "', '" & 251 & "')")
                        End If
                        If CanArtic <> 0 Then
                            Cn.Execute("Insert Into Articulo (LINEA,Cod_Usu,Tipo_Pro,Cod_Arti,Des_Arti,COSTO,Pvp_Arti,Can_Exis,Nro_Doc,Nro_Fac,Fecha,Mot,Obs,Trans) Values ('" & TextoSql(LINEAS) & "', '" & TextoSql(innCod_Usu) & "', '" & Ord_3 & "', '" & CodArti & "', '" & TextoSql(DesArtic) & "', '" & CosArtic & "', '" & PreArtic & "', '" & CanArtic & "', '" & TextoSql(NroDoc) & "', '" & TextoSql(NroFac) & "', '" & TextoSql(FecDoc) & "', '" & TextoSql(MotObs) & "', '" & TextoSql(SipObs) & "', '" & 251 & "')")
                        End If
                    End If

                    R15.Close()
                    R15 = Nothing
                    R13.MoveNext()
                Loop
                R13.Close()
                R13 = Nothing

            End If
            ' Clears the progress text that each section set.
            Label1.Text = Nothing

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the inputs to blank and both dates to today; called on load and before closing.
    ''' </summary>
    Sub Limpiar()
        Try
            txtCodAlmacen.Text = Nothing
            txtAlmacen.Text = Nothing
            Me.Text1.Text = Nothing
            DateTimePicker1.Value = Today
            DateTimePicker2.Value = Today
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Drops both work tables when the form closes; any failure is ignored, so closing never raises
    ''' an error here.
    ''' </summary>
    Private Sub frmListadoMovimientoInv_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            Cn.Execute("Drop Table Cab_Arti")
            Cn.Execute("Drop Table Articulo")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Escape closes the form.
    ''' </summary>
    Private Sub frmListadoMovimientoInv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Calls ConectADO first, then Limpiar, so the form opens with empty inputs and today's dates.
    ''' </summary>
    Private Sub frmListadoMovimientoInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Call Limpiar()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Call Limpiar()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates the inputs, then runs ArchTemporal, Actual_Inv and the report dialog in that
    ''' order, and finally logs the run in AUDITORIA.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click

        ' An empty warehouse code becomes "0", so the Integer conversion in Actual_Inv gets
        ' numeric text.
        If txtCodAlmacen.Text = Nothing Then
            txtCodAlmacen.Text = 0
        End If

        ' A reversed range resets the end date to today and stops; equal dates are allowed
        ' through.
        If DateTimePicker2.Value < DateTimePicker1.Value Then
            MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", MsgBoxStyle.Information)
            DateTimePicker2.Value = Today
            Exit Sub

        End If
        ' txtAlmacen is filled by a successful BusAlmacen lookup, so this check stops a run while
        ' no warehouse description is shown.
        If txtAlmacen.Text = Nothing Then
            MsgBox("Seleccione el Tipo de Producto", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Call ArchTemporal()
        Call Actual_Inv()
        ' The audit row is written after the dialog closes, even when the article was not found.
        ' It stores the date as short date text, the time as HH:mm:ss, and the user as code and
        ' name joined by a dash.
        rpListadoMovimientoINV.ShowDialog()

        'Registro de Auditoria
        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & TextoSql(Me.Text) & "','REPORTE GENERADO',null,null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & TextoSql(innCod_Usu) & "-" & TextoSql(innNom_Usu) & "')")
        'fin registro de auditoria

    End Sub

    ''' <summary>
    ''' Each key first goes to func.SoloNumeros. On Enter, an empty code opens frmConsAlmacenInv
    ''' with FormAct set to 221, and a typed code is looked up with BusAlmacen.
    ''' </summary>
    Private Sub txtCodAlmacen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodAlmacen.KeyPress
        func.SoloNumeros(e)
        If e.KeyChar = Chr(13) Then
            FormAct = 221
            If txtCodAlmacen.Text = Nothing Then
                frmConsAlmacenInv.ShowDialog()
            Else
                BusAlmacen()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up the typed code in TIPOPRO with STATUS 'I' and shows its description in txtAlmacen.
    ''' When no row matches, a message is shown and txtAlmacen keeps its previous text.
    ''' </summary>
    Sub BusAlmacen()
        Try
            Dim R04 As ADODB.Recordset = Rs
            R04.Open("SELECT *FROM dbo.TIPOPRO WHERE TIPO_PRO = '" & txtCodAlmacen.Text.Replace("'", "''") & "' AND STATUS = 'I'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not R04.EOF Then
                If Not IsDBNull(R04.Fields("DESCRIPCIO").Value) Then
                    txtAlmacen.Text = R04.Fields("DESCRIPCIO").Value
                End If
            ElseIf R04.EOF = True Then
                MsgBox("No existe Almacén o pertenece a uno de servicio", MsgBoxStyle.Information)
            End If
            R04.Close()
            R04 = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub txtCodAlmacen_TextChanged(sender As Object, e As EventArgs) Handles txtCodAlmacen.TextChanged

    End Sub

    ''' <summary>
    ''' Shows an error icon next to the box while it is empty, and clears the icon once it has text.
    ''' </summary>
    Private Sub txtCodAlmacen_Validated(sender As Object, e As EventArgs) Handles txtCodAlmacen.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(CType(sender, Control), "")
            Else
                erroricono.SetError(CType(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(CType(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Only the change to checked runs the lookup.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If Not RadioButton1.Checked Then
            Exit Sub
        End If
        BusAlmacen()
        ' Unchecking lets the next check fire this handler again. The reset itself raises this
        ' handler once more, which exits at once because the button is then unchecked.
        RadioButton1.Checked = False
    End Sub
End Class
