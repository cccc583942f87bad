' Records credit notes that suppliers issue against purchase invoices. The user loads a supplier
' (BusProv) and then an invoice (Bus_Fac). Bus_Fac finds what is still open on that invoice, net
' of earlier credit notes, and the CTAPAG row (IdCarga) the note will hang from. Calcula keeps tax
' and total in step with the amounts typed in. btGuarda writes the note to the credit-note table
' chosen by cmbTpoEntrada, adds a numbered payment row to CTAPAG_1, a purchase-book row to CTANC
' and an AUDITORIA entry, then clears the form. Bus_Fac must run before saving, because saving
' reads IdCarga and MontoFactura.
Imports ADODB
Public Class frmNotaCreProv

    ''' <summary>
    ''' IdCarga is set by Bus_Fac and read by btGuarda_Click. Limpiar does not reset it, so it keeps
    ''' the last looked-up value until the next lookup. xNroPaCTA is worked out during each save.
    ''' </summary>
    Dim IdCarga, xNroPaCTA As Long

    ''' <summary>
    ''' Doubles every single quote so typed text can sit inside the quoted SQL literals built below,
    ''' e.g. a'b becomes a''b.
    ''' </summary>
    Private Function SinComillas(ByVal texto As String) As String
        Return Replace(texto, "'", "''")
    End Function

    ''' <summary>
    ''' Resets the entry fields to empty or 0.00 and re-enables the supplier and invoice boxes that
    ''' lookups disable. It then refills the company list and selects the current company.
    ''' </summary>
    Sub Limpiar()
        txtCodProv.Text = Nothing
        txtProveedor.Text = Nothing
        txtNroNota.Text = Nothing
        txtControl.Text = Nothing
        DateTimePicker1.Value = Today
        txtFactura.Text = Nothing
        txtFactura.Enabled = True
        txtCodProv.Enabled = True
        cmbTpoEntrada.Text = "Mercancia"
        MontoFactura.Text = FormatNumber(0, 2)
        txtExento.Text = FormatNumber(0, 2)
        txtGravable.Text = FormatNumber(0, 2)
        txtDescuento.Text = FormatNumber(0, 2)
        txtIVA.Text = FormatNumber(0, 2)
        Impuesto.Text = FormatNumber(0, 2)
        TOTAL.Text = FormatNumber(0, 2)
        ' xCod_Tit keeps any company chosen earlier. Only an unset value falls back to "00001".
        If xCod_Tit = Nothing Then xCod_Tit = "00001"
        Try
            Dim Rs As Recordset = ConexionesBD.Rs
            Rs.Open("Select *FROM GEMPRESA order by Cod_EMP asc", Cn)
            cmbEmpresa.Items.Clear()
            Do While Not Rs.EOF
                cmbEmpresa.Items.Add(Rs.Fields("Nom_Emp").Value)
                Rs.MoveNext()
            Loop
            Rs.Close()
            Rs = Nothing
            Dim Rs1 As Recordset = ConexionesBD.Rs
            Rs1.Open("SELECT *FROM GEMPRESA WHERE COD_EMP = '" & SinComillas(xCod_Tit) & "'")
            If Rs1.EOF = False Then
                cmbEmpresa.Text = Rs1.Fields("NOM_EMP").Value
            End If
            Rs1.Close()
            Rs1 = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Works out the amount still open on the invoice, as gross amount plus tax, minus the net of
    ''' credit notes already recorded. The result goes into MontoFactura, which later caps the note
    ''' being saved. The source tables depend on the purchase type: SIPED for Mercancia, SIPEDS for
    ''' Servicio and CTAPAG for Otras.
    ''' </summary>
    Sub Bus_Fac()
        Dim Tipo As String = Nothing
        Dim IMPU, AMORTI, NetoSinImpu, MontoRecibido As Double
        Dim TASA As Double
        Try
            Dim Rs As Recordset = ConexionesBD.Rs
            If cmbTpoEntrada.Text = "Mercancia" Then
                Rs.Open("Select *From SIPED Where Cod_Prov = '" & SinComillas(txtCodProv.Text) & "' and Nro_Fact = '" & SinComillas(txtFactura.Text) & "'", Cn)
            ElseIf cmbTpoEntrada.Text = "Servicio" Then
                Rs.Open("Select *From SIPEDS Where Cod_Prov = '" & SinComillas(txtCodProv.Text) & "' and Nro_Fact = '" & SinComillas(txtFactura.Text) & "'", Cn)
            ElseIf cmbTpoEntrada.Text = "Otras" Then
                Rs.Open("Select *From CTAPAG Where Cod_Pro = '" & SinComillas(txtCodProv.Text) & "' and FACTURA = '" & SinComillas(txtFactura.Text) & "'", Cn)
            End If
            If Rs.EOF Then
                MsgBox("FACTURA NO ENCONTRADA, verifique el tipo de compra", MsgBoxStyle.Information)
            Else
                Do While Not Rs.EOF
                    If cmbTpoEntrada.Text = "Otras" Then
                        ' Otras rows carry their amounts in MONTO plus EXENTO, while the other two
                        ' types use COST_TOT. Tax comes from IMPUESTO or B_Impuesto respectively,
                        ' so the column names differ by table.
                        IMPU = IMPU + Rs.Fields("IMPUESTO").Value
                        AMORTI = AMORTI + Rs.Fields("MONTO").Value + Rs.Fields("EXENTO").Value
                        ' The textbox holds "0.00" after Limpiar, which compares equal to 0. The
                        ' rate is therefore taken from the first row, and later rows leave it
                        ' alone.
                        If txtIVA.Text = 0 Then txtIVA.Text = Rs.Fields("IVA").Value
                    Else
                        IMPU = IMPU + Rs.Fields("B_Impuesto").Value
                        AMORTI = AMORTI + Rs.Fields("COST_TOT").Value
                        If txtIVA.Text = 0 Then txtIVA.Text = Rs.Fields("P_Impuesto").Value
                    End If

                    ' Only Mercancia rows have a currency and exchange rate. When several rows
                    ' match, the last row's values win.
                    If cmbTpoEntrada.Text = "Mercancia" Then
                        Tipo = Rs.Fields("TIPO_DIVI").Value
                        TASA = Rs.Fields("TASA_CAMB").Value
                    Else
                        Tipo = Nothing
                        TASA = 0
                    End If

                    ' Disabling the invoice box marks the invoice as loaded. Limpiar re-enables
                    ' it.
                    txtFactura.Enabled = False
                    Rs.MoveNext()
                Loop
            End If
            Rs.Close()
            Rs = Nothing

            Dim Rs1 As Recordset = ConexionesBD.Rs
            Rs1.Open("Select *From SUMON Where CODIGO = '" & SinComillas(Tipo) & "'", Cn)
            ' A currency row with a null MONEDA_LOCAL triggers conversion by the rate. For
            ' example, AMORTI 100 and IMPU 16 at TASA 4 become 400 and 64. Otherwise the amounts
            ' stay as they are.
            If Rs1.EOF = False Then
                If IsDBNull(Rs1.Fields("MONEDA_LOCAL").Value) Then
                    IMPU = IMPU * TASA
                    AMORTI = AMORTI * TASA
                End If
            End If
            Rs1.Close()
            Rs1 = Nothing

            ' Notas de crédito ya registradas para la factura
            Dim Rs2 As Recordset = ConexionesBD.Rs
            If cmbTpoEntrada.Text = "Mercancia" Then
                Rs2.Open("Select *From NCPED Where Cod_Prov = '" & SinComillas(txtCodProv.Text) & "' and Nro_Fac = '" & SinComillas(txtFactura.Text) & "'", Cn)
            ElseIf cmbTpoEntrada.Text = "Servicio" Then
                Rs2.Open("Select *From NCPEDS Where Cod_Prov = '" & SinComillas(txtCodProv.Text) & "' and Nro_Fac = '" & SinComillas(txtFactura.Text) & "'", Cn)
            ElseIf cmbTpoEntrada.Text = "Otras" Then
                Rs2.Open("Select *From NCPEDC Where Cod_Prov = '" & SinComillas(txtCodProv.Text) & "' and Nro_Fac = '" & SinComillas(txtFactura.Text) & "'", Cn)
            End If

            ' Each saved note stores its total in MON_NETO, so this sum is everything already
            ' credited against the invoice.
            Do While Not Rs2.EOF
                MontoRecibido = MontoRecibido + Rs2.Fields("MON_NETO").Value
                Rs2.MoveNext()
            Loop
            Rs2.Close()
            Rs2 = Nothing
            ' Example: AMORTI 100 + IMPU 16 − MontoRecibido 30 gives 86, shown as "86.00".
            NetoSinImpu = Val(AMORTI) + Val(IMPU) - Val(MontoRecibido)
            MontoFactura.Text = FormatNumber(NetoSinImpu, 2)

            'Esta obteniendo los valores del cta por pagar.
            Dim Rs3 As Recordset = ConexionesBD.Rs
            ' Rows with STATUS 'B' are skipped, so only a payable without that status supplies
            ' IdCarga.
            Rs3.Open("Select *From CTAPAG Where Cod_Pro = '" & SinComillas(txtCodProv.Text) & "' and FACTURA = '" & SinComillas(txtFactura.Text) & "' AND NOT STATUS = 'B'", Cn)
            ' IdCarga ties the CTAPAG_1 and CTANC rows written on save to this payable. It is set
            ' to 0 when no row matches.
            If Rs3.EOF = False Then IdCarga = Rs3.Fields("ID").Value Else IdCarga = 0
            Rs3.Close()
            Rs3 = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'DESCRIPCION: Busca datos del proveedor                        '
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Sub BusProv()
        ' Left-pads the code to five characters, e.g. "42" becomes "00042", so it matches the
        ' stored COD_PROV. Codes of five or more characters are left unchanged.
        If Len(txtCodProv.Text) = 5 Then txtCodProv.Text = txtCodProv.Text
        If Len(txtCodProv.Text) = 4 Then txtCodProv.Text = "0" & txtCodProv.Text
        If Len(txtCodProv.Text) = 3 Then txtCodProv.Text = "00" & txtCodProv.Text
        If Len(txtCodProv.Text) = 2 Then txtCodProv.Text = "000" & txtCodProv.Text
        If Len(txtCodProv.Text) = 1 Then txtCodProv.Text = "0000" & txtCodProv.Text
        Try
            Dim Rs2 As Recordset = ConexionesBD.Rs
            Rs2.Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & SinComillas(txtCodProv.Text) & "'", Cn)
            ' A match locks the code box so the supplier can't change under a loaded invoice. No
            ' match keeps it editable.
            If Rs2.EOF = False Then
                If IsDBNull(Rs2.Fields("NOM_PROV").Value) = False Then
                    txtProveedor.Text = Rs2.Fields("NOM_PROV").Value
                End If
                txtCodProv.Enabled = False
            ElseIf Rs2.EOF = True Then : MsgBox("No existe proveedor", vbInformation) : txtCodProv.Enabled = True
            End If
            Rs2.Close()
            Rs2 = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Computes tax as rate percent of the taxable base, then total as exempt + taxable + tax −
    ''' discount. Example: IVA 16, gravable 100, exento 20, descuento 5 gives tax 16.00 and total
    ''' 131.00. Non-numeric text raises an exception, which is shown in a message box.
    ''' </summary>
    Sub Calcula()
        Try
            Impuesto.Text = Convert.ToDouble(txtIVA.Text) * Convert.ToDouble(txtGravable.Text) / 100
            TOTAL.Text = Convert.ToDouble(txtExento.Text) + Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(Impuesto.Text)

            ' Both values are rounded to two decimals for display. The discount is subtracted only
            ' at this step, so Impuesto is never affected by it.
            Impuesto.Text = FormatNumber(Impuesto.Text, 2)
            TOTAL.Text = FormatNumber(TOTAL.Text - txtDescuento.Text, 2)
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmNotaCreProv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmNotaCreProv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection is opened first because Limpiar immediately queries GEMPRESA.
        ConectADO()
        Limpiar()
    End Sub

    Private Sub txtCodProv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodProv.KeyPress
        If e.KeyChar = Chr(13) Then
            ' FormAct is set before the lookup dialog opens, since that dialog is opened with no
            ' arguments.
            FormAct = 24
            ' An empty code opens the supplier search dialog; any typed code is looked up
            ' directly.
            If txtCodProv.Text = Nothing Then
                frmConsultaProveed.ShowDialog()
            Else : BusProv()
            End If
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Re-runs the supplier lookup on the current code whenever this radio button's state
        ' changes.
        BusProv()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Bus_Fac()
    End Sub

    Private Sub txtExento_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExento.KeyPress
        func.soloPrecio(e)
        func.enter(e)
        ' Enter recalculates at once, so the totals update without leaving the field. The same
        ' pattern repeats for gravable, descuento and IVA.
        If e.KeyChar = Chr(13) Then Calcula()
    End Sub

    Private Sub txtExento_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtExento.Validated
        ' An empty field becomes 0.00 before formatting, so Calcula never has to parse an empty
        ' string. The other Validated handlers follow the same rule.
        If txtExento.Text = Nothing Then txtExento.Text = FormatNumber(0, 2)
        txtExento.Text = FormatNumber(txtExento.Text, 2)
        Calcula()
    End Sub

    Private Sub txtGravable_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGravable.KeyPress
        func.soloPrecio(e)
        func.enter(e)
        If e.KeyChar = Chr(13) Then Calcula()
    End Sub

    Private Sub txtGravable_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGravable.Validated
        If txtGravable.Text = Nothing Then txtGravable.Text = FormatNumber(0, 2)
        txtGravable.Text = FormatNumber(txtGravable.Text, 2)
        Calcula()
    End Sub

    Private Sub txtDescuento_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDescuento.KeyPress
        func.soloPrecio(e)
        func.enter(e)
        If e.KeyChar = Chr(13) Then Calcula()
    End Sub

    Private Sub txtDescuento_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescuento.Validated
        If txtDescuento.Text = Nothing Then txtDescuento.Text = FormatNumber(0, 2)
        txtDescuento.Text = FormatNumber(txtDescuento.Text, 2)
        Calcula()
    End Sub


    Private Sub txtIVA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIVA.KeyPress
        func.soloPrecio(e)
        func.enter(e)
        If e.KeyChar = Chr(13) Then Calcula()
    End Sub

    Private Sub txtIVA_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIVA.Validated
        If txtIVA.Text = Nothing Then txtIVA.Text = FormatNumber(0, 2)
        txtIVA.Text = FormatNumber(txtIVA.Text, 2)
        Calcula()
    End Sub

    Private Sub txtNroNota_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNroNota.KeyPress
        func.enter(e)
    End Sub


    Private Sub txtControl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtControl.KeyPress
        func.enter(e)
    End Sub
    ''' <summary>
    ''' Saves the note only if the required fields are filled and the note fits within the open
    ''' balance. Every insert is executed separately on Cn, so a failure part way leaves the earlier
    ''' rows written, and the exception is shown by the Catch.
    ''' </summary>
    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Try
            Dim AjustaPago As Double
            Dim chk As Boolean = True

            ' Shows the message and leaves when ValidateChildren returns True while any of the
            ' five required fields is empty.
            If ValidateChildren = True And (txtCodProv.Text = Nothing Or _
                                            cmbEmpresa.Text = Nothing Or _
                                            txtNroNota.Text = Nothing Or _
                                            txtFactura.Text = Nothing Or _
                                            txtControl.Text = Nothing) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information) : Exit Sub
            Else

                If chk = True Then
                    ' A zero open balance blocks the note. So does a note total above the balance,
                    ' on the next line. Either case clears chk, which skips every insert below.
                    If CDbl(MontoFactura.Text) = 0 Then _
                     MsgBox("Total factura es igual a cero Bolívares (Bs. 0), no puede precesar nota de crédito", MsgBoxStyle.Information) : chk = False
                    If Convert.ToDouble(MontoFactura.Text) < Convert.ToDouble(TOTAL.Text) Then MsgBox("Total Factura es inferior a la Nota de Crédito", MsgBoxStyle.Information) : chk = False
                    If chk = True Then

                        If cmbTpoEntrada.Text = "Mercancia" Then
                            ' Mon_Neto receives the note total and Mon_Total receives the balance
                            ' before this note. Because Bus_Fac sums Mon_Neto, the next lookup of
                            ' the same invoice shows the balance reduced by this note. The same
                            ' layout is used for NCPEDS and NCPEDC.
                            Cn.Execute("Insert Into NCPED (Nro_Nota,Nro_Fac,Mon_Acred,MON_GRAV,Mon_Neto,P_Impuesto,B_Impuesto,Mon_Total,Fec_Nota,Control,Cod_Prov,Nom_Prov,Cod_Suc,Tipo_Suc,B_desc) values ('" & SinComillas(txtNroNota.Text) & "', '" & SinComillas(txtFactura.Text) & "', '" & Convert.ToDouble(txtExento.Text) & "', '" & Convert.ToDouble(txtGravable.Text) & "', '" & Convert.ToDouble(TOTAL.Text) & "', '" & Convert.ToDouble(txtIVA.Text) & "', '" & Convert.ToDouble(Impuesto.Text) & "', '" & Convert.ToDouble(MontoFactura.Text) & "', '" & DateTimePicker1.Value & "', '" & SinComillas(txtControl.Text) & "', '" & SinComillas(txtCodProv.Text) & "', '" & SinComillas(txtProveedor.Text) & "', '" & SinComillas(innCod_Suc) & "', '" & Nothing & "', '" & Convert.ToDouble(txtDescuento.Text) & "')")
                        ElseIf cmbTpoEntrada.Text = "Servicio" Then
                            Cn.Execute("Insert Into NCPEDS (Nro_Nota,Nro_Fac,Mon_Acred,MON_GRAV,Mon_Neto,P_Impuesto,B_Impuesto,Mon_Total,Fec_Nota,Control,Cod_Prov,Nom_Prov,Cod_Suc,Tipo_Suc,B_desc) values ('" & SinComillas(txtNroNota.Text) & "', '" & SinComillas(txtFactura.Text) & "', '" & Convert.ToDouble(txtExento.Text) & "', '" & Convert.ToDouble(txtGravable.Text) & "', '" & Convert.ToDouble(TOTAL.Text) & "', '" & Convert.ToDouble(txtIVA.Text) & "', '" & Convert.ToDouble(Impuesto.Text) & "', '" & Convert.ToDouble(MontoFactura.Text) & "', '" & DateTimePicker1.Value & "', '" & SinComillas(txtControl.Text) & "', '" & SinComillas(txtCodProv.Text) & "', '" & SinComillas(txtProveedor.Text) & "', '" & SinComillas(innCod_Suc) & "', '" & Nothing & "', '" & Convert.ToDouble(txtDescuento.Text) & "')")
                        ElseIf cmbTpoEntrada.Text = "Otras" Then
                            Cn.Execute("Insert Into NCPEDC (Nro_Nota,Nro_Fac,Mon_Acred,MON_GRAV,Mon_Neto,P_Impuesto,B_Impuesto,Mon_Total,Fec_Nota,Control,Cod_Prov,Nom_Prov,Cod_Suc,Tipo_Suc,B_desc) values ('" & SinComillas(txtNroNota.Text) & "', '" & SinComillas(txtFactura.Text) & "', '" & Convert.ToDouble(txtExento.Text) & "', '" & Convert.ToDouble(txtGravable.Text) & "', '" & Convert.ToDouble(TOTAL.Text) & "', '" & Convert.ToDouble(txtIVA.Text) & "', '" & Convert.ToDouble(Impuesto.Text) & "', '" & Convert.ToDouble(MontoFactura.Text) & "', '" & DateTimePicker1.Value & "', '" & SinComillas(txtControl.Text) & "', '" & SinComillas(txtCodProv.Text) & "', '" & SinComillas(txtProveedor.Text) & "', '" & SinComillas(innCod_Suc) & "', '" & Nothing & "', '" & Convert.ToDouble(txtDescuento.Text) & "')")
                        End If

                        Dim Rs As Recordset = ConexionesBD.Rs
                        ' Descending order puts the highest existing payment number first. Numbers
                        ' 1 and 2 give 3, and no rows give 1.
                        Rs.Open("Select *FROM CTAPAG_1 Where ID = '" & IdCarga & "' order by Nro_Pago DESC", Cn)
                        If Rs.EOF Then
                            xNroPaCTA = 1
                        ElseIf Rs.EOF = False Then
                            xNroPaCTA = Rs.Fields("Nro_Pago").Value + 1
                        End If
                        Rs.Close()
                        Rs = Nothing

                        ' The remaining balance after this note. For example, a balance of 86 and
                        ' a note of 31 leave 55, stored as SALDO next to MONTO 86 and PAGO 31.
                        AjustaPago = CDbl(MontoFactura.Text) - CDbl(TOTAL.Text)
                        Cn.Execute("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values ('" & IdCarga & "', '" & Today & "', '" & SinComillas(txtNroNota.Text) & "', '" & SinComillas(txtFactura.Text) & "', '" & SinComillas(txtControl.Text) & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & 6 & "', '" & xNroPaCTA & "', '" & Convert.ToDouble(MontoFactura.Text) & "', '" & Convert.ToDouble(TOTAL.Text) & "', '" & AjustaPago & "')")

                        'Completando Libro de Compras
                        Cn.Execute("Insert Into CTANC (ID,FECHA,FEC_FACT,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,NOTA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,IVA,NETO,FEC_NC) values ('" & IdCarga & "', '" & Today & "', '" & DateTimePicker1.Value & "', '" & SinComillas(xCod_Tit) & "', '" & SinComillas(txtCodProv.Text) & "', '" & Nothing & "', '" & Nothing & "', '" & SinComillas(txtFactura.Text) & "', '" & SinComillas(txtNroNota.Text) & "', '" & SinComillas(txtControl.Text) & "', '" & 0 & "', '" & Convert.ToDouble(txtExento.Text) & "', '" & Convert.ToDouble(txtGravable.Text) & "', '" & Convert.ToDouble(Impuesto.Text) & "', '" & Convert.ToDouble(txtIVA.Text) & "', '" & Convert.ToDouble(TOTAL.Text) & "', '" & DateTimePicker1.Value & "')")
                    End If
                End If

                If chk = True Then
                    ' Written only when the note was saved. MONTO is gravable plus exento, and the
                    ' user is recorded as code and name joined by a hyphen.
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SinComillas(Me.Text) & "','REGISTRO NUEVO','Factura','NC-" & SinComillas(txtNroNota.Text) & "','" & SinComillas(txtControl.Text) & "','" & SinComillas(txtFactura.Text) & "','" & (Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text)) & "','" & Convert.ToDouble(Impuesto.Text) & "','" & Convert.ToDouble(TOTAL.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SinComillas(innCod_Usu) & "-" & SinComillas(innNom_Usu) & "')")
                    MsgBox("Nota de Crédito, ingresada satisfactoriamente", MsgBoxStyle.Information)
                    ' Clearing re-enables the supplier and invoice boxes for the next note.
                    Limpiar()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub cmbEmpresa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmpresa.SelectedIndexChanged
        ' Maps the chosen company name back to its code. xCod_Tit goes into CTANC.COD_EMP on save
        ' and is the company Limpiar reselects.
        Dim Rs3 As Recordset = ConexionesBD.Rx
        Rs3.Open("Select *FROM GEMPRESA Where Nom_Emp = '" & SinComillas(cmbEmpresa.Text) & "'", Cn)
        If Rs3.EOF = False Then xCod_Tit = Rs3.Fields("Cod_Emp").Value
        Rs3.Close()
        Rs3 = Nothing
    End Sub

    Private Sub txtFactura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFactura.KeyPress
        ' Enter in the invoice box runs the same lookup as Button1.
        If e.KeyChar = Chr(13) Then Bus_Fac()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        ' The form is cleared before closing, so shared state such as xCod_Tit keeps only the
        ' company selection.
        Limpiar()
        Me.Close()
    End Sub
End Class
