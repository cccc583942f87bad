' Saves a service receipt and proposes codes for new service products. BusTipo reads the TIPOPRO
' row for Prod_Loc and sets Grup_Loc, StCorr, the class Clas_Loc and, when the type's ST flag is
' "A", the next code addCodiProd. ProcessCmdKey calls it before it inserts a new product. Guardar
' runs inside one ADO transaction on Cn and writes one SIPEDS row per grid line, then updates each
' product's average cost. Invoice entries also get a payable and two audit rows, while other
' entries get one audit row. Finally it moves the branch counters forward, commits, prints and
' clears the form. Both methods depend on shared state set by other handlers, such as Prod_Loc,
' xTasaVigen, xTipoMenda, sPVP_MonEXT and Sta_Entra.
Imports System.Resources
Imports ADODB
Imports System.Data.OleDb
Partial Public Class frmCompServicios
    Inherits System.Windows.Forms.Form

#Region " Declaración de Variables privadas"

#End Region


    ''' <summary>
    ''' Works only from the current Prod_Loc and writes its results into shared fields rather than
    ''' returning them, so callers must run it before reading Clas_Loc or addCodiProd.
    ''' </summary>
    Public Sub BusTipo()
        ''-----------------------------------------------------------------
        ''  BUSQUEDA DEL TIPO DE PRODUCTO
        ''-----------------------------------------------------------------
        Dim Rs As ADODB.Recordset = ConexionesBD.Rs
        ' If no TIPOPRO row matches, Grup_Loc and StCorr keep the values from the previous lookup.
        Rs.Open("Select *From TIPOPRO Where TIPO_PRO = '" & Prod_Loc & "'", Cn)
        If Not Rs.EOF Then
            Grup_Loc = Rs!Descripcio.Value
            ' A null ST clears StCorr, which turns off code generation below.
            If Not IsDBNull(Rs!ST.Value) Then StCorr = Rs!ST.Value Else StCorr = Nothing
        End If
        Rs.Close()
        Rs = Nothing
        '-----------------------------------------------------------------
        '  DEFINICION DE LA CLASE DEL PRODUCTO
        '-----------------------------------------------------------------
        If Prod_Loc = 1 Then Clas_Loc = "INV01"
        ' Each type from 1 to 9 gets "INV" plus its two-digit number, so type 9 gives "INV09". Any
        ' other type leaves Clas_Loc as it was.
        If Prod_Loc = 2 Then Clas_Loc = "INV02"
        If Prod_Loc = 3 Then Clas_Loc = "INV03"
        If Prod_Loc = 4 Then Clas_Loc = "INV04"
        If Prod_Loc = 5 Then Clas_Loc = "INV05"
        If Prod_Loc = 6 Then Clas_Loc = "INV06"
        If Prod_Loc = 7 Then Clas_Loc = "INV07"
        If Prod_Loc = 8 Then Clas_Loc = "INV08"
        If Prod_Loc = 9 Then Clas_Loc = "INV09"

        ''-----------------------------------------------------------------
        ''  GENERACION DEL NUEVO PRODUCTO
        ''-----------------------------------------------------------------
        If StCorr = "A" Then
            ' The code is only proposed here. ProcessCmdKey stores it back into CODIFICA after the
            ' product is inserted. Any StCorr other than "A" leaves addCodiProd unchanged.
            Dim Codigo_Nuevo As ADODB.Recordset = ConexionesBD.Rs
            Codigo_Nuevo.Open("Select *FROM CODIFICA Where TIPO_PRO = '" & Prod_Loc & "'", Cn)
            ' With no CODIFICA row for type 3 the code is "3" & "00000" & 1 = "3000001". Otherwise
            ' it is the last consecutive plus one, so 3000007 gives 3000008.
            If Codigo_Nuevo.EOF Then
                addCodiProd = Prod_Loc & "00000" & 1
            Else
                addCodiProd = Codigo_Nuevo!ULT_CONS.Value + 1
            End If
            Codigo_Nuevo.Close()
            Codigo_Nuevo = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Runs on F12 and on the save button. Every write below either commits together or is rolled
    ''' back together.
    ''' </summary>
    Public Sub Guardar()
        Dim xPcc As Double
        Dim xImpues As Double
        Dim xCosto_Tm As Double, xCosto_Ecu As Double, xCato_Promedio As Double
        Dim Impuest1 As Double, xPrecio1 As Double
        Dim xExis1 As Double, Cano As Double, Dcto As Integer, Total1 As Double
        Dim Fabrica As String, Clase As String
        Dim EnTransaccion As Boolean = False

        ' These two calls run before the checks, so they still run when the save stops at
        ' validation.
        Bus_Ult_Recp()
        Bus_Fac_Proc()
        Try
            ' The save stops only when ValidateChildren reports success and one of the supplier,
            ' invoice or control boxes is still empty.
            If (Me.ValidateChildren = True And (txtCodProv.Text = Nothing Or txtFactura.Text = Nothing _
                Or txtControl.Text = Nothing)) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", vbInformation)
                Exit Sub
            End If

            ' When Procede is False, nothing is written and this method shows no message.
            If Procede = True Then
                Cn.BeginTrans()
                ' Marks that BeginTrans has run, so the Catch rolls back only a transaction that
                ' is really open.
                EnTransaccion = True


                Fabrica = Nothing : Clase = Nothing
                If txtDiaVence.Text = Nothing Then txtDiaVence.Text = 0
                If txtOrden.Text = Nothing Then txtOrden.Text = 0
                Dim FilaRecp As DataGridViewRow
                Dim Prod_AReci As String, Prod_ACant As Double, Prod_ACost As Double
                Dim Prod_ATota As Double, Prod_ADesc As String, Prod_AImpu As Double, PorcenDes As Double
                For Each FilaRecp In Me.DataGridView1.Rows
                    Prod_AReci = Replace(Convert.ToString(FilaRecp.Cells(0).Value), "'", "''")
                    ' Rows with an empty code are skipped, and that includes the grid's blank new
                    ' row.
                    If (Prod_AReci <> Nothing) Then
                        Prod_ADesc = Replace(Convert.ToString(FilaRecp.Cells(2).Value), "'", "''")
                        Prod_ACant = Convert.ToDouble(FilaRecp.Cells(3).Value)
                        Prod_ACost = Convert.ToDouble(FilaRecp.Cells(4).Value)
                        Prod_AImpu = Convert.ToDouble(FilaRecp.Cells(8).Value)
                        PorcenDes = Convert.ToDouble(FilaRecp.Cells(7).Value)
                        Dcto = CInt(Convert.ToDouble(FilaRecp.Cells(9).Value))

                        ' Both taxes use the total before rounding. A quantity of 2 at 10.555
                        ' gives 21.11, and a line rate of 12 gives 2.5332, rounded to 2.53.
                        Prod_ATota = Prod_ACant * Prod_ACost
                        Total1 = Prod_ATota / xTasaVigen
                        xImpues = (Prod_ATota * xPorc_IVA) / 100


                        If Not Prod_AImpu = 0 Then
                            Impuest1 = (Prod_ATota * Prod_AImpu) / 100
                        ElseIf Prod_AImpu = 0 Then
                            Impuest1 = 0
                        End If

                        Prod_ATota = Math.Round(Prod_ATota, 2)
                        xImpues = Math.Round(xImpues, 2)
                        Impuest1 = Math.Round(Impuest1, 2)


                        Dim Rs As ADODB.Recordset = ConexionesBD.Rs
                        ' Only stock and cost are reset for each line. When the code is missing
                        ' from PRODUCTO, both stay 0 for the average below.
                        xExis1 = 0 : xCosto_Ecu = 0
                        Rs.Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & Prod_AReci & "'", Cn)

                        If Rs.EOF = False Then
                            If Not IsDBNull(Rs.Fields("CAN_EXIS").Value) Then
                                xExis1 = Rs!CAN_EXIS.Value
                            Else
                                xExis1 = 0
                            End If

                            If Not IsDBNull(Rs.Fields("PVP_ARTI").Value) Then
                                xPrecio1 = Rs!PVP_ARTI.Value
                            Else
                                xPrecio1 = 0
                            End If

                            If Not IsDBNull(Rs.Fields("COSTO").Value) Then
                                xCosto_Ecu = Rs!COSTO.Value
                            Else
                                xCosto_Ecu = 0
                            End If

                            If Not IsDBNull(Rs.Fields("FABRI_CASA").Value) Then
                                Fabrica = Rs!FABRI_CASA.Value
                            Else
                                Fabrica = Nothing
                            End If

                            If Not IsDBNull(Rs.Fields("CLASE").Value) Then
                                Clase = Rs!CLASE.Value
                            Else
                                Clase = Nothing
                            End If

                            If Not IsDBNull(Rs.Fields("factor").Value) Then
                                xPcc = Rs!factor.Value
                            Else
                                xPcc = 0
                            End If
                        End If
                        Rs.Close()
                        Rs = Nothing
                        Cano = xExis1

                        ' Every line is stored under the receipt number in lblUlt_Recep, and
                        ' Nota_Entrega repeats the invoice number. Numbers and dates are joined in
                        ' as text, so they follow the current culture's format.
                        Cn.Execute("INSERT INTO SIPEDS (COD_SUC,NRO_PEDI,COD_ARTI,DES_ARTI" _
                            & ",CAN_ARTI,COST_UNI,COST_TOT,P_IMPUESTO,B_IMPUESTO,COD_PROV" _
                            & ",NRO_FACT,NRO_ORDEN,FECHA,TIPO_SUC,CONTROL" _
                            & ",NOM_PROV,CD_PAGO,STATUS,USUARIO,STA_ENTRADA" _
                            & ",Nota_Entrega,FECHA_FACT)" _
                            & " VALUES ('" & innCod_Suc & "', '" & lblUlt_Recep.Text _
                            & "', '" & Prod_AReci _
                            & "', '" & Prod_ADesc _
                            & "', '" & CDbl(Prod_ACant) _
                            & "', '" & CDbl(Prod_ACost) _
                            & "', '" & CDbl(Prod_ATota) _
                            & "', '" & CDbl(Prod_AImpu) _
                            & "', '" & Impuest1 _
                            & "', '" & Replace(txtCodProv.Text, "'", "''") _
                            & "', '" & Replace(txtFactura.Text, "'", "''") _
                            & "', '" & Convert.ToDouble(txtOrden.Text) _
                            & "', '" & Today() _
                            & "', '" & Nothing _
                            & "', '" & Replace(txtControl.Text, "'", "''") _
                            & "', '" & Replace(txtProveedor.Text, "'", "''") _
                            & "', '" & Convert.ToDouble(txtDiaVence.Text) _
                            & "', '" & Nothing _
                            & "', '" & innCod_Usu _
                            & "', '" & Sta_Entra _
                            & "', '" & Replace(txtFactura.Text, "'", "''") _
                            & "', '" & DateTimePicker1.Value _
                            & "')", , -1)

                        '------------------------------ACTUALIZAR EL PRODUCTO-------------------
                        xCato_Promedio = Prod_ACant * Prod_ACost
                        ' Weighted average of old stock and this receipt. With 10 units on hand at
                        ' 5 and 5 received at 8, the result is (40 + 50) / 15 = 6. When the total
                        ' quantity is 0, the receipt cost is used.
                        xCosto_Tm = xExis1 * xCosto_Ecu
                        If (Prod_ACant + xExis1) <> 0 Then xCato_Promedio = (xCato_Promedio + xCosto_Tm) / (Prod_ACant + xExis1) Else xCato_Promedio = Prod_ACost
                        Prod_ACant = Prod_ACant + xExis1
                        ' This reverses the conversion that ProcessCmdKey applied when it filled
                        ' the cost cell. A stored cost of 100 shown as 25 at rate 4 is multiplied
                        ' back to 100 before it is saved.
                        If sPVP_MonEXT = Nothing Then
                            If Not xTipoMenda = "x" Then
                                Prod_ACost = Prod_ACost * xTasaVigen
                                xCato_Promedio = xCato_Promedio * xTasaVigen
                            End If
                        ElseIf sPVP_MonEXT = "x" Then
                            ' A receipt in local currency with no rate (0) keeps its cost as it is.
                            If xTipoMenda = "x" And xTasaVigen <> 0 Then
                                Prod_ACost = Prod_ACost / xTasaVigen
                                xCato_Promedio = xCato_Promedio / xTasaVigen
                            End If
                        End If

                        ' FormatNumber followed by CDbl rounds each value to two decimals.
                        PorcenDes = CDbl(FormatNumber(PorcenDes, 2))
                        xCato_Promedio = CDbl(FormatNumber(xCato_Promedio, 2))
                        If xPcc = 0 Then
                            xPcc = xPrecio1
                        Else
                            xPcc = xPcc * Prod_ACost
                        End If
                        xPcc = CDbl(FormatNumber(xPcc, 2))
                        ' Only COST_PROM and COSTO are written back to the product.
                        Cn.Execute("Update Producto set COST_PROM = '" & xCato_Promedio & "',  COSTO = '" _
                        & Prod_ACost & "' where Cod_Arti = '" & Prod_AReci & "'", , -1)
                    End If
                Next
                ' 05 06 2013
                If Sta_Entra = "F" Then
                    ' Only an entry type starting with "F" creates a payable. Any other type gets
                    ' just the single delivery-note audit row.
                    Dim CodEmpresa As String = Nothing
                    'Grabando los datos en la Cuentas por Pagar.
                    Dim Rs As ADODB.Recordset = ConexionesBD.Rs
                    ' If the branch has no GEMPRESA row, CodEmpresa stays Nothing and is written
                    ' as empty text.
                    Rs.Open("SELECT *FROM GEMPRESA WHERE COD_SUC = '" & innCod_Suc & "'", Cn)
                    If Rs.EOF = False Then
                        CodEmpresa = Rs!COD_EMP.Value
                    End If
                    Rs.Close()
                    Rs = Nothing
                    ' The payable reuses Ult_ID as its ID and uses fixed payment code "00001",
                    ' condition "B" and status "A". Its amounts come from the totals boxes, not
                    ' from the per-line sums.
                    Cn.Execute("Insert Into CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND" _
                         & ",FACTURA,CONTROL" _
                         & ",DIAS,EXENTO,MONTO" _
                         & ",IMPUESTO,IVA,NETO" _
                         & ",OBS,FEC_FACT" _
                         & ",STATUS)" _
                         & " Values ('" & Ult_ID _
                         & "', '" & Today() _
                         & "', '" & CodEmpresa _
                         & "', '" & Replace(txtCodProv.Text, "'", "''") _
                         & "', '00001" _
                         & "', 'B', '" & Replace(txtFactura.Text, "'", "''") _
                         & "', '" & Replace(txtControl.Text, "'", "''") _
                         & "', '" & Convert.ToDouble(txtDiaVence.Text) _
                         & "', '" & Convert.ToDouble(txtExento.Text) _
                         & "', '" & Convert.ToDouble(txtGravable.Text) _
                         & "', '" & Convert.ToDouble(txtImpuesto.Text) _
                         & "', '" & xPorc_IVA _
                         & "','" & Convert.ToDouble(txtTotal.Text) _
                         & "', '" & Nothing _
                         & "', '" & DateTimePicker1.Value _
                         & "', 'A')", , -1)

                    ' Two audit rows are written, one labelled as a payable and one with the form
                    ' caption. The + binds tighter than &, so MONTO is the sum: gravable 100 and
                    ' exempt 20 are written as "120".
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA" _
                       & ",NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO)" _
                       & " VALUES ('.:. Cuenta Por Pagar .:.','REGISTRO NUEVO','Factura','Rec-" _
                       & lblUlt_Recep.Text _
                       & "','" & Replace(txtControl.Text, "'", "''") _
                       & "','" & Replace(txtFactura.Text, "'", "''") _
                       & "','" & Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text) _
                       & "','" & Convert.ToDouble(txtImpuesto.Text) _
                       & "','" & Convert.ToDouble(txtTotal.Text) _
                       & "', '" & Today.ToShortDateString _
                       & "', '" & TimeOfDay.ToString("HH:mm:ss") _
                       & "', '" & innCod_Usu & "-" & Replace(innNom_Usu, "'", "''") & "')", , -1)
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA" _
                           & ",NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO)" _
                           & " VALUES ('" & Me.Text & "','REGISTRO NUEVO','Factura','Rec-" _
                           & lblUlt_Recep.Text _
                           & "','" & Replace(txtControl.Text, "'", "''") _
                           & "','" & Replace(txtFactura.Text, "'", "''") _
                           & "','" & Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text) _
                           & "','" & Convert.ToDouble(txtImpuesto.Text) _
                           & "','" & Convert.ToDouble(txtTotal.Text) _
                           & "', '" & Today.ToShortDateString _
                           & "', '" & TimeOfDay.ToString("HH:mm:ss") _
                           & "', '" & innCod_Usu & "-" & Replace(innNom_Usu, "'", "''") & "')", , -1)

                Else
                    ' A non-invoice entry is audited once as a delivery note with the same
                    ' amounts.
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA" _
                       & ",NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO)" _
                       & " VALUES ('" & Me.Text _
                       & "','REGISTRO NUEVO','Nota de Entrega','Rec-" _
                       & lblUlt_Recep.Text _
                       & "','" & Replace(txtControl.Text, "'", "''") _
                       & "','" & Replace(txtFactura.Text, "'", "''") _
                       & "','" & Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text) _
                       & "','" & Convert.ToDouble(txtImpuesto.Text) _
                       & "','" & Convert.ToDouble(txtTotal.Text) _
                       & "', '" & Today.ToShortDateString _
                       & "', '" & TimeOfDay.ToString("HH:mm:ss") _
                       & "', '" & innCod_Usu & "-" & Replace(innNom_Usu, "'", "''") & "')", , -1)

                End If

                ' The branch counters are stored inside the same transaction, so the receipt
                ' number and ID only move forward if every write above succeeds.
                Cn.Execute("Update Control set Ult_N_Rece = '" & Ult_Rece & "', ID = '" & Ult_ID & "' where Cod_Suc = '" & innCod_Suc & "'", , -1)
                Cn.CommitTrans()
                ' The flag is cleared right after the commit, so an error while printing or
                ' clearing does not try to roll back work that is already committed.
                EnTransaccion = False
                MsgBox("Recepción ingresada de forma satisfactoria", vbInformation)
                xPrinter()
                Limpiar()
            End If
        Catch ex As Exception
            ' Rolls back every row written since BeginTrans. An error raised before the
            ' transaction opened only shows the message.
            If EnTransaccion Then Cn.RollbackTrans()
            MessageBox.Show(Err.Description)
        End Try

    End Sub


End Class
