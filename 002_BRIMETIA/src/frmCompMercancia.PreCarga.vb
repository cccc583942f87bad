' Loads a supplier's pending pre-loads from SIPEDPRE into the merchandise purchase form, then
' checks and codes the loaded lines. SelPreCarga decides whether the delete button shows and asks
' whether to list pre-loads, writing one summary row per order into DataGridView3. Bus_PreCarga
' copies the order named by xPedidoPrecarga into the header controls and DataGridView1, and sets
' xPedidoProvienePrecarga when lines arrive. ValidarCarga checks those grid lines and reports
' failure through Procede, and BusTipo derives a class and a new product code from Prod_Loc. Most
' queries open the shared Rs object through a local alias, so each must be closed before the next
' one opens it.
Imports ADODB
Imports Microsoft.Office.Interop
Imports System.Drawing.Color
Imports Microsoft.Reporting.WinForms
Partial Public Class frmCompMercancia
    Inherits System.Windows.Forms.Form

    Public Sub SelPreCarga()
        Try
            Dim Total_Cost_Uni As Double
            Dim Total_Iva As Double
            Dim Total_Art_Desc As Double
            Dim Total_Pvp_Art As Double
            Dim Nro_Pedi As String
            Dim Fecha As String
            Dim Doc_Fact As String
            Dim Moneda As String
            Dim Val_SelPreCarga As Boolean

            DataGridView3.Rows.Clear()

            Dim rcsta As Recordset = Rs
            ' Only the current user's pre-loads (innCod_Usu) decide whether the delete button
            ' shows. Doubling single quotes keeps the typed text inside the SQL literal.
            rcsta.Open("SELECT NRO_PEDI, USUARIO FROM SIPEDPRE WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' and USUARIO = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If rcsta.EOF = True Then
                btEliminaPreCarga.Visible = False
            End If

            If rcsta.EOF = False Then
                btEliminaPreCarga.Visible = True
            End If
            '------------------ Mensaje de Pre-Carga -----------------
            rcsta.Close()
            ' Setting the alias to Nothing only drops the local reference. Rs itself had to be
            ' closed above, because the next query reopens that same object.
            rcsta = Nothing
            Dim rsPre As Recordset = Rs
            ' Orders are grouped across all users, so the prompt appears for any pre-load of this
            ' supplier, not only the current user's.
            rsPre.Open("SELECT NRO_PEDI FROM SIPEDPRE WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' GROUP BY NRO_PEDI", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If rsPre.EOF = False Then
                Select Case MessageBox.Show("Se dectecto Pre-Carga para el proveedor selecionado, deseas vizualizar? ", " Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    Case System.Windows.Forms.DialogResult.Yes
                        Panel7.Visible = True
                        Val_SelPreCarga = True
                    Case System.Windows.Forms.DialogResult.No
                        Panel7.Visible = False
                        Val_SelPreCarga = False
                End Select
            End If
            ' With no rows, Val_SelPreCarga keeps its default False, so the listing loop below is
            ' skipped.
            If rsPre.EOF = True Then
                Panel7.Visible = False
            End If
            '-------------------------------------------
            If Val_SelPreCarga = True Then
                Do While Not rsPre.EOF
                    Nro_Pedi = rsPre.Fields("nro_pedi").Value

                    Total_Art_Desc = 0
                    Total_Iva = 0
                    Total_Pvp_Art = 0
                    Total_Cost_Uni = 0
                    ' Rc is used here because Rs is still open and positioned on the order list
                    ' driving the outer loop.
                    Dim rsSIPEDPRE As Recordset = Rc
                    rsSIPEDPRE.Open("SELECT *FROM SIPEDPRE WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' and NRO_PEDI = '" & Replace(Nro_Pedi, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    Do While Not rsSIPEDPRE.EOF
                        ' Fecha, Doc_Fact and Moneda are overwritten on every line, so the summary
                        ' row shows the last line read for the order.
                        Fecha = Format(rsSIPEDPRE.Fields("fecha").Value, "dd-MM-yyyy")

                        Doc_Fact = rsSIPEDPRE.Fields("nro_fact").Value

                        Moneda = rsSIPEDPRE.Fields("tipo_divi").Value
                        ' Each line's net is cost times quantity minus the absolute discount
                        ' B_DESC, rounded to two decimals before adding. For example, 12.50 x 4 -
                        ' 5.00 gives 45.00.
                        Total_Art_Desc = Total_Art_Desc + FormatNumber((rsSIPEDPRE.Fields("cost_uni").Value * rsSIPEDPRE.Fields("can_arti").Value) - rsSIPEDPRE.Fields("b_desc").Value, 2)
                        Total_Iva = Total_Iva + FormatNumber(((rsSIPEDPRE.Fields("cost_uni").Value * rsSIPEDPRE.Fields("can_arti").Value) - rsSIPEDPRE.Fields("b_desc").Value) * rsSIPEDPRE.Fields("p_impuesto").Value / 100, 2)
                        ' Despite its name, Total_Cost_Uni sums the discount amounts B_DESC, and
                        ' that sum fills the seventh grid column.
                        Total_Cost_Uni = Total_Cost_Uni + FormatNumber(rsSIPEDPRE.Fields("b_desc").Value, 2)
                        rsSIPEDPRE.MoveNext()
                    Loop
                    rsSIPEDPRE.Close()
                    rsSIPEDPRE = Nothing
                    ' VAT is summed per line from each line's P_IMPUESTO rate on its discounted net.
                    ' For a net of 100.00 at 16 that is 16.00 of VAT and 116.00 in total. Total_Iva
                    ' is reset for each order.
                    Total_Iva = FormatNumber(Total_Iva, 2)
                    Total_Pvp_Art = FormatNumber(Total_Art_Desc + Total_Iva, 2)
                    ' The eight values must stay in the column order of DataGridView3: order,
                    ' date, invoice, currency, net, VAT, discounts, total.
                    DataGridView3.Rows.Add(Nro_Pedi, Fecha, Doc_Fact, Moneda, Total_Art_Desc, Total_Iva, Total_Cost_Uni, Total_Pvp_Art)
                    rsPre.MoveNext()
                Loop
            End If
            rsPre.Close()
            rsPre = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' StaRecorset runs both after success and after an error.
            StaRecorset()
        End Try
    End Sub
    Public Sub Bus_PreCarga() ' FUNCION QUE BUSCA LOS DATOS DE CARGA PARA LA COMPRA DE MERCANCIA

        ' Cleared first so the flag ends True only if at least one pre-load line is copied below.
        xPedidoProvienePrecarga = False

        DataGridView1.Focus()
        Dim rw As Integer
        ' A current cell is required, because ColumnIndex is read before the Try block.
        Dim Celda As DataGridViewCell = DataGridView1.CurrentCell
        Dim columnIndex As Integer = Celda.ColumnIndex
        ' This starting row index is replaced at each Rows.Add below.
        rw = Celda.RowIndex

        Try
            Dim rsSIPEDPRE As Recordset = Rs
            ' Fetches every line of the selected pre-load order for this supplier.
            rsSIPEDPRE.Open("SELECT *FROM SIPEDPRE WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_PEDI = '" & Replace(xPedidoPrecarga, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            Do While Not rsSIPEDPRE.EOF
                ' Header controls are reassigned on every line, so the last line's values remain.
                lblUlt_Recep.Text = rsSIPEDPRE.Fields("NRO_PEDI").Value

                ' The invoice date is preferred, and the order date FECHA is the fallback when it
                ' is null.
                If Not IsDBNull(rsSIPEDPRE.Fields("FECHA_FACT").Value) Then
                    DateTimePicker1.Value = rsSIPEDPRE.Fields("FECHA_FACT").Value
                Else
                    DateTimePicker1.Value = rsSIPEDPRE.Fields("FECHA").Value
                End If

                xCodDivisa = rsSIPEDPRE.Fields("TIPO_DIVI").Value
                txtCodProv.Text = rsSIPEDPRE.Fields("COD_PROV").Value
                txtProveedor.Text = rsSIPEDPRE.Fields("NOM_PROV").Value
                Sta_Entra = rsSIPEDPRE.Fields("STA_ENTRADA").Value
                ' Any other STA_ENTRADA value leaves cmbtipoent as it was.
                If Sta_Entra = "F" Then
                    cmbtipoent.Text = "Factura"
                End If
                If Sta_Entra = "N" Then
                    cmbtipoent.Text = "Nota de Entrega"
                End If
                txtFactura.Text = rsSIPEDPRE.Fields("NRO_FACT").Value
                txtOrden.Text = rsSIPEDPRE.Fields("NRO_ORDEN").Value
                txtControl.Text = rsSIPEDPRE.Fields("CONTROL").Value
                txtDiaVence.Text = rsSIPEDPRE.Fields("CD_PAGO").Value

                ' Rows.Add(1) appends one empty row and returns its index, which the cell writes
                ' below use.
                rw = DataGridView1.Rows.Add(1)

                If Not IsDBNull(rsSIPEDPRE.Fields("COD_ARTI").Value) Then
                    ' Column map: 0 code, 2 description, 3 quantity, 4 unit cost, 5 tax class, 6
                    ' discount percent, 7 line total, 8 tax rate. Column 1 is not touched.
                    DataGridView1.Rows(rw).Cells(0).Value = rsSIPEDPRE.Fields("COD_ARTI").Value
                Else
                    DataGridView1.Rows(rw).Cells(0).Value = Nothing
                End If

                If Not IsDBNull(rsSIPEDPRE.Fields("DES_ARTI").Value) Then
                    DataGridView1.Rows(rw).Cells(2).Value = rsSIPEDPRE.Fields("DES_ARTI").Value
                Else
                    DataGridView1.Rows(rw).Cells(2).Value = Nothing
                End If

                If Not IsDBNull(rsSIPEDPRE.Fields("CAN_ARTI").Value) Then
                    DataGridView1.Rows(rw).Cells(3).Value = rsSIPEDPRE.Fields("CAN_ARTI").Value
                Else
                    DataGridView1.Rows(rw).Cells(3).Value = Nothing
                End If

                If Not IsDBNull(rsSIPEDPRE.Fields("COST_UNI").Value) Then
                    DataGridView1.Rows(rw).Cells(4).Value = rsSIPEDPRE.Fields("COST_UNI").Value
                Else
                    DataGridView1.Rows(rw).Cells(4).Value = Nothing
                End If

                ' A zero rate marks the line exempt ("E"). Any other rate marks it "G" and also
                ' stores the rate in column 8, which exempt rows leave unset.
                If rsSIPEDPRE.Fields("P_IMPUESTO").Value = 0 Then
                    DataGridView1.Rows(rw).Cells(5).Value = "E"
                End If
                If Not rsSIPEDPRE.Fields("P_IMPUESTO").Value = 0 Then
                    DataGridView1.Rows(rw).Cells(5).Value = "G"
                    DataGridView1.Rows(rw).Cells(8).Value = rsSIPEDPRE.Fields("P_IMPUESTO").Value
                End If

                If Not IsDBNull(rsSIPEDPRE.Fields("P_DESC").Value) Then
                    DataGridView1.Rows(rw).Cells(6).Value = rsSIPEDPRE.Fields("P_DESC").Value
                Else
                    DataGridView1.Rows(rw).Cells(6).Value = Nothing
                End If

                If Not IsDBNull(rsSIPEDPRE.Fields("COST_TOT").Value) Then
                    DataGridView1.Rows(rw).Cells(7).Value = rsSIPEDPRE.Fields("COST_TOT").Value
                Else
                    DataGridView1.Rows(rw).Cells(7).Value = Nothing
                End If

                xPedidoProvienePrecarga = True

                rsSIPEDPRE.MoveNext()
            Loop
            rsSIPEDPRE.Close()
            rsSIPEDPRE = Nothing

            ' Totals are recomputed once, after all lines are in the grid.
            CalTotaliza()

            '-------------------- Moneda Digitada ----------------------------()
            Dim rsSU As Recordset = Rs
            ' Turns the stored currency code into the display name. If SUMON has no match,
            ' cmbMoneda keeps its current text.
            rsSU.Open("Select *from SUMON Where CODIGO = '" & Replace(xCodDivisa, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If rsSU.EOF = False Then
                cmbMoneda.Text = rsSU.Fields("TIP_MONEDA").Value
            End If
            rsSU.Close()
            rsSU = Nothing
            '-------------------------------------------------

            Panel7.Visible = False

        Catch ex As Exception
            ' The local recordsets above alias Rs, so closing Rs releases whichever query was open
            ' when the error hit.
            If Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Public Sub ValidarCarga()
        Dim DesArti As String = Nothing
        Dim CodArti As String = Nothing
        Dim IvaE As String = Nothing
        Dim Costo As Double = 0
        ' Every row is visited, including an empty new-row placeholder. Rows with no code are
        ' skipped by the check below.
        For Each Row As DataGridViewRow In DataGridView1.Rows

            CodArti = Convert.ToString(Row.Cells(0).Value)
            DesArti = Convert.ToString(Row.Cells(2).Value)
            IvaE = Convert.ToString(Row.Cells(5).Value)
            Costo = Convert.ToDouble(Row.Cells(3).Value)

            ' In VB a string compared with Nothing is treated like "", so empty codes skip the
            ' checks.
            If CodArti <> Nothing Then
                Dim rsAsie As Recordset = Rs
                rsAsie.Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & Replace(CodArti, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If rsAsie.EOF = True Then
                    ' This method only ever sets Procede to False, so the caller must set it True
                    ' beforehand or an earlier failure carries over.
                    Procede = False
                End If
                rsAsie.Close()
                rsAsie = Nothing
                If IvaE = Nothing Then
                    Procede = False
                End If
                If DesArti = Nothing Then
                    Procede = False
                End If
                If DesArti = Nothing Then
                    Procede = False
                End If
                If Costo <= 0 Then
                    Procede = False
                End If
            End If
        Next
        '--------------------------------------------------------------
        If Procede = False Then
            ' A single message covers every failed line, with no indication of which row failed.
            MsgBox("Algo salió mal, verifique los códigos del sistema, descripción del producto o la expresión fiscal para continuar", MsgBoxStyle.Critical)
        End If
        '--------------------------------------------------------------
        If xValTransporte = True Then
            '----------campo COD_TRANSPORTE------
            Try
                Dim RsVal As Recordset = Rs
                ' The query only probes whether SIPED has a COD_TRANSPORTE column. Any error
                ' opening it is taken as a missing column, and the column is added.
                RsVal.Open("SELECT *FROM SIPED WHERE COD_TRANSPORTE = '" & "00002" & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                RsVal.Close()
                RsVal = Nothing
            Catch ex As Exception
                Cn.Execute("Alter Table SIPED add COD_TRANSPORTE VARCHAR(5)")
            End Try
            '----------------------------------------------------------
        End If
        '--------------------------------------------------------------
    End Sub
    Public Sub BusTipo()
        Dim xExist As Boolean = False
        '************************
        If txtTmpProd_Loc.Text <> Nothing Then
            ' The hidden text boxes, when not empty, override Prod_Loc and xPorc_IVA before the
            ' lookup.
            Prod_Loc = txtTmpProd_Loc.Text
        End If
        If txtTmpxPorc_IVA.Text <> Nothing Then
            xPorc_IVA = txtTmpxPorc_IVA.Text
        End If
        '***********
        Dim rsTIPOPRO As Recordset = Rs
        ' Without a TIPOPRO row, Grup_Loc and StCorr keep whatever values they already held.
        rsTIPOPRO.Open("Select *From TIPOPRO Where TIPO_PRO = '" & Prod_Loc & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If rsTIPOPRO.EOF = False Then
            Grup_Loc = rsTIPOPRO.Fields("Descripcio").Value
            If Not IsDBNull(rsTIPOPRO.Fields("ST").Value) Then
                StCorr = rsTIPOPRO.Fields("ST").Value
            Else
                StCorr = Nothing
            End If
        End If
        rsTIPOPRO.Close()
        rsTIPOPRO = Nothing
        '***************************************
        If Prod_Loc = 1 Then
            Clas_Loc = "INV01"
        End If
        If Prod_Loc = 2 Then
            Clas_Loc = "INV02"
        End If
        If Prod_Loc = 3 Then
            Clas_Loc = "INV03"
        End If
        If Prod_Loc = 4 Then
            Clas_Loc = "INV04"
        End If
        If Prod_Loc = 5 Then
            Clas_Loc = "INV05"
        End If
        If Prod_Loc = 6 Then
            Clas_Loc = "INV06"
        End If
        If Prod_Loc = 7 Then
            Clas_Loc = "INV07"
        End If
        If Prod_Loc = 8 Then
            Clas_Loc = "INV08"
        End If
        If Prod_Loc = 9 Then
            Clas_Loc = "INV09"
        End If
        '-----Consecutivo del Tipo_pro en codifica------
        If StCorr = "A" Then

            Dim rsCodifica As Recordset = Rs
            rsCodifica.Open("Select *FROM CODIFICA Where TIPO_PRO = '" & Prod_Loc & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If rsCodifica.EOF = True Then
                ' With no CODIFICA row, the first code pads the type with zeros to seven
                ' characters ending in 1. Type 3 gives "3" & "0000" & "0" & 1 = 3000001, and type
                ' 12 gives 1200001.
                If Len(Prod_Loc.ToString) = 1 Then
                    addCodiProd = Prod_Loc & "0000" & "0" & 1
                End If
                If Len(Prod_Loc.ToString) = 2 Then
                    addCodiProd = Prod_Loc & "000" & "0" & 1
                End If
                If Len(Prod_Loc.ToString) = 3 Then
                    addCodiProd = Prod_Loc & "00" & "0" & 1
                End If
                If Len(Prod_Loc.ToString) = 4 Then
                    addCodiProd = Prod_Loc & "0" & "0" & 1
                End If
                If Len(Prod_Loc.ToString) = 5 Then
                    addCodiProd = Prod_Loc & "0" & 1
                End If
                If Len(Prod_Loc.ToString) = 6 Then
                    addCodiProd = Prod_Loc & 1
                End If
                If Len(Prod_Loc.ToString) = 7 Then
                    addCodiProd = 1
                End If
            Else
                ' Otherwise the next code is the stored last sequence plus one.
                addCodiProd = rsCodifica.Fields("ULT_CONS").Value + 1
            End If
            rsCodifica.Close()
            rsCodifica = Nothing
            ' Checks whether the proposed code is already taken in PRODUCTO.
            Rs.Open("Select *from producto where cod_arti = '" & addCodiProd & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)

            If Rs.EOF = False Then
                xExist = True
            End If
            Rs.Close()


            If xExist = True Then
                ' On a collision, the highest existing code of this type is taken from the first
                ' row of the descending sort, plus one. For example, 3000057 becomes 3000058.
                Rs.Open("Select  cod_arti from producto where tipo_pro = '" & Prod_Loc & "' order by cod_arti desc", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Rs.EOF = False Then
                    addCodiProd = Rs.Fields("COD_ARTI").Value + 1
                End If
                Rs.Close()
            End If
        End If
    End Sub

End Class
