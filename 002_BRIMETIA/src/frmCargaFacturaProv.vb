' Lets a user enter, edit and void a supplier invoice held in CTAPAG, keyed by the number in
' Text1. On load the form opens the connection and calls Limpiar, which proposes the next number
' from CONTROL and refills the payment-form and company lists. Pressing Enter in Text1 runs
' Bus_Factura to load an active invoice, and BusProv pads and looks up the supplier code; the
' amount, rate and exempt boxes call calcula to refresh tax and total. Saving inserts or updates
' CTAPAG and writes AUDITORIA rows, gated by PrivINC and PrivMOD and refused for imported, paid or
' vouchered documents, while voiding sets status 'B'. The fields below and the shared xCod_Tit
' carry date, payment code, condition and company from the lookups into those SQL statements, and
' the shared recordsets Rs, Rc and Rx must be closed before another method reopens them.
Imports ADODB
Public Class frmCargaFacturaProv
    ''' <summary>
    ''' Register date of the invoice: Limpiar sets it to today and Bus_Factura replaces it with the
    ''' stored Fecha. It is written to FECHA only by the insert; the update leaves that column
    ''' alone.
    ''' </summary>
    Dim FecComp As Date
    ''' <summary>
    ''' Gate flag for loading and saving. Each check sets it True at the start and any refusal sets
    ''' it False, so one failed check is enough to stop the write.
    ''' </summary>
    Dim Procede As Boolean
    ''' <summary>
    ''' Payment-form code sent as COD_PAG. Limpiar sets it to "A", a loaded invoice supplies its
    ''' stored code, and picking a name in Combo2 replaces it with that name's COD_PAGO.
    ''' </summary>
    Dim xCodPago As String
    ''' <summary>
    ''' COND of the loaded invoice. It is Nothing after Limpiar, so a new insert stores whatever
    ''' this holds, and the value "B" marks an invoice that this form refuses to change.
    ''' </summary>
    Dim xCondPag As String

    ''' <summary>
    ''' Doubles every single quote so user text can sit inside a quoted SQL literal, e.g. O'Brien
    ''' becomes O''Brien. It is applied to text typed into the form, while codes held in fields are
    ''' concatenated as they are.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Derives tax and total from the amount (Text6), the rate in percent (Text8) and the exempt
    ''' part (Text9). With amount 1000, rate 16 and exempt 50, tax is 1000 * 16 / 100 = 160 and
    ''' total is 50 + 1000 + 160 = 1210. Any box that does not parse as a number ends in the message
    ''' box, leaving the earlier results in place.
    ''' </summary>
    Sub calcula()
        Try
            Impuesto.Text = Convert.ToDouble(Text6.Text) * Convert.ToDouble(Text8.Text) / 100
            TOTAL.Text = Convert.ToDouble(Text9.Text) + Convert.ToDouble(Text6.Text) + Convert.ToDouble(Impuesto.Text)
            ' Both results are rounded to two decimals only after TOTAL has been summed from the
            ' unrounded tax, so the total is not built from the displayed tax.
            Impuesto.Text = FormatNumber(Impuesto.Text, 2)
            TOTAL.Text = FormatNumber(TOTAL.Text, 2)
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form for a new invoice. It proposes the next number, clears supplier, document
    ''' and amount fields, and reloads both combo lists from the database. Load, New, Exit, Escape
    ''' and every save outcome call it.
    ''' </summary>
    Sub Limpiar()
        StaRecorset()
        ValidaIDCaga()
        FecComp = Today
        DateTimePicker1.Value = Today
        ' The lists are emptied before they are refilled below, so repeated calls do not pile up
        ' duplicate entries.
        Combo2.Items.Clear()
        Combo5.Items.Clear()
        txtCodProv.Text = Nothing
        txtProveedor.Text = Nothing
        txtCodProv.Enabled = True
        Text2.Text = Nothing
        Text3.Text = Nothing
        Text4.Text = Nothing
        Text5.Text = Nothing
        Text6.Text = FormatNumber(0, 2)
        Text8.Text = FormatNumber(0, 2)
        Text9.Text = FormatNumber(0, 2)
        Impuesto.Text = FormatNumber(0, 2)
        TOTAL.Text = FormatNumber(0, 2)
        Label25.Text = "Fecha " & FecComp
        xCodPago = "A"
        xCondPag = Nothing
        ' When no company has been chosen yet, company "00001" is used, and the query below
        ' preselects its name in Combo5.
        If xCod_Tit = Nothing Then
            xCod_Tit = "00001"
        End If
        Try
            With Rs
                ' Only payment forms with COD_DEFI 1 are listed, in code order.
                ' Combo2_SelectedIndexChanged later uses the same filter to map a name back to its
                ' code.
                .Open("Select *FROM SUPAG WHERE COD_DEFI = '" & 1 & "' order by Cod_PAGO ASC", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                While Not .EOF
                    Combo2.Items.Add(.Fields("Nom_Pago").Value)
                    .MoveNext()
                End While
                .Close()
            End With
            With Rs
                .Open("Select *FROM GEMPRESA order by Cod_EMP asc", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                While Not .EOF
                    Combo5.Items.Add(.Fields("Nom_Emp").Value)
                    .MoveNext()
                End While
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM GEMPRESA WHERE COD_EMP = '" & xCod_Tit & "'")
                If Not .EOF Then Combo5.Text = .Fields("NOM_EMP").Value
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Proposes the invoice number as the branch's CONTROL.ID plus one. For example, a stored 41
    ''' gives 42, while a missing row or a null ID gives 1. It reads Rc so it can run while another
    ''' method holds Rs.
    ''' </summary>
    Sub ValidaIDCaga()
        Try
            With Rc
                .Open("Select *FROM CONTROL Where Cod_Suc =  '" & innCod_Suc & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                If .EOF Then Text1.Text = 1
                If Not .EOF Then
                    If Not IsDBNull(.Fields("ID").Value) Then
                        Text1.Text = .Fields("ID").Value + 1
                    Else
                        Text1.Text = 1
                    End If
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Left-pads the typed supplier code with zeros to five characters before the lookup, e.g. "37"
    ''' becomes "00037". An empty code or one longer than five characters is searched as typed.
    ''' </summary>
    Sub BusProv()

        If Len(txtCodProv.Text) = 5 Then txtCodProv.Text = txtCodProv.Text
        If Len(txtCodProv.Text) = 4 Then txtCodProv.Text = "0" & txtCodProv.Text
        If Len(txtCodProv.Text) = 3 Then txtCodProv.Text = "00" & txtCodProv.Text
        If Len(txtCodProv.Text) = 2 Then txtCodProv.Text = "000" & txtCodProv.Text
        If Len(txtCodProv.Text) = 1 Then txtCodProv.Text = "0000" & txtCodProv.Text

        Try
            With Rs
                .Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & SqlTexto(txtCodProv.Text) & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("NOM_PROV").Value) Then txtProveedor.Text = .Fields("NOM_PROV").Value
                    ' A found supplier locks the code box, so the supplier cannot be switched
                    ' until Limpiar or a failed lookup enables it again.
                    txtCodProv.Enabled = False
                ElseIf .EOF Then
                    MsgBox("No existe proveedor", MsgBoxStyle.Information)
                    txtCodProv.Enabled = True
                End If
                .Close()
            End With

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the invoice whose ID is in Text1, but only while its Status is 'A' and its COND is not
    ''' 'G'. Rs stays open while its fields are read, so the company, supplier and payment-form
    ''' names are fetched through Rc and Rx instead.
    ''' </summary>
    Sub Bus_Factura()
        Try
            Procede = True
            With Rs
                .Open("Select *FROM CTAPAG Where Id = '" & SqlTexto(Text1.Text) & "' and Status = 'A' and COND <> 'G'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                If Not .EOF Then
                    ' FECHA is the register date shown in the label, while FEC_FACT, loaded into
                    ' the date picker further down, is the invoice's own date.
                    FecComp = .Fields("Fecha").Value
                    Label25.Text = "Fecha " & FecComp
                    ' The loaded company replaces the shared xCod_Tit, so a later save writes the
                    ' invoice's own company unless Combo5 is changed.
                    xCod_Tit = .Fields("COD_EMP").Value
                    With Rc
                        .Open("Select *FROM GEMPRESA Where COD_Emp = '" & xCod_Tit & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                        If Not .EOF Then Combo5.Text = .Fields("NOM_EMP").Value
                        .Close()
                    End With
                    txtCodProv.Text = .Fields("COD_PRO").Value
                    With Rx
                        .Open("Select *From Proveedo where cod_prov = '" & SqlTexto(txtCodProv.Text) & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                        If Not .EOF Then txtProveedor.Text = .Fields("NOM_Prov").Value
                        .Close()
                    End With
                    xCodPago = .Fields("COD_PAG").Value

                    With Rx
                        .Open("Select *From SUPAG where cod_PAGO = '" & xCodPago & "' AND COD_DEFI = '" & 1 & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                        If Not .EOF Then Combo2.Text = .Fields("NOM_PAGO").Value
                        .Close()
                    End With
                    Text2.Text = .Fields("Factura").Value
                    Text3.Text = .Fields("Control").Value
                    Text4.Text = .Fields("Dias").Value
                    Text5.Text = .Fields("OBS").Value
                    Text6.Text = FormatNumber(.Fields("MONTO").Value, 2)
                    Text8.Text = FormatNumber(.Fields("IVA").Value, 2)
                    Text9.Text = FormatNumber(.Fields("EXENTO").Value, 2)
                    ' The stored IMPUESTO is shown only briefly, because calcula below recomputes
                    ' it from amount and rate.
                    Impuesto.Text = FormatNumber(.Fields("IMPUESTO").Value, 2)
                    calcula()
                    xCondPag = .Fields("COND").Value
                    DateTimePicker1.Value = .Fields("FEC_FACT").Value
                    ' COND "B" marks an invoice brought in by another process. The data stays
                    ' loaded only until the Limpiar call after this block clears it.
                    If xCondPag = "B" Then
                        MsgBox("Factura importada desde otro proceso, no puede ser alterada", MsgBoxStyle.Information)
                        Procede = False
                    End If
                ElseIf .EOF Then
                    MsgBox("No Disponible", MsgBoxStyle.Information)
                    Procede = False
                End If
                .Close()
            End With
            ' Limpiar runs only after Rs is closed, because Limpiar opens Rs again itself.
            If Procede = False Then Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            ' Rs is closed if an error left it open, since every later method opens the same
            ' shared recordset.
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Escape clears the form before closing it, as the Exit button does.
    ''' </summary>
    Private Sub frmCargaFacturaProv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If (e.KeyCode = Keys.Escape) Then
            Limpiar()
            Close()
        End If
    End Sub

    Private Sub frmCargaFacturaProv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is opened first because Limpiar queries through cn straight away.
        ConectADO()
        Limpiar()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged fires both when RadioButton1 is checked and when it is cleared, so either
        ' change repeats the supplier lookup.
        Call BusProv()
    End Sub

    Private Sub btNuevo_Click(sender As Object, e As EventArgs) Handles btNuevo.Click
        Call Limpiar()
    End Sub

    ''' <summary>
    ''' Saves the invoice in Text1. After the required-field check it refuses documents that were
    ''' imported (COND "B") or already have a payment voucher in CTAPAG_1. It then inserts when the
    ''' ID is new and updates otherwise, unless the stored STATUS is 'C'. Each write also adds
    ''' AUDITORIA rows.
    ''' </summary>
    Private Sub btGuarda_Click(sender As Object, e As EventArgs) Handles btGuarda.Click
        Try
            Procede = True

            ' ValidateChildren raises the Validated handlers below, which set or clear the red
            ' icons and format the amount boxes. The save stops with a message if any of the six
            ' listed fields is empty.
            If ValidateChildren = True And (txtCodProv.Text = Nothing Or Combo2.Text = Nothing Or Combo5.Text = Nothing Or Text1.Text = Nothing Or Text2.Text = Nothing Or Text3.Text = Nothing) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Else
                If Procede = True Then
                    With Rs
                        ' Looks for the same invoice number, control number and supplier under any
                        ' ID, so an imported copy blocks saving even when Text1 holds a different
                        ' number.
                        .Open("Select *FROM CTAPAG Where Factura = '" & SqlTexto(Text2.Text) & "' and Control = '" & SqlTexto(Text3.Text) & "' and Cod_Pro = '" & SqlTexto(txtCodProv.Text) & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                        If Not .EOF Then
                            If .Fields("COND").Value = "B" Then
                                MsgBox("Factura importada desde otro proceso, no puede ser alterada", MsgBoxStyle.Information)
                                Procede = False
                            End If
                        End If
                        .Close()
                    End With

                    With Rs
                        ' Any CTAPAG_1 row for this ID means a payment voucher was already
                        ' processed, and the document is then frozen.
                        .Open("Select *FROM CTAPAG_1 Where Id = '" & SqlTexto(Text1.Text) & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                        If Not .EOF Then
                            MsgBox("Documento con comprobante de pago procesado, no puede ser alterado", MsgBoxStyle.Information)
                            Procede = False
                        End If
                        .Close()
                    End With

                    If Procede = True Then
                        If Text4.Text = Nothing Then Text4.Text = 0

                        With Rs
                            ' Whether this ID already exists decides between insert and update. A
                            ' PrivINC or PrivMOD value other than "Y" or "N" does nothing in
                            ' either branch, without any message.
                            .Open("Select *FROM CTAPAG Where Id = '" & SqlTexto(Text1.Text) & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                            If .EOF Then
                                If PrivINC = "Y" Then
                                    ' The number is recomputed just before inserting, so Text1 is
                                    ' overwritten with CONTROL.ID + 1 even if a different number
                                    ' was typed.
                                    Call ValidaIDCaga()
                                    ' New rows always get STATUS 'A' and COND from xCondPag. The
                                    ' two dates are concatenated in their default text form.
                                    cn.Execute("Insert Into CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,NETO,OBS,FEC_FACT,STATUS,IVA) Values ('" & SqlTexto(Text1.Text) & "', '" & FecComp & "', '" & xCod_Tit & "', '" & SqlTexto(txtCodProv.Text) & "', '" & xCodPago & "', '" & xCondPag & "', '" & SqlTexto(Text2.Text) & "', '" & SqlTexto(Text3.Text) & "', '" & Convert.ToDouble(Text4.Text) & "', '" & Convert.ToDouble(Text9.Text) & "', '" & Convert.ToDouble(Text6.Text) & "', '" & Convert.ToDouble(Impuesto.Text) & "', '" & Convert.ToDouble(TOTAL.Text) & "', '" & SqlTexto(Text5.Text) & "', '" & DateTimePicker1.Value & "', 'A','" & Convert.ToDouble(Text8.Text) & "')")
                                    ' Storing the used number back in CONTROL makes the next
                                    ' ValidaIDCaga propose the following one.
                                    cn.Execute("Update CONTROL set ID = '" & SqlTexto(Text1.Text) & "' Where cod_suc = '" & innCod_Suc & "'")
                                    ' The audit MONTO is amount plus exempt, e.g. 1000 + 50 =
                                    ' 1050, with tax and total stored separately.
                                    cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('.:. Cuenta Por Pagar .:.','REGISTRO NUEVO','Factura','Rec-" & SqlTexto(Text1.Text) & "','" & SqlTexto(Text3.Text) & "','" & SqlTexto(Text2.Text) & "','" & Convert.ToDouble(Text6.Text) + Convert.ToDouble(Text9.Text) & "','" & Convert.ToDouble(Impuesto.Text) & "','" & Convert.ToDouble(TOTAL.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")
                                    ' A second audit row repeats the first with the form's caption
                                    ' in PROCESO.
                                    cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Text & "','REGISTRO NUEVO','Factura','Rec-" & SqlTexto(Text1.Text) & "','" & SqlTexto(Text3.Text) & "','" & SqlTexto(Text2.Text) & "','" & Convert.ToDouble(Text6.Text) + Convert.ToDouble(Text9.Text) & "','" & Convert.ToDouble(Impuesto.Text) & "','" & Convert.ToDouble(TOTAL.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")
                                    MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
                                ElseIf PrivINC = "N" Then
                                    MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                                End If
                            ElseIf Not .EOF Then
                                ' STATUS 'C' marks an invoice already paid to the supplier, which
                                ' cannot be modified.
                                If .Fields("STATUS").Value = "C" Then
                                    MsgBox("Factura Pagada al proveedor, no puede ser modificada", MsgBoxStyle.Information)
                                Else
                                    If PrivMOD = "Y" Then
                                        ' Only the listed columns change. FECHA, COND and STATUS
                                        ' keep the values written on insert.
                                        cn.Execute("Update CTAPAG set FEC_FACT = '" & DateTimePicker1.Value & "', COD_EMP = '" & xCod_Tit & "', COD_PRO = '" & SqlTexto(txtCodProv.Text) & "', COD_PAG = '" & xCodPago & "', FACTURA = '" & SqlTexto(Text2.Text) & "', CONTROL = '" & SqlTexto(Text3.Text) & "', DIAS = '" & Convert.ToDouble(Text4.Text) & "', EXENTO = '" & Convert.ToDouble(Text9.Text) & "', MONTO = '" & Convert.ToDouble(Text6.Text) & "', IMPUESTO = '" & Convert.ToDouble(Impuesto.Text) & "', NETO = '" & Convert.ToDouble(TOTAL.Text) & "', OBS = '" & SqlTexto(Text5.Text) & "', IVA = '" & Convert.ToDouble(Text8.Text) & "' Where ID = '" & SqlTexto(Text1.Text) & "'")
                                        cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('.:. Cuenta Por Pagar .:.','REGISTRO MODIFICADO','Factura','Rec-" & SqlTexto(Text1.Text) & "','" & SqlTexto(Text3.Text) & "','" & SqlTexto(Text2.Text) & "','" & Convert.ToDouble(Text6.Text) + Convert.ToDouble(Text9.Text) & "','" & Convert.ToDouble(Impuesto.Text) & "','" & Convert.ToDouble(TOTAL.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")
                                        cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Text & "','REGISTRO  MODIFICADO','Factura','Rec-" & SqlTexto(Text1.Text) & "','" & SqlTexto(Text3.Text) & "','" & SqlTexto(Text2.Text) & "','" & Convert.ToDouble(Text6.Text) + Convert.ToDouble(Text9.Text) & "','" & Convert.ToDouble(Impuesto.Text) & "','" & Convert.ToDouble(TOTAL.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")
                                        MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
                                    ElseIf PrivMOD = "N" Then
                                        MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                                    End If
                                End If
                            End If
                            .Close()
                        End With
                        ' This question appears after any outcome of the insert/update step,
                        ' including a refusal, and both answers clear the form.
                        Dim result As DialogResult

                        'Displays the MessageBox.
                        result = MessageBox.Show("Desea realizar Orden de Pago. ?", " Procesando pago", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If result = DialogResult.Yes Then
                            Call Limpiar()

                        ElseIf result = DialogResult.No Then
                            Call Limpiar()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            ' Rs is closed if an error left it open, so the next query on it can open.
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Voiding sets status 'B' on the ID in Text1 after confirmation and needs PrivMOD "Y". A paid
    ''' or vouchered document is refused, as on saving. It writes only one audit row, with the form
    ''' caption.
    ''' </summary>
    Private Sub btAnular_Click(sender As Object, e As EventArgs) Handles btAnular.Click
        Try
            Dim result As DialogResult

            'Displays the MessageBox.
            result = MessageBox.Show("seguro en anular comprobante Nro. " & Text1.Text & " ?", " Procesando pago", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                Procede = True
                With Rs
                    ' Same voucher check as in the save, against CTAPAG_1.
                    .Open("Select *FROM CTAPAG_1 Where Id = '" & SqlTexto(Text1.Text) & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                    If Not .EOF Then
                        MsgBox("Documento con comprobante de pago procesado, no puede ser alterado", MsgBoxStyle.Information)
                        Procede = False
                    End If
                    .Close()
                End With
                With Rs
                    ' Paid invoices (Status 'C') cannot be voided.
                    .Open("Select *FROM CTAPAG Where Id = '" & SqlTexto(Text1.Text) & "' and Status = 'C'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                    If Not .EOF Then
                        MsgBox("Factura Pagada al proveedor, no puede ser modificada", MsgBoxStyle.Information)
                        Procede = False
                    End If
                    .Close()
                End With
                ' The refusal messages were already shown above, so nothing else happens in this
                ' case.
                If Procede = False Then
                ElseIf PrivMOD = "Y" Then
                    cn.Execute("Update CTAPAG set Status = 'B' Where ID = '" & SqlTexto(Text1.Text) & "'")
                    ' The audit amounts come from the boxes on screen, not from the stored row, so
                    ' they match the voided invoice only when it is the one currently loaded.
                    cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Text & "','REGISTRO ANULADO','Factura','Rec-" & SqlTexto(Text1.Text) & "','" & SqlTexto(Text3.Text) & "','" & SqlTexto(Text2.Text) & "','" & Convert.ToDouble(Text6.Text) + Convert.ToDouble(Text9.Text) & "','" & Convert.ToDouble(Impuesto.Text) & "','" & Convert.ToDouble(TOTAL.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")
                    MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
                ElseIf PrivMOD = "N" Then
                    MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Call Limpiar()
        Me.Close()
    End Sub

    Private Sub Text1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text1.KeyPress
        Call func.SoloNumeros(e)
        ' Enter (character 13) loads the invoice with the typed number.
        If e.KeyChar = Chr(13) Then Call Bus_Factura()
    End Sub

    Private Sub txtCodProv_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodProv.KeyPress
        If e.KeyChar = Chr(13) Then
            FormAct = 23
            ' An empty code opens frmConsultaProveed as a dialog so the supplier can be picked
            ' there, while a typed code is padded and looked up directly.
            If txtCodProv.Text = Nothing Then
                My.Forms.frmConsultaProveed.ShowDialog()
            Else
                Call BusProv()
            End If
        End If
    End Sub

    Private Sub Text2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text2.KeyPress
        Call func.enter(e)
    End Sub

    Private Sub Text3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text3.KeyPress
        Call func.enter(e)
    End Sub

    Private Sub Text4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text4.KeyPress
        Call func.SoloNumeros(e)
        Call func.enter(e)
    End Sub

    Private Sub Text9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text9.KeyPress
        Call func.soloPrecio(e)
        Call func.enter(e)
        ' Enter in the exempt box recomputes tax and total after both func helpers have seen the
        ' key.
        If e.KeyChar = Chr(13) Then Call calcula()
    End Sub

    Private Sub Text6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text6.KeyPress
        Call func.soloPrecio(e)
        Call func.enter(e)
        ' Enter in the amount box recomputes tax and total.
        If e.KeyChar = Chr(13) Then Call calcula()
    End Sub

    Private Sub Text8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text8.KeyPress
        Call func.soloPrecio(e)
        Call func.enter(e)
        ' Enter in the rate box recomputes tax and total.
        If e.KeyChar = Chr(13) Then Call calcula()
    End Sub

    Private Sub Text5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text5.KeyPress
        Call func.enter(e)
    End Sub


    ''' <summary>
    ''' Sets or clears the required-field error icon for the number box. ValidateChildren in the
    ''' save relies on this handler and the matching ones below. Any exception text is shown on the
    ''' icon.
    ''' </summary>
    Private Sub Text1_Validated(sender As Object, e As EventArgs) Handles Text1.Validated
        Try
            If (CType(sender, TextBox).Text.Length > 0) Then
                erroricono.SetError(CType(sender, Control), "")

            Else
                erroricono.SetError(CType(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(CType(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same required-field icon rule for the company list.
    ''' </summary>
    Private Sub Combo5_Validated(sender As Object, e As EventArgs) Handles Combo5.Validated
        Try
            If (CType(sender, ComboBox).Text.Length > 0) Then
                erroricono.SetError(CType(sender, Control), "")

            Else
                erroricono.SetError(CType(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(CType(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same required-field icon rule for the payment-form list.
    ''' </summary>
    Private Sub Combo2_Validated(sender As Object, e As EventArgs) Handles Combo2.Validated
        Try
            If (CType(sender, ComboBox).Text.Length > 0) Then
                erroricono.SetError(CType(sender, Control), "")

            Else
                erroricono.SetError(CType(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(CType(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same required-field icon rule for the supplier code.
    ''' </summary>
    Private Sub txtCodProv_Validated(sender As Object, e As EventArgs) Handles txtCodProv.Validated
        Try
            If (CType(sender, TextBox).Text.Length > 0) Then
                erroricono.SetError(CType(sender, Control), "")

            Else
                erroricono.SetError(CType(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(CType(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same required-field icon rule for the supplier name, which the save's own check does not
    ''' test.
    ''' </summary>
    Private Sub txtProveedor_Validated(sender As Object, e As EventArgs) Handles txtProveedor.Validated
        Try
            If (CType(sender, TextBox).Text.Length > 0) Then
                erroricono.SetError(CType(sender, Control), "")

            Else
                erroricono.SetError(CType(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(CType(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same required-field icon rule for the invoice number.
    ''' </summary>
    Private Sub Text2_Validated(sender As Object, e As EventArgs) Handles Text2.Validated
        Try
            If (CType(sender, TextBox).Text.Length > 0) Then
                erroricono.SetError(CType(sender, Control), "")

            Else
                erroricono.SetError(CType(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(CType(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same required-field icon rule for the control number.
    ''' </summary>
    Private Sub Text3_Validated(sender As Object, e As EventArgs) Handles Text3.Validated
        Try
            If (CType(sender, TextBox).Text.Length > 0) Then
                erroricono.SetError(CType(sender, Control), "")

            Else
                erroricono.SetError(CType(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(CType(sender, Control), Err.Description)
        End Try
    End Sub



    ''' <summary>
    ''' An empty exempt box becomes 0.00 and any other value is reformatted to two decimals, e.g.
    ''' "12.5" becomes "12.50", before the totals are recomputed.
    ''' </summary>
    Private Sub Text9_Validated(sender As Object, e As EventArgs) Handles Text9.Validated
        If Text9.Text = Nothing Then Text9.Text = FormatNumber(0, 2)
        Text9.Text = FormatNumber(Text9.Text, 2)
        Call calcula()
    End Sub

    ''' <summary>
    ''' Same normalisation for the rate box, followed by a recalculation.
    ''' </summary>
    Private Sub Text8_Validated(sender As Object, e As EventArgs) Handles Text8.Validated
        If Text8.Text = Nothing Then Text8.Text = FormatNumber(0, 2)
        Text8.Text = FormatNumber(Text8.Text, 2)
        Call calcula()
    End Sub

    ''' <summary>
    ''' Same normalisation for the amount box, followed by a recalculation.
    ''' </summary>
    Private Sub Text6_Validated(sender As Object, e As EventArgs) Handles Text6.Validated
        If Text6.Text = Nothing Then Text6.Text = FormatNumber(0, 2)
        Text6.Text = FormatNumber(Text6.Text, 2)
        Call calcula()
    End Sub

    ''' <summary>
    ''' Maps the chosen payment-form name back to its code with the same COD_DEFI 1 filter used to
    ''' fill the list. A name with no match sets the code to 0 rather than keeping the previous
    ''' code.
    ''' </summary>
    Private Sub Combo2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo2.SelectedIndexChanged
        With Rc
            .Open("Select *From SUPAG where Nom_PAGO = '" & SqlTexto(Combo2.Text) & "' AND COD_DEFI = '" & 1 & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
            If Not .EOF Then
                xCodPago = .Fields("COD_PAGO").Value
            Else
                xCodPago = 0
            End If
            .Close()
        End With
    End Sub

    ''' <summary>
    ''' Maps the chosen company name to its code in the shared xCod_Tit, which the insert and update
    ''' write as COD_EMP. A name with no match keeps the previous code.
    ''' </summary>
    Private Sub Combo5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo5.SelectedIndexChanged
        Try
            With Rx
                .Open("Select *FROM GEMPRESA Where Nom_Emp = '" & SqlTexto(Combo5.Text) & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified, -1)
                If Not .EOF Then xCod_Tit = .Fields("Cod_Emp").Value
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub txtCodProv_TextChanged(sender As Object, e As EventArgs) Handles txtCodProv.TextChanged

    End Sub
End Class
