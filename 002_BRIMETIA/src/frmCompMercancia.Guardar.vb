' Records a goods receipt from the entry grid in a single database transaction, then prints it and
' clears the form. Guardar first runs the receipt and invoice checks, then handles each grid row
' that has a product code. For each one it reads the stored product, inserts a SIPED line,
' recomputes the weighted average cost, updates PRODUCTO and adds an INVTRA movement. When the
' cloud flag is set, it also sends the line and the product to a remote URL. After the loop it
' writes the payable and audit rows and the Control counters, then commits; the partial-load
' cleanup runs after the commit. SqlTexto escapes text for SQL literals, and TextoRuta makes text
' fit into a URL path.
Imports ADODB
Imports BRIMETIA.ConexionesBD
Imports System.Net
Partial Public Class frmCompMercancia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is written unless Procede is True once the validation calls have run. All numeric
    ''' inputs are read from grid cells and text boxes through Convert. A value that can't be
    ''' converted inside the Try rolls back everything written so far and shows the error message.
    ''' </summary>
    Public Sub Guardar()
        Dim Cost_Exis As Double
        Dim Costo_total_Entradas As Double
        Dim Casa As String
        Dim Clas As String
        Dim Cod_Arti As String
        Dim DesArti As String
        Dim Cos_Uni As Double
        Dim Cos_Tot As Double
        Dim Can_Arti As Double
        Dim Pvp_Arti As Double
        Dim Des_PvpArti As Double
        Dim Cant_Desc As Double
        Dim MtoIva As Double
        Dim Cos_Pun As Double
        Dim Iva_Arti As Double
        Dim Exi_Ini As Double
        Dim Maximo As String
        Dim NroOrden As Integer
        Dim Artis As String
        Dim Motivo As String
        Dim Modelo As String
        Dim fecha As Date
        Dim CodiAlteAux1 As String
        Dim CodiAlteAux2 As String
        Dim ctapagar As String
        Dim Exento1 As Double
        Dim Gravable1 As Double
        Dim Impuesto1 As Double
        Dim Total1 As Double
        Dim Tipo_Pro As Integer
        Dim CanMinimaInv As Integer
        Dim Can_Recib As Double
        ' This tracks whether a rollback is owed. An error raised before BeginTrans or after
        ' CommitTrans skips the rollback, so a committed receipt stays committed.
        Dim enTransaccion As Boolean = False
        ' A receipt loaded from a pre-load keeps its receipt number, so the lookup here and the
        ' Control update before the commit are both skipped for it.
        If xPedidoProvienePrecarga = False Then
            ' validar y Actualizar Ultima Recepcion
            Bus_Ult_Recp()
        End If
        ' validar y Actualizar Ultima Factura
        Bus_Fac_Proc()
        ' These three calls run outside the Try, so an exception from them reaches the caller
        ' instead of the message box below.
        ValidarCarga()
        If txtProveedor.Text = vbNullString Then
            MessageBox.Show("Campo proveedor es requerido")
            Return
        End If
        Try

            ' A missing code, invoice or control number only shows a message. No transaction is
            ' started, so nothing is written.
            If txtCodProv.Text = vbNullString Or txtFactura.Text = vbNullString Or txtControl.Text = vbNullString Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Else
                If Procede = True Then
                    Maximo = vbNullString
                    Artis = vbNullString
                    Motivo = vbNullString
                    Modelo = vbNullString
                    Casa = vbNullString
                    Clas = vbNullString
                    ' FormatDateTime turns the picker value into short-date text, and assigning
                    ' that text back to a Date drops the time part. This value is later stored as
                    ' the invoice date, while Today is stored as the entry date.
                    fecha = FormatDateTime(DateTimePicker1.Value, DateFormat.ShortDate)
                    If txtDiaVence.Text = vbNullString Then
                        txtDiaVence.Text = 0
                    End If
                    If txtOrden.Text = vbNullString Then
                        txtOrden.Text = 0
                    End If
                    Dim Stock As Double
                    Dim Pev As Double
                    Dim ncos As Double
                    Dim sPVP As Double
                    Dim F_Venc As Integer
                    Dim FechaHoy As String
                    Dim Fecha_American As String
                    Dim DescripAux1 As String
                    Dim DescripAux2 As String
                    Dim proveedorAux1 As String
                    Dim proveedorAux2 As String
                    ' Every SIPED, PRODUCTO, INVTRA, CTAPAG, AUDITORIA and Control write up to
                    ' CommitTrans belongs to this one transaction.
                    Cn.BeginTrans()
                    enTransaccion = True
                    ' Rows with an empty code are skipped, which includes the grid's blank new
                    ' row. The progress bar still advances for every row.
                    For Each row As DataGridViewRow In DataGridView1.Rows
                        'comprobando valores nulos
                        Cod_Arti = Convert.ToString(row.Cells(0).Value)
                        DesArti = Convert.ToString(row.Cells(2).Value)

                        If Cod_Arti <> vbNullString Then
                            Frame4.Visible = True
                            ' The description is cut to its first 250 characters before it is
                            ' stored.
                            DesArti = Mid(Convert.ToString(row.Cells(2).Value), 1, 250)
                            Can_Arti = Convert.ToDouble(row.Cells(3).Value) ' cantidad a recepcionar
                            Cos_Uni = Convert.ToDouble(row.Cells(4).Value) '  Costo en la moneda del proveedor
                            Iva_Arti = Convert.ToDouble(row.Cells(8).Value) 'Impuesto
                            Des_PvpArti = Convert.ToDouble(row.Cells(6).Value) ' Descuento
                            Pvp_Arti = Convert.ToDouble(row.Cells(7).Value)
                            ' The cell value is read as a Double and then rounded into the Integer
                            ' variable.
                            Tipo_Pro = Convert.ToDouble(row.Cells(9).Value)
                            ' The worked figures below use cost 10 and quantity 3, which give a
                            ' total of 30 in the supplier's currency.
                            Cos_Tot = Cos_Uni * Can_Arti 'Costo * Cantidad en la moneda del proveedor
                            ' A receipt in local currency has no rate (0); its cost is kept as it is.
                            If xTasaVigen <> 0 Then Cos_Pun = Cos_Tot / xTasaVigen Else Cos_Pun = Cos_Tot  'cost Mon del proveedor / la Tasa de la recepcion
                            ' This turns the discount percentage into an amount. With 30 and 10
                            ' percent it gives 3, and that amount is only recorded: it is not
                            ' subtracted from Cos_Tot.
                            Cant_Desc = Cos_Tot * Des_PvpArti / 100
                            ' With a 16 percent tax, 30 gives a tax amount of 4.8. A zero rate
                            ' gives 0.
                            If Iva_Arti <> 0 Then    ' Calculo el porcentaje x la cantidad del producto
                                MtoIva = ((Cos_Tot * Iva_Arti) / 100)
                            ElseIf Iva_Arti = 0 Then
                                MtoIva = 0
                            End If
                            ' Redondeo datos
                            Cos_Tot = Math.Round(Cos_Tot, 2)
                            Cant_Desc = Math.Round(Cant_Desc, 2)
                            MtoIva = Math.Round(MtoIva, 2)
                            'Buscando PVP ultimo costo/existencia
                            Stock = 0
                            Pev = 0
                            ncos = 0
                            Casa = vbNullString
                            Clas = vbNullString
                            sPVP = 0

                            With Rs
                                ' Rs is opened and closed again for every row, so it must be
                                ' closed when this line runs.
                                .Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & SqlTexto(Cod_Arti) & "'", Cn,
                                      CursorTypeEnum.adOpenUnspecified,
                                      LockTypeEnum.adLockUnspecified) ' abro la tala
                                If .EOF = False Then ' Sin no esta vacia busco la poscion q deseo 
                                    If Not IsDBNull(.Fields("CAN_EXIS").Value) Then
                                        Stock = .Fields("CAN_EXIS").Value ' obtengo la existencia anterior
                                    Else
                                        Stock = 0 ' sino hay existencia entonces = 0
                                    End If
                                    If Not IsDBNull(.Fields("PVP_ARTI").Value) Then
                                        Pev = .Fields("PVP_ARTI").Value ' obtengo pv anterior
                                    Else
                                        Pev = 0
                                    End If
                                    If Not IsDBNull(.Fields("COSTO").Value) Then
                                        ncos = .Fields("COSTO").Value ' obtengo costo anterior
                                    Else
                                        ncos = 0
                                    End If

                                    If Not IsDBNull(.Fields("FABRI_CASA").Value) Then
                                        Casa = .Fields("FABRI_CASA").Value ' obtengo la casa fabricante
                                    Else
                                        Casa = Nothing
                                    End If

                                    If Not IsDBNull(.Fields("CLASE").Value) Then
                                        Clas = .Fields("CLASE").Value ' obtengo la clase
                                    Else
                                        Clas = vbNullString
                                    End If
                                    ' The price factor is used only for a product that was found.
                                    ' Otherwise sPVP stays 0, and the new price falls back to the
                                    ' previous one.
                                    sPVP = sPVPFactor
                                End If
                                .Close()
                            End With
                            Exi_Ini = Stock ' existencia anterior
                            ' Text that isn't numeric throws here, inside the transaction, and the
                            ' whole receipt is rolled back.
                            NroOrden = Convert.ToDouble(txtOrden.Text)
                            F_Venc = Convert.ToDouble(txtDiaVence.Text)


                            ' The two inserts differ only in the COD_TRANSPORTE column, which
                            ' takes Usuario. Both store the previous price as PVP_ARTI and Cos_Uni
                            ' in both COST_UNI and COST_PRO. Maximo and Artis are always empty
                            ' here. Numbers and dates are concatenated as text in the current
                            ' culture's format.
                            If xValTransporte = True Then
                                Cn.Execute _
                                    ("INSERT INTO SIPED (COD_SUC,NRO_PEDI,COD_ARTI,DES_ARTI,CAN_ARTI,PVP_ARTI,COST_UNI,COST_TOT,P_IMPUESTO," &
                                     "B_IMPUESTO,CAN_ANTE,COD_PROV,NRO_FACT,NRO_ORDEN,FECHA,TIPO_SUC,TIPO_DIVI,TASA_CAMB,COST_MON,COST_PRO," &
                                     "CONTROL,NOM_PROV,P_DESC,B_DESC,CD_PAGO,STATUS,USUARIO,STA_ENTRADA,Nota_Entrega,FECHA_FACT,COD_TRANSPORTE) VALUES ('" &
                                     innCod_Suc & "', '" &
                                     SqlTexto(lblUlt_Recep.Text) & "', '" & SqlTexto(Cod_Arti) & "', '" & SqlTexto(DesArti) & "', '" & Can_Arti & "', '" & Pev &
                                     "', '" & Cos_Uni & "', '" &
                                     Cos_Tot & "', '" & Iva_Arti & "', '" & MtoIva & "', '" & Exi_Ini & "', '" & SqlTexto(txtCodProv.Text) &
                                     "', '" & SqlTexto(txtFactura.Text) & "', '" & NroOrden & "', '" & Today & "', '" & Maximo & "', '" & xCodDivisa &
                                     "', '" & xTasaVigen & "', '" & Cos_Pun & "', '" & Cos_Uni & "', '" & SqlTexto(txtControl.Text) & "', '" &
                                     SqlTexto(txtProveedor.Text) & "', '" & Des_PvpArti & "', '" & Cant_Desc & "', '" & F_Venc & "', '" & Artis &
                                     "', '" & SqlTexto(innCod_Usu) & "', '" & Sta_Entra & "', '" & SqlTexto(txtFactura.Text) & "', '" & fecha & "', '" & SqlTexto(Usuario) & "')")
                            Else
                                Cn.Execute _
                                    ("INSERT INTO SIPED (COD_SUC,NRO_PEDI,COD_ARTI,DES_ARTI,CAN_ARTI,PVP_ARTI,COST_UNI,COST_TOT,P_IMPUESTO," &
                                     "B_IMPUESTO,CAN_ANTE,COD_PROV,NRO_FACT,NRO_ORDEN,FECHA,TIPO_SUC,TIPO_DIVI,TASA_CAMB,COST_MON,COST_PRO,CONTROL," &
                                     "NOM_PROV,P_DESC,B_DESC,CD_PAGO,STATUS,USUARIO,STA_ENTRADA,Nota_Entrega,FECHA_FACT) VALUES ('" & innCod_Suc &
                                     "', '" &
                                     SqlTexto(lblUlt_Recep.Text) & "', '" & SqlTexto(Cod_Arti) & "', '" & SqlTexto(DesArti) & "', '" & Can_Arti & "', '" & Pev & "', '" & Cos_Uni &
                                     "', '" &
                                     Cos_Tot & "', '" & Iva_Arti & "', '" & MtoIva & "', '" & Exi_Ini & "', '" & SqlTexto(txtCodProv.Text) & "', '" & SqlTexto(txtFactura.Text) &
                                     "', '" & NroOrden & "', '" & Today & "', '" & Maximo & "', '" & xCodDivisa & "', '" & xTasaVigen & "', '" & Cos_Pun & "', '" & Cos_Uni & "', '" &
                                     SqlTexto(txtControl.Text) & "', '" & SqlTexto(txtProveedor.Text) & "', '" & Des_PvpArti & "', '" & Cant_Desc & "', '" & F_Venc & "', '" & Artis & "', '" &
                                     SqlTexto(innCod_Usu) & "', '" & Sta_Entra & "', '" & SqlTexto(txtFactura.Text) & "', '" & fecha & "')")
                            End If



                            ' Remote sync of the receipt line. Any failure is swallowed, the
                            ' response is ignored, and the local save goes on either way.
                            If xStCloud = "x" Then
                                Try
                                    Fecha_American = Today.ToString("yyyy-MM-dd")
                                    FechaHoy = fecha.ToString("yyyy-MM-dd")

                                    ' Slashes in the description become spaces, and TextoRuta also
                                    ' removes ';', '?' and '#'. Each value therefore stays a
                                    ' single field of the path.
                                    DescripAux1 = Replace(DesArti, "/", " ")
                                    DescripAux2 = TextoRuta(DescripAux1)

                                    proveedorAux1 = Replace(txtProveedor.Text, ";", " ")
                                    proveedorAux2 = TextoRuta(proveedorAux1)

                                    ' This sets the protocol for the whole process through
                                    ' ServicePointManager, not just for this request.
                                    If xUrlSecurity = 1 Then
                                        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                                    End If
                                    ' The fields follow the SIPED column order, with the literal
                                    ' text null standing in for the empty TIPO_SUC and STATUS
                                    ' values. The dates are sent as yyyy-MM-dd.
                                    Dim Cadena As String = innCod_Suc & ";" &
                                                           lblUlt_Recep.Text & ";" & Cod_Arti & ";" & DescripAux2 & ";" & Can_Arti & ";" &
                                                           Pev &
                                                           ";" & Cos_Uni & ";" & Cos_Tot & ";" & Iva_Arti & ";" & MtoIva &
                                                           ";" & Exi_Ini & ";" & txtCodProv.Text & ";" & TextoRuta(txtFactura.Text) & ";" & NroOrden & ";" &
                                                           Fecha_American & ";null;" &
                                                           "" & xCodDivisa & ";" & xTasaVigen & ";" & Cos_Pun & ";" & Cos_Uni & ";" &
                                                           TextoRuta(txtControl.Text) &
                                                           ";" & proveedorAux2 & ";" & Des_PvpArti & ";" & Cant_Desc & ";" & F_Venc & ";null;" &
                                                           "" & innCod_Usu & ";" & Sta_Entra & ";" & TextoRuta(txtFactura.Text) & ";" & FechaHoy & ";" & Usuario
                                    Dim Urlservidor As String = "" & xUrlProtocol & "" & xUrlDomain & "/ligajusticiasiped/" & Cadena
                                    Dim CadenaRespuesta As String = leerPaginaWeb(Urlservidor)

                                Catch ex As Exception
                                End Try
                            End If
                            'Actualizacion del PVP
                            Costo_total_Entradas = Can_Arti * Cos_Uni
                            ' This is a weighted average of the current stock and the new receipt.
                            ' Stock 10 at 4 (40) plus 5 received at 10 (50) gives 90 / 15 = 6.
                            Cost_Exis = Stock * ncos
                            ' When received quantity plus stock equals zero, for example 5
                            ' received against stock -5, the average can't be divided, so the unit
                            ' cost is used instead.
                            If (Can_Arti + Stock) <> 0 Then
                                Costo_total_Entradas = (Costo_total_Entradas + Cost_Exis) / (Can_Arti + Stock)
                            Else
                                Costo_total_Entradas = Cos_Uni
                            End If

                            ' The received quantity is kept for the INVTRA movement, because
                            ' Can_Arti now becomes the new stock figure.
                            Can_Recib = Can_Arti
                            Can_Arti = Can_Arti + Stock
                            ' Amounts are multiplied by the rate in one case and divided by it in
                            ' the other, for example 10 at a rate of 5 becomes 50. Any other
                            ' combination of the two flags leaves them unchanged. The averaged
                            ' cost is scaled together with the unit cost.
                            If sPVP_MonEXT = vbNullString Then
                                If xTipoMenda <> "x" Then
                                    Cos_Uni = Cos_Uni * xTasaVigen ' Conversion del monto de la moneda extranjera a Bolivares 
                                    Costo_total_Entradas = Costo_total_Entradas * xTasaVigen
                                End If
                            ElseIf sPVP_MonEXT = "x" Then
                                If xTipoMenda = "x" Then
                                    Cos_Uni = Cos_Uni / xTasaVigen
                                    Costo_total_Entradas = Costo_total_Entradas / xTasaVigen
                                End If
                            End If
                            ' FormatNumber returns text that is read back into the Double, which
                            ' keeps two decimals.
                            Pvp_Arti = FormatNumber(Pvp_Arti, 2) 'Para conservar solo 2 digitos 

                            Costo_total_Entradas = FormatNumber(Costo_total_Entradas, 2) 'Para conservar solo 2 digitos 

                            ' The new price is the factor times the converted cost, for example
                            ' 1.3 times 50 gives 65. Without a factor the previous price is kept.
                            ' The price typed in the grid is not used for this.
                            If sPVP = 0 Then
                                sPVP = Pev
                            Else
                                sPVP = sPVP * Cos_Uni
                            End If


                            sPVP = FormatNumber(sPVP, 2)
                            ' Stock becomes the old stock plus the received quantity, with the new
                            ' price, the average cost and the last unit cost. The product also
                            ' takes this supplier's code.
                            Cn.Execute("Update Producto set COD_PROV = '" & SqlTexto(txtCodProv.Text) & "', CAN_EXIS = '" & Can_Arti & "', Pvp_Arti = '" &
                                       sPVP & "', COST_PROM = '" & Costo_total_Entradas & "',  COSTO = '" &
                                       Cos_Uni & "' where Cod_Arti = '" & SqlTexto(Cod_Arti) & "'")
                            ' The product is sent to the remote service with the new stock and
                            ' costs. Its alternate code comes from addCodiAlte, which is form
                            ' state set elsewhere, for example by the spreadsheet import. Failures
                            ' are swallowed.
                            If xStCloud = "x" Then
                                'SINCRONIZAR INVE
                                Try
                                    Fecha_American = Today.ToString("yyyy-MM-dd")
                                    FechaHoy = fecha.ToString("yyyy-MM-dd")
                                    DescripAux1 = Replace(DesArti, ";", " ")
                                    DescripAux2 = TextoRuta(DescripAux1)

                                    CodiAlteAux1 = Replace(addCodiAlte, ";", " ")
                                    CodiAlteAux2 = TextoRuta(CodiAlteAux1)
                                    If xUrlSecurity = 1 Then
                                        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                                    End If
                                    Dim Cadena As String = Cod_Arti & ";" & Tipo_Pro & ";" & DescripAux2 & ";" & Pev &
                                                           ";" & Can_Arti & ";" & Cos_Uni & ";" & Iva_Arti & ";" & innCod_Suc &
                                                           ";NA;NA;NA;NA;" & Clas_Loc & ";" & 1 & ";" & Casa &
                                                           ";NA;NA;" & Fecha_American & ";" & "" & Fecha_American & ";" & Fecha_American & ";" &
                                                           Costo_total_Entradas & ";" & txtCodProv.Text & ";NA;" & Pev & ";" & sPVP &
                                                           ";" & txtTmpVtas_Loc.Text & ";" & txtTmpComp_Loc.Text & ";" & CodiAlteAux2 & ";I;" & 1 & ";" & sPVP & ";" &
                                                           xCodDivisa & ";" & xTasaVigen & ""
                                    Dim Urlservidor As String = "" & xUrlProtocol & "" & xUrlDomain & "/ligajusticiaproducto/" & Cadena
                                    Dim CadenaRespuesta As String = leerPaginaWeb(Urlservidor)


                                Catch ex As Exception
                                End Try
                            End If
                            ' The receipt number is read as an Integer and used as the movement's
                            ' document number. Text that isn't numeric rolls the receipt back.
                            CanMinimaInv = Convert.ToDouble(lblUlt_Recep.Text)
                            ' One movement per line, with the fixed transaction code 122. It holds
                            ' the received quantity, not the new stock, and the cost after
                            ' currency conversion.
                            Cn.Execute(
                                "INSERT INTO INVTRA (COD_SUC,NRO_DOC,NRO_FAC,FECHA,TRANSAC,TIPO_PRO,CAN_ARTI,COSTO,COD_ARTI,DES_ARTI,MOTIVO," &
                                "CASA,MODELO,COLOR,LINEA,SUB_LINEA,CLASE,TIPO_VISI,USUARIO,CONTROL) VALUES ('" & innCod_Suc & "', '" & CanMinimaInv &
                                "', '" & SqlTexto(txtFactura.Text) & "', '" & Today & "', '" &
                                122 & "', '" & Tipo_Pro & "', '" & Can_Recib & "', '" & Cos_Uni &
                                "', '" & SqlTexto(Cod_Arti) & "', '" & SqlTexto(DesArti) & "', '" &
                                Motivo & "', '" & SqlTexto(Casa) & "', '" & Modelo & "', 'NA', 'NA', 'NA', '" & SqlTexto(Clas) & "', 'NA', '" & SqlTexto(innCod_Usu) &
                                "', '" & SqlTexto(txtControl.Text) & "')")
                        End If
                        ' The progress bar is capped at xMaximoProgr. DoEvents lets the form
                        ' repaint, and handle other events, while the transaction is still open.
                        If ProgressBar1.Value < xMaximoProgr Then
                            ProgressBar1.Value += 1
                            Application.DoEvents()
                        End If
                    Next
                    ' The "F" branch adds a payable plus two audit rows, one under a fixed process
                    ' name and one under the form caption. Any other value writes a single
                    ' delivery-note audit row.
                    If Sta_Entra = "F" Then ' Si no hay factura en la recepcion registro solo nota de entrega
                        'Se Agrega la cuentas por pagar
                        ctapagar = vbNullString
                        ' Header totals come from the text boxes and must be numeric, or the
                        ' receipt rolls back.
                        Exento1 = Convert.ToDouble(txtExento.Text)
                        Gravable1 = Convert.ToDouble(txtGravable.Text)
                        Impuesto1 = Convert.ToDouble(txtImpuesto.Text)
                        Total1 = Convert.ToDouble(txtTotal.Text)
                        With Rs
                            ' The branch's company code becomes the payable's COD_EMP. Without a
                            ' GEMPRESA row it stays empty.
                            .Open("SELECT *FROM GEMPRESA WHERE COD_SUC = '" & innCod_Suc & "'", Cn, CursorTypeEnum.adOpenUnspecified,
                                  LockTypeEnum.adLockUnspecified) ' abro la tala
                            If .EOF = False Then ' Sin no esta vacia busco la poscion q deseo 
                                ctapagar = .Fields("COD_EMP").Value
                            End If
                            .Close()
                        End With
                        ' Totals are converted by the rate only when xTipoMenda is empty. The
                        ' audit rows below use the unconverted text-box values.
                        If xTipoMenda = vbNullString Then
                            Exento1 = FormatNumber(Exento1 * xTasaVigen, 2)
                            Gravable1 = FormatNumber(Gravable1 * xTasaVigen, 2)
                            Impuesto1 = FormatNumber(Impuesto1 * xTasaVigen, 2)
                            Total1 = FormatNumber(Total1 * xTasaVigen, 2)
                        End If
                        F_Venc = Convert.ToDouble(txtDiaVence.Text)
                        ' The payable reuses Ult_ID as its ID, with fixed payment code '00001',
                        ' condition 'B' and status 'A'. OBS takes Artis, which is empty.
                        Cn.Execute _
                            ("Insert Into CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,IVA,NETO,OBS,FEC_FACT,STATUS) Values ('" &
                             Ult_ID & "', '" & Today & "', '" & SqlTexto(ctapagar) & "', '" & SqlTexto(txtCodProv.Text) & "', '00001', 'B', '" & SqlTexto(txtFactura.Text) & "', '" &
                             SqlTexto(txtControl.Text) & "', '" & F_Venc & "', '" &
                             Exento1 & "', '" & Gravable1 & "', '" & Impuesto1 & "', '" & xPorc_IVA & "','" & Total1 & "', '" & Artis & "', '" & fecha & "', 'A')")
                        ' In VB, + binds tighter than &, so MONTO is the numeric sum of taxable
                        ' and exempt amounts, for example 100 + 20 = 120, and not "10020".
                        Cn.Execute _
                            ("INSERT INTO AUDITORIA " &
                             "(PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES " &
                             "('.:. Cuenta Por Pagar .:.','REGISTRO NUEVO','Factura','Rec-" & SqlTexto(lblUlt_Recep.Text) & "','" _
                             & SqlTexto(txtControl.Text) _
                             & "','" & SqlTexto(txtFactura.Text) & "','" &
                             Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text) & "','" &
                             Convert.ToDouble(txtImpuesto.Text) _
                             & "','" & Convert.ToDouble(txtTotal.Text) & "', '" & Today.ToShortDateString & "', '" &
                             TimeOfDay.ToString("HH:mm:ss") _
                             & "', '" & SqlTexto(innCod_Usu & "-" & innNom_Usu) & "')")
                        ' This row repeats the one above but takes its process name from the form
                        ' caption.
                        Cn.Execute _
                            ("INSERT INTO AUDITORIA " &
                             "(PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES " &
                             "('" & SqlTexto(Text) & "','REGISTRO NUEVO','Factura','Rec-" & SqlTexto(lblUlt_Recep.Text) & "','" _
                             & SqlTexto(txtControl.Text) & "','" & SqlTexto(txtFactura.Text) & "','" & Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text) _
                             & "','" & Convert.ToDouble(txtImpuesto.Text) & "','" & Convert.ToDouble(txtTotal.Text) & "', '" & Today.ToShortDateString _
                             & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu & "-" & innNom_Usu) & "')")
                    Else
                        ' MONTO is computed as the same numeric sum as in the invoice branch.
                        Cn.Execute _
                            ("INSERT INTO AUDITORIA " &
                             "(PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES " &
                             "('" & SqlTexto(Text) & "','REGISTRO NUEVO','Nota de Entrega','Rec-" & SqlTexto(lblUlt_Recep.Text) & "','" _
                             & SqlTexto(txtControl.Text) & "','" & SqlTexto(txtFactura.Text) & "','" &
                             Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text) & "','" &
                             Convert.ToDouble(txtImpuesto.Text) _
                             & "','" & Convert.ToDouble(txtTotal.Text) & "', '" & Today.ToShortDateString & "', '" &
                             TimeOfDay.ToString("HH:mm:ss") _
                             & "', '" & SqlTexto(innCod_Usu & "-" & innNom_Usu) & "')")
                    End If
                    Frame4.Visible = False
                    Application.DoEvents()
                    If xPedidoProvienePrecarga = False Then
                        ' The receipt and ID counters are saved inside the transaction, so a
                        ' rollback also leaves them unchanged.
                        Cn.Execute("Update Control set Ult_N_Rece = '" & Ult_Rece & "', ID = '" & Ult_ID & "' where Cod_Suc = '" & innCod_Suc & "'")
                    End If
                    ' From here on enTransaccion is False. Errors from the deletes, printing or
                    ' Limpiar only show a message, and the receipt stays committed.
                    Cn.CommitTrans()
                    enTransaccion = False


                    MsgBox("Recepción ingresada de forma satisfactoria", vbInformation)
                    ' The partial-load rows are deleted after the commit, matched by supplier and
                    ' invoice.
                    xStatuPreCarga = vbNullString
                    'Borro el registro parcial para la carga
                    Cn.Execute("DELETE FROM SIPEDC WHERE Cod_Prov = '" & SqlTexto(txtCodProv.Text) & "' and nro_fact = '" & SqlTexto(txtFactura.Text) & "'")
                    ' The pre-load rows are matched by supplier and receipt number instead.
                    If xPedidoProvienePrecarga = True Then
                        Cn.Execute("DELETE FROM SIPEDPRE WHERE Cod_Prov = '" & SqlTexto(txtCodProv.Text) & "' and nro_pedi = '" & SqlTexto(lblUlt_Recep.Text) & "'")
                    End If
                    ' Printing runs before Limpiar, while the form still holds the receipt data.
                    xPrinter()
                    Limpiar()
                End If

            End If

        Catch ex As Exception
            ' A rollback happens only between BeginTrans and CommitTrans. In a VB Catch, Err holds
            ' the caught exception, so its description is the message shown.
            If enTransaccion Then
                Cn.RollbackTrans()
            End If
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can go inside a quoted SQL literal, for example
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Shared Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Replaces '/', ';', '?' and '#' with spaces so a value can't split the semicolon-separated
    ''' path or start a query or fragment. For example, A/B;C#1 becomes A B C 1.
    ''' </summary>
    Private Shared Function TextoRuta(ByVal valor As String) As String
        Return Replace(Replace(Replace(Replace(valor, "/", " "), ";", " "), "?", " "), "#", " ")
    End Function

End Class
