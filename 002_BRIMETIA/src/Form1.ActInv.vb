' Act_Inv runs when a direct sale ("VD") or a work order ("OT") is invoiced or closed, and walks
' each detail line of the document Nro_Docu. It looks up each line's product, copies its
' classification fields into the matching VENHIS rows, and, for inventoried products on a closed
' sale, lowers stock and reserved quantities. It then sends a semicolon-separated product record
' to a web endpoint through leerPaginaWeb. It uses the form-level recordsets Rs (detail lines) and
' Rc (product) over connection Cn, and CrearComando builds the parameterized commands. Commissions
' follow through Act_Comi only when invoicing.
Imports System.IO.Ports
Imports System.Net


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Procedimientos"
    '***************************************
    'Rutina para Actualizar el Inventario
    '***************************************
    Public Sub Act_Inv()
        ' Any failure stops processing of the remaining lines, but updates already executed for
        ' earlier lines stay applied.
        Try

            Dim xCan_Exis, xCan_Rese, xPvp_Art, xPvp_Ant, xCosto As Double
            Dim xImpuesto, xTasa_Cam As Double
            Dim xFecha, xVisib As String
            Dim xCod_Alter, xCod_Prove As String
            Dim xDes_Arti As String
            Dim xDes_Art, xParent1 As String
            Dim xCod_Casa, xInv As String
            Dim xCod_Arti, xCod_Marc, xCod_Linea As String
            Dim xSubLinea, xClase, xTip_Prov As String
            Dim xCan_Arti As Double
            Dim xFch_Fac As Date
            Dim xStatus_Vtas As String
            Dim xUrlCadena As String
            Dim xRespuesta As String
            Dim xVtasGrav, xCompGrav As String

            ' Starts as Nothing, so stock is only touched once a closed status ("C") is found
            ' below.
            xStatus_Vtas = Nothing

            '****************************************************
            'Para crear inventario la venta debe estar cerrada
            '****************************************************
            If Tpo_Vta = "VD" Then
                ' Direct sales always count as closed, so they always qualify for stock changes.
                xStatus_Vtas = "C"
            ElseIf Tpo_Vta = "OT" Then
                ' An order's status comes from its SUORD header. A missing order or a null
                ' STATUS_VTAS leaves xStatus_Vtas as Nothing, so no stock change is made for it.
                Rs.Open("SELECT *FROM SUORD WHERE NRO_ORDEN = '" & Nro_Docu & "'", Cn)
                If Not Rs.EOF Then
                    If Not IsDBNull(Rs.Fields("STATUS_VTAS").Value) Then
                        xStatus_Vtas = (Rs.Fields("STATUS_VTAS").Value)
                    End If
                End If
                ' Rs is closed here so it can be reopened below for the detail lines.
                Rs.Close()
            End If

            ' Only the "Facturar" and "Cerrar" actions touch history, stock or the web record;
            ' other Combo2 values skip straight past.
            If Combo2.Text = ("Facturar") Or Combo2.Text = ("Cerrar") Then
                '******************************************************
                'Actualiza Movimientos Detallados de Productos SUFAC_1 - SUORD_1 - VENHIS
                '******************************************************
                If Tpo_Vta = "OT" Then Rs.Open("Select *FROM SUORD_1 Where Nro_Orden = '" & Nro_Docu & "'", Cn)
                ' The detail table depends on the document type: SUORD_1 is keyed by order number
                ' and SUFAC_1 by invoice number.
                If Tpo_Vta = "VD" Then Rs.Open("Select *FROM SUFAC_1 Where Nro_Fac = '" & Nro_Docu & "'", Cn)

                Do While Not Rs.EOF
                    xCod_Arti = Rs.Fields("Cod_Arti").Value
                    ' This is the quantity sold on this line and is subtracted from both stock
                    ' figures below.
                    xCan_Arti = Rs.Fields("Can_Arti").Value

                    'Actualiza la historia de ventas
                    Rc.Open(CrearComando("select *From Producto where Cod_Arti = ?", xCod_Arti))

                    ' A line whose product code is not in Producto is skipped entirely: no history
                    ' update, no stock change and no web record.
                    If Not Rc.EOF Then
                        If Not IsDBNull(Rc.Fields("FABRI_CASA").Value) Then xCod_Casa = Rc.Fields("FABRI_CASA").Value Else xCod_Casa = Nothing
                        If Not IsDBNull(Rc.Fields("MODELO").Value) Then xParent1 = Rc.Fields("MODELO").Value Else xParent1 = Nothing
                        If Not IsDBNull(Rc.Fields("COLOR").Value) Then xCod_Marc = Rc.Fields("COLOR").Value Else xCod_Marc = Nothing
                        If Not IsDBNull(Rc.Fields("LINEA").Value) Then xCod_Linea = Rc.Fields("LINEA").Value Else xCod_Linea = Nothing
                        If Not IsDBNull(Rc.Fields("SUB_LINEA").Value) Then xSubLinea = Rc.Fields("SUB_LINEA").Value Else xSubLinea = Nothing
                        If Not IsDBNull(Rc.Fields("CLASE").Value) Then xClase = Rc.Fields("CLASE").Value Else xClase = Nothing
                        If Not IsDBNull(Rc.Fields("TIPO_VISI").Value) Then xVisib = Rc.Fields("TIPO_VISI").Value Else xVisib = Nothing
                        ' Null numeric fields default to 0 and null text fields to Nothing, so the
                        ' parameters built by CrearComando never receive a DBNull.
                        If Not IsDBNull(Rc.Fields("PVP_ANT").Value) Then xPvp_Ant = Rc.Fields("PVP_ANT").Value Else xPvp_Ant = 0
                        If Not IsDBNull(Rc.Fields("COD_PROV").Value) Then xCod_Prove = Rc.Fields("COD_PROV").Value Else xCod_Prove = Nothing
                        If Not IsDBNull(Rc.Fields("INVENTARIO").Value) Then xInv = Rc.Fields("INVENTARIO").Value Else xInv = Nothing
                        ' Existence and reserved quantities are read before any update. With
                        ' CAN_EXIS 10, CAN_RESE 5 and a line quantity of 3, the updates below
                        ' write 7 and 2.
                        If Not IsDBNull(Rc.Fields("CAN_EXIS").Value) Then xCan_Exis = Rc.Fields("CAN_EXIS").Value Else xCan_Exis = 0
                        If Not IsDBNull(Rc.Fields("CAN_RESE").Value) Then xCan_Rese = Rc.Fields("CAN_RESE").Value Else xCan_Rese = 0


                        '*************************************************************
                        'Actualiza los datos de los Productos a Detalles de Venta
                        '*************************************************************
                        If xNotaEntre = False Then
                            ' The history rows are matched by Nro_Ref_Fac and not by Nro_Docu,
                            ' together with the product code. Each value is passed as text because
                            ' CrearComando takes only strings.
                            CrearComando("Update VENHIS Set Casa = ?, modelo = ?, color = ?, Linea = ?, Sub_Linea = ?, clase = ?, " & _
                                         "Tipo_Visi = ?, pvp_ante  = ?,  Cod_Prov = ? where Nro_Fac = ? and Cod_arti = ?", _
                                         xCod_Casa, xParent1, xCod_Marc, xCod_Linea, xSubLinea, xClase, _
                                         xVisib, CStr(xPvp_Ant), xCod_Prove, CStr(Nro_Ref_Fac), xCod_Arti).Execute()
                        End If
                        'Termina la actualizacion de detalles de ventas
                        If xInv = ("I") And xStatus_Vtas = "C" Then
                            'Actualiza la Existencia Actual
                            CrearComando("Update Producto set Can_Exis = ? where Cod_Arti = ?", _
                                         CStr(CDbl(xCan_Exis) - xCan_Arti), xCod_Arti).Execute()

                            'Colocado Enero/05
                            'Resta la cantidad de la mercaderia que se esta vendiendo
                            CrearComando("Update Producto set Can_Rese = ? where Cod_Arti = ?", _
                                         CStr(CDbl(xCan_Rese) - xCan_Arti), xCod_Arti).Execute()

                            ' These reads run only for inventoried products on closed sales, since
                            ' they feed just the web record.
                            If Not IsDBNull(Rc.Fields("TIPO_PRO").Value) Then xTip_Prov = Rc.Fields("TIPO_PRO").Value Else xTip_Prov = 0
                            If Not IsDBNull(Rc.Fields("DES_ARTI").Value) Then xDes_Arti = Rc.Fields("DES_ARTI").Value Else xDes_Arti = 0
                            If Not IsDBNull(Rc.Fields("PVP_ARTI").Value) Then xPvp_Art = Rc.Fields("PVP_ARTI").Value Else xPvp_Art = 0
                            ' Existence is recomputed locally from the CAN_EXIS field minus the
                            ' line quantity (10 - 3 = 7 in the earlier example) and is sent as the
                            ' post-sale figure.
                            If Not IsDBNull(Rc.Fields("CAN_EXIS").Value) Then xCan_Exis = Rc.Fields("CAN_EXIS").Value Else xCan_Exis = 0
                            xCan_Exis = xCan_Exis - xCan_Arti
                            If Not IsDBNull(Rc.Fields("COSTO").Value) Then xCosto = Rc.Fields("COSTO").Value Else xCosto = 0
                            If Not IsDBNull(Rc.Fields("IMPUESTO").Value) Then xImpuesto = Rc.Fields("IMPUESTO").Value Else xImpuesto = 0

                            ' A missing entry date falls back to today, and is then reformatted
                            ' below.
                            If Not IsDBNull(Rc.Fields("FEC_ING").Value) Then xFecha = Rc.Fields("FEC_ING").Value Else xFecha = Today
                            If Not IsDBNull(Rc.Fields("COD_PROV").Value) Then xCod_Prove = Rc.Fields("COD_PROV").Value Else xCod_Prove = Nothing
                            If Not IsDBNull(Rc.Fields("factor").Value) Then xTasa_Cam = Rc.Fields("factor").Value Else xTasa_Cam = 0
                            If Not IsDBNull(Rc.Fields("VTAS_GRAV").Value) Then xVtasGrav = Rc.Fields("VTAS_GRAV").Value Else xVtasGrav = Nothing
                            If Not IsDBNull(Rc.Fields("COMP_GRAV").Value) Then xCompGrav = Rc.Fields("COMP_GRAV").Value Else xCompGrav = Nothing
                            If Not IsDBNull(Rc.Fields("COD_ALTER").Value) Then xCod_Alter = Rc.Fields("COD_ALTER").Value Else xCod_Alter = Nothing


                            '**************************************************************
                            xFch_Fac = CDate(xFecha)
                            ' The entry date is written as year-month-day, and this single value
                            ' fills all three date slots of the record.
                            xFecha = xFch_Fac.ToString("yyyy-MM-dd")
                            ' Semicolons separate the fields of the record and slashes would split
                            ' the URL path, so both are turned into spaces in the description and
                            ' the alternate code.
                            xDes_Arti = Replace(xDes_Arti, "/", " ")
                            xDes_Art = Replace(xDes_Arti, ";", " ")
                            xCod_Alter = Replace(xCod_Alter, ";", " ")
                            xCod_Alter = Replace(xCod_Alter, "/", " ")
                            ' The text fields are escaped for use in a URL. If(x, "") turns
                            ' Nothing into an empty field so EscapeDataString does not receive
                            ' null.
                            xDes_Art = Uri.EscapeDataString(If(xDes_Art, ""))
                            xClase = Uri.EscapeDataString(If(xClase, ""))
                            xCod_Casa = Uri.EscapeDataString(If(xCod_Casa, ""))
                            xCod_Prove = Uri.EscapeDataString(If(xCod_Prove, ""))
                            xCod_Alter = Uri.EscapeDataString(If(xCod_Alter, ""))

                            'Para evitar errores de seguridad  
                            If xUrlSecurity = 1 Then
                                ' This setting is process-wide on ServicePointManager, so it also
                                ' applies to every later HTTP connection, not just this request.
                                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                            End If

                            ' Each field's position is fixed by the order of concatenation, so
                            ' inserting or removing a value shifts every later field. "NA" and the
                            ' literal 1 and "I" fill fixed slots, and numbers appear in their
                            ' default string form.
                            xUrlCadena = xUrlProtocol + xUrlDomain + "/ligajusticiaproducto/" & Uri.EscapeDataString(xCod_Arti) & ";" & xTip_Prov & ";" & xDes_Art & ";" & xPvp_Art & _
                                         ";" & xCan_Exis & ";" & xCosto & ";" & xImpuesto & ";" & innCod_Suc & ";" & "NA" & ";" & "NA" & ";" & "NA" & ";" & _
                                         "NA;" & xClase & ";" & 1 & ";" & xCod_Casa & ";" & "NA" & ";NA;" & xFecha & ";" & xFecha & ";" & _
                                         xFecha & ";" & xCosto & ";" & xCod_Prove & ";NA;" & xPvp_Art & ";" & xTasa_Cam & ";" & xVtasGrav & ";" & xCompGrav & ";" & xCod_Alter & ";I;" & 1 & ";" & xTasa_Cam & ";" & xCodDivisa & ";" & xTasaVigen

                            ' One request is made for each qualifying detail line, inside the
                            ' loop.
                            xRespuesta = leerPaginaWeb(xUrlCadena)

                        End If
                    End If
                    ' Rc must be closed before the next iteration reopens it, because ADO refuses
                    ' to open a recordset that is already open.
                    Rc.Close()

                    ' Advancing Rs is what ends the loop once the last detail line has been
                    ' handled.
                    Rs.MoveNext()
                Loop
                Rs.Close()
            End If

            ' Commissions are processed only for "Facturar", after all lines are done; "Cerrar"
            ' stops here.
            If Combo2.Text = ("Facturar") Then Act_Comi()

        Catch ex As Exception
            ' Whichever recordsets were left open are closed so later calls can reopen them.
            If Rc.State <> ADODB.ObjectStateEnum.adStateClosed Then Rc.Close()
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            ' Inside a Catch, VB fills Err from the caught exception, so this shows the
            ' exception's message.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Builds an unexecuted ADODB command on Cn. Callers either call Execute or hand it to Rc.Open.
    ''' Values bind positionally to the "?" placeholders, so their count and order must match the
    ''' SQL.
    ''' </summary>
    Private Function CrearComando(ByVal xSql As String, ByVal ParamArray xValores() As String) As ADODB.Command
        Dim xCmd As New ADODB.Command
        xCmd.ActiveConnection = Cn
        xCmd.CommandText = xSql
        xCmd.CommandType = ADODB.CommandTypeEnum.adCmdText
        For Each xValor As String In xValores
            ' Nothing becomes an empty string, so a null value is sent as "" and never as a
            ' database NULL.
            Dim xTexto As String = If(xValor, "")
            ' Every parameter is an input wide-string, and its size is the text length but at
            ' least 1. An empty value therefore still has a positive declared size, while "ABC"
            ' gets size 3.
            xCmd.Parameters.Append(xCmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, _
                                   ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, xTexto.Length), xTexto))
        Next
        Return xCmd
    End Function
#End Region

End Class
