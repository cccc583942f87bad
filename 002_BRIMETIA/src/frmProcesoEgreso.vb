''' <summary>
''' Records cash-box expense entries as ITCAJA rows, each tied to a company, a payment concept, a
''' payment type and, for non-cash types, a bank account. Limpiar resets the form, takes the next id
''' through IdCarga and refills the concept and company lists, while Buscar reloads a saved entry
''' when Enter is pressed in Text1. The combo selection handlers turn the names shown on screen into
''' the codes xCod_Tit, xCodPago, xCod_Ban and xCod_Cta, and btGuarda_Click writes those codes. A
''' new entry also writes a PAGOS row, advances the CONTROL counter and logs to AUDITORIA. Deleting
''' removes the ITCAJA and CTAPAG rows but keeps the PAGOS row with its amount set to zero.
''' </summary>
Public Class frmProcesoEgreso
    ''' <summary>
    ''' xCod_Ban and xCod_Cta change only when an account is picked in Combo4 or an entry is loaded.
    ''' Limpiar clears them, so a cash entry saves them empty. xCodPago is
    ''' set only by Combo2_SelectedIndexChanged.
    ''' </summary>
    Dim xCodPago, xCod_Ban, xCod_Cta As String
    ''' <summary>
    ''' Entry date. Limpiar sets it to today and Buscar sets it to the stored Fecha. It goes into
    ''' ITCAJA.FECHA and CTAPAG, while the PAGOS date is parsed from Label25 instead.
    ''' </summary>
    Dim FecComp As Date

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal, e.g. O'Hara
    ''' becomes O''Hara. Every text value concatenated into the queries below passes through here.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Passes the current company code, transaction id and account number to the rpCaja report and
    ''' shows it. btImprimir_Click calls this only after confirming that the ITCAJA row exists.
    ''' </summary>
    Sub Print()
        With rpCaja
            .txtCodEmpresa.Text = xCod_Tit
            .txtId.Text = Text1.Text
            .txtNroCta.Text = Combo4.Text
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Loads the ITCAJA row whose IdTrans equals Text1 into the controls and codes. If there is no
    ''' such row, it warns and resets through Limpiar. The company and account lookups after it run
    ''' in both cases and use whatever xCod_Tit and xCod_Cta then hold.
    ''' </summary>
    Sub Buscar()
        Try
            With Rc
                .Open("Select *FROM ITCAJA Where IdTrans = '" & SqlTexto(Text1.Text) & "'", Cn)
                If Not .EOF Then
                    ' The stored date is shown in Label25, and btGuarda_Click later parses that
                    ' label for the PAGOS date.
                    FecComp = .Fields("Fecha").Value
                    Label25.Text = FecComp
                    xCod_Tit = .Fields("COD_EMPR").Value
                    Combo1.Text = .Fields("Des_Trans").Value
                    Text3.Text = FormatNumber(.Fields("monto").Value, 2)
                    Combo3.Text = .Fields("TPAGO").Value
                    Combo2.Text = .Fields("Concepto").Value
                    Text2.Text = .Fields("RPAGO").Value
                    ' The bank and account codes are reloaded from the row, so re-saving without
                    ' picking an account keeps the stored account.
                    xCod_Ban = .Fields("Cod_Banc").Value
                    xCod_Cta = .Fields("COD_CTA").Value
                    Text5.Text = .Fields("OBSERVA").Value
                    ' Cedula and persona may be null. In that case the boxes keep whatever text
                    ' they held before.
                    If Not IsDBNull(.Fields("cedula").Value) Then
                        Cedula.Text = .Fields("cedula").Value
                    End If
                    If Not IsDBNull(.Fields("persona").Value) Then
                        Razon.Text = .Fields("persona").Value
                    End If
                Else
                    MsgBox("No Disponible", MsgBoxStyle.Information)
                    Call Limpiar()
                End If
                .Close()
                ' Resolves the company code to its name for display in Combo5.
                .Open("Select *FROM GEMPRESA Where COD_Emp = '" & SqlTexto(xCod_Tit) & "'", Cn)
                If Not .EOF Then
                    Combo5.Text = .Fields("Nom_Emp").Value
                End If
                .Close()
                ' Resolves the account code to its number for Combo4. If nothing matches, Combo4
                ' keeps its previous text.
                .Open("Select *FROM SUCTA Where Cod_CTA = '" & SqlTexto(xCod_Cta) & "'", Cn)
                If Not .EOF Then
                    Combo4.Text = .Fields("NRO_CTA").Value
                End If
                .Close()
            End With
        Catch ex As Exception
            ' Closes Rc on error, because ADO refuses to Open a recordset that is still open, and
            ' the next Buscar would fail.
            If Rc.State = ADODB.ObjectStateEnum.adStateOpen Then Rc.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Proposes the next transaction number as the branch's CONTROL.ID plus one, e.g. ID 41 gives
    ''' 42. A missing row or a null ID gives 1. The counter advances only when btGuarda_Click
    ''' inserts, so repeated resets without saving propose the same number.
    ''' </summary>
    Sub IdCarga()
        Try
            With Rs
                .Open("Select *FROM CONTROL Where Cod_Suc =  '" & SqlTexto(innCod_Suc) & "'", Cn)
                If .EOF Then
                    Text1.Text = 1
                Else
                    If Not .EOF Then
                        If Not IsDBNull(.Fields("ID").Value) Then
                            Text1.Text = .Fields("ID").Value + 1
                        Else
                            Text1.Text = 1
                        End If
                    End If
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to a blank cash expense for today. It clears the account codes, proposes a
    ''' new id and rebuilds the concept and company lists. xCod_Tit defaults to "00001" only when it
    ''' is empty, so the last chosen company carries over to the next entry.
    ''' </summary>
    Sub Limpiar()
        Try
            FecComp = Today()
            Label25.Text = FecComp
            Combo1.Text = "Egreso"
            Text1.Text = Nothing
            Text2.Text = Nothing
            Text3.Text = FormatNumber(0, 2)
            Text5.Text = Nothing
            ' Lists are cleared before refilling so that repeated calls do not duplicate items.
            Combo2.Items.Clear()
            Combo4.Items.Clear()
            Combo5.Items.Clear()
            Combo2.Text = Nothing
            Combo3.Text = "Efectivo"
            Combo4.Text = Nothing
            ' Cleared so that a cash entry, which never picks an account, does not inherit the
            ' previous entry's bank codes.
            xCod_Ban = Nothing
            xCod_Cta = Nothing
            ' IdCarga runs after Text1 is emptied so that the new id replaces the old one.
            Call IdCarga()
            If xCod_Tit = Nothing Then
                xCod_Tit = "00001"
            End If
            With Rs
                ' Only concepts with COD_DEFI 2 are offered, ordered by code.
                ' Combo2_SelectedIndexChanged looks names up under the same filter.
                .Open("Select *FROM SUPAG WHERE COD_DEFI = '" & 2 & "' order by Cod_PAGO ASC", Cn)
                Do While Not .EOF
                    Combo2.Items.Add(.Fields("Nom_Pago").Value)
                    .MoveNext()
                Loop
                .Close()
                .Open("Select *FROM GEMPRESA order by Cod_EMP asc", Cn)
                Do While Not .EOF
                    Combo5.Items.Add(.Fields("Nom_Emp").Value)
                    .MoveNext()
                Loop
                .Close()
                ' Selects the name of the current company in Combo5 after the list is rebuilt.
                .Open("SELECT *FROM GEMPRESA WHERE COD_EMP = '" & SqlTexto(xCod_Tit) & "'")
                If Not .EOF Then
                    Combo5.Text = .Fields("NOM_EMP").Value
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmProcesoEgreso_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape resets the form before closing it, as btSalir does.
        If e.KeyCode = Keys.Escape Then
            Call Limpiar()
            Me.Close()
        End If
    End Sub

    Private Sub frmProcesoEgreso_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection must be open before Limpiar, because Limpiar and IdCarga query through
        ' Cn.
        Call ConectADO()
        Call Limpiar()
    End Sub

    Private Sub btNuevo_Click(sender As Object, e As EventArgs) Handles btNuevo.Click
        Call Limpiar()
    End Sub

    ''' <summary>
    ''' Saves the current entry. An IdTrans already present in ITCAJA is updated under PrivMOD;
    ''' otherwise the entry is inserted under PrivINC, along with its PAGOS, CONTROL, CTAPAG and
    ''' AUDITORIA rows. An empty amount or id is stored as 0 before conversion.
    ''' </summary>
    Private Sub btGuarda_Click(sender As Object, e As EventArgs) Handles btGuarda.Click
        Try
            Dim xRef As String
            Dim Desc As String
            Dim xNum, nPago As Integer
            Dim xFec As Date
            Dim xMonto As Double
            Dim rta As DialogResult
            If Text3.Text = Nothing Then
                Text3.Text = 0
            End If
            xMonto = Convert.ToDouble(Text3.Text)
            If Text1.Text = Nothing Then
                Text1.Text = 0
            End If
            xNum = Convert.ToInt32(Text1.Text)
            ' Round-tripping through the short-date text drops any time-of-day part from the PAGOS
            ' date.
            xFec = CDate(FormatDateTime(CDate(Label25.Text), DateFormat.ShortDate))
            xRef = Nothing
            ' Cod_Pago for PAGOS is 1 for Efectivo and 4 for Divisa. Any other payment type leaves
            ' it empty.
            Desc = "Gasto menor generado en " & Combo2.Text
            If Combo3.Text = "Efectivo" Then
                xRef = 1
            End If
            If Combo3.Text = "Divisa" Then
                xRef = 4
            End If
            With Rs
                ' Next payment number for this document among OT payments: the highest Nro_Pago
                ' plus one, e.g. existing 1 and 2 give 3. With no rows it is 1.
                .Open("Select *From PAGOS where Nro_Docu = '" & xNum & "' and Tipo_Venta = 'OT' order by Nro_Pago Desc ", Cn)
                If .EOF Then
                    nPago = 1
                Else
                    If Not .EOF Then
                        nPago = .Fields("Nro_Pago").Value + 1
                    End If
                End If
                .Close()
                ' The warning appears only when ValidateChildren returns True and one of the four
                ' fields is empty; otherwise the save goes ahead. ValidateChildren also raises the
                ' Validated handlers that set the red error icons.
                If ValidateChildren = True And (Combo5.Text = Nothing Or Combo2.Text = Nothing Or Combo3.Text = Nothing Or Text2.Text = Nothing) Then
                    MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
                Else
                    ' Whether IdTrans already exists decides between insert and update.
                    .Open("Select *FROM ITCAJA Where IdTrans = '" & xNum & "'", Cn)
                    If .EOF Then
                        ' A PrivINC of "N" gets the denial message, and any value other than "Y"
                        ' or "N" skips the insert without a message.
                        If PrivINC = "Y" Then
                            ' ITCAJA is inserted first. The PAGOS row that follows stores the
                            ' amount negated as Mon_Pago, e.g. 150.00 gives -150, with Tipo_pago
                            ' G. The CONTROL update then sets ID to xNum, so IdCarga next proposes
                            ' xNum plus one.
                            Cn.Execute("Insert Into ITCAJA (FECHA,COD_EMPR,IDTRANS,DES_TRANS,MONTO,TPAGO,RPAGO,COD_BANC,COD_CTA,OBSERVA,CONCEPTO) Values ('" & FecComp & "', '" & SqlTexto(xCod_Tit) & "', '" & xNum & "', '" & SqlTexto(Combo1.Text) & "', '" & xMonto & "', '" & SqlTexto(Combo3.Text) & "', '" & SqlTexto(Text2.Text) & "', '" & SqlTexto(xCod_Ban) & "', '" & SqlTexto(xCod_Cta) & "', '" & SqlTexto(Text5.Text) & "', '" & SqlTexto(Combo2.Text) & "')")
                            '--Gastos_Caja
                            Cn.Execute("Insert Into Pagos (Cod_Suc,Tipo_Venta,Nro_Docu,Nro_Pago,Mont_Venta,Mon_Pago,Saldo,Tipo_pago,Fec_Pago,Cod_Pago,Literal,Nro_Cheq,Nro_Tarj,Cod_Banco,Nota_Cons,Monto_IVA,Ced_Clie,Nomb_Clie,Cod_emp,Status,FechReg,Tipo_Suc,cod_usu) values ('" & SqlTexto(innCod_Suc) & "', 'OT', '" & xNum & "', '" & nPago & "', '" & xMonto & "', '" & xMonto * -1 & "', '0', 'G', '" & xFec & "', '" & SqlTexto(xRef) & "', '" & SqlTexto(Desc) & "', '0','','', 0, '0', '" & SqlTexto(Cedula.Text) & "', '" & SqlTexto(Razon.Text) & "', '" & SqlTexto(innCod_Usu) & "', 'A', null, 'N', '" & SqlTexto(innCod_Usu) & "')")
                            '-----Secuencia de Numeracion
                            Cn.Execute("Update CONTROL set ID = '" & xNum & "' Where cod_suc = '" & SqlTexto(innCod_Suc) & "'")
                            MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
                            ' A CTAPAG payable row, keyed by xNum and using the concept code from
                            ' xCodPago, is written only for an Egreso paid by cheque or by the
                            ' deposit/transfer option.
                            If Combo1.Text = "Egreso" And (Combo3.Text = "Cheque" Or Combo3.Text = "Depósito/Transferencia/Pago Móvil") Then
                                Cn.Execute("Insert Into CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,NETO,OBS,FEC_FACT,STATUS) Values ('" & xNum & "', '" & FecComp & "', '" & SqlTexto(xCod_Tit) & "', '" & Nothing & "', '" & SqlTexto(xCodPago) & "', 'G', '" & SqlTexto(Text2.Text) & "', '" & Nothing & "', '" & 0 & "', '" & xMonto & "', '" & 0 & "', '" & 0 & "', '" & xMonto & "', '" & SqlTexto(Text5.Text) & "', '" & FecComp & "', 'A')")
                            End If
                            ' The audit row records the form caption, action, amount as both MONTO
                            ' and TOTAL, and the current date, time and user.
                            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Me.Text) & "','REGISTRO NUEVO','" & SqlTexto(Combo1.Text) & "','" & SqlTexto(Text1.Text) & "','" & SqlTexto(Text2.Text) & "',null,'" & xMonto & "',NULL,'" & xMonto & "', '" & Today.ToShortDateString() & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu & "-" & innNom_Usu) & "')")
                        Else
                            If PrivINC = "N" Then
                                MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                            End If
                        End If
                    Else
                        ' The update changes only the ITCAJA fields. FECHA, PAGOS and CTAPAG are
                        ' left as first saved.
                        If Not .EOF Then
                            If PrivMOD = "Y" Then
                                Cn.Execute("Update ITCAJA set COD_EMPR = '" & SqlTexto(xCod_Tit) & "', DES_TRANS = '" & SqlTexto(Combo1.Text) & "', CONCEPTO = '" & SqlTexto(Combo2.Text) & "', RPAGO = '" & SqlTexto(Text2.Text) & "', MONTO = '" & xMonto & "', TPAGO = '" & SqlTexto(Combo3.Text) & "', COD_BANC = '" & SqlTexto(xCod_Ban) & "', COD_CTA = '" & SqlTexto(xCod_Cta) & "', OBSERVA = '" & SqlTexto(Text5.Text) & "' Where IDTRANS = '" & xNum & "'")
                                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Me.Text) & "','REGISTRO MODIFICADO','" & SqlTexto(Combo1.Text) & "','" & SqlTexto(Text1.Text) & "','" & SqlTexto(Text2.Text) & "',null,'" & xMonto & "',NULL,'" & xMonto & "', '" & Today.ToShortDateString() & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu & "-" & innNom_Usu) & "')")
                                MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
                            Else
                                ' As with inserts, a PrivMOD value other than "Y" or "N" does
                                ' nothing silently.
                                If PrivMOD = "N" Then
                                    MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                                End If
                            End If
                        End If
                    End If
                    .Close()
                    ' After a cheque or transfer Egreso, the form is not reset, so the saved entry
                    ' stays on screen. Every other save resets through Limpiar.
                    If Combo1.Text = "Egreso" And (Combo3.Text = "Cheque" Or Combo3.Text = "Depósito/Transferencia/Pago Móvil") Then
                        rta = MessageBox.Show("Desea realizar Orden de Pago. ?", " Caja - Egreso", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If rta = vbYes Then
                        End If
                    Else
                        Call Limpiar()
                    End If
                End If
            End With
        Catch ex As Exception
            ' Closes Rs so that the next Open on the shared recordset does not fail.
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Deletes the entry in Text1 unless CTAPAG_1 holds a matching row for its ID under the Control
    ''' condition. Deletion requires PrivELI and a confirmation. The audit row is written first,
    ''' then the ITCAJA and CTAPAG rows are removed, and the G-type PAGOS rows are kept but zeroed
    ''' and relabelled.
    ''' </summary>
    Private Sub btEliminar_Click(sender As Object, e As EventArgs) Handles btEliminar.Click
        Try
            Dim xNum As Integer
            Dim rta As DialogResult
            If Text1.Text = Nothing Then
                Text1.Text = 0
            End If
            xNum = Convert.ToInt32(Text1.Text)
            With Rs
                .Open("Select *FROM CTAPAG_1 Where ID = '" & xNum & "' and Control = '" & Nothing & "'", Cn)
                If Not .EOF Then
                    MsgBox("Transacción con pago efectuado, no puedes eliminar el registro", MsgBoxStyle.Information)
                    ' Jumping to Salta skips the privilege check, but Rs is still closed and the
                    ' form is still reset.
                    GoTo Salta
                End If
                If .EOF Then
                    If PrivELI = "Y" Then
                        rta = MessageBox.Show("Seguro de eliminar el registro?", " Caja - Egreso", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If rta = vbYes Then
                            ' The audit amount is taken from Text3, so the logged amount is what
                            ' the form shows.
                            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Me.Text) & "','REGISTRO ELIMINADO','" & SqlTexto(Combo1.Text) & "','" & SqlTexto(Text1.Text) & "','" & SqlTexto(Text2.Text) & "',null,'" & Convert.ToDouble(Text3.Text) & "',NULL,'" & Convert.ToDouble(Text3.Text) & "', '" & Today.ToShortDateString() & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu & "-" & innNom_Usu) & "')")
                            Cn.Execute("Delete From ITCAJA Where IdTrans = '" & SqlTexto(Text1.Text) & "'")
                            Cn.Execute("Delete From CTAPAG Where Id = '" & SqlTexto(Text1.Text) & "'")
                            ' The PAGOS row is not deleted: Mon_Pago becomes 0 and Literal marks
                            ' it as reversed.
                            Cn.Execute("Update Pagos set Mon_Pago = 0, Literal = 'Reverso del Gasto' Where Nro_Docu = '" & xNum & "' and tipo_pago = 'G'")
                            MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
                        End If
                    Else
                        If PrivELI = "N" Then
                            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                        End If
                    End If
                End If
' Every path that does not throw ends here, closing Rs and resetting the form.
Salta:
                .Close()
                Call Limpiar()
            End With
        Catch ex As Exception
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Call Limpiar()
        Me.Close()
    End Sub

    Private Sub Text1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
        ' Enter (character 13) loads the entry whose number was typed.
        If e.KeyChar = Chr(13) Then
            Buscar()
            Exit Sub
        End If
    End Sub

    Private Sub Text3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Text3.KeyPress
        func.soloPrecio(e)
        func.enter(e)
        If e.KeyChar = Chr(13) Then
            ' On Enter, the amount is passed through Funciones.CalPrecio and shown with two
            ' decimals.
            Text3.Text = FormatNumber(Funciones.CalPrecio(Text3.Text), 2)
            Exit Sub
        End If
    End Sub

    Private Sub Combo5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo5.KeyPress
        func.enter(e)
    End Sub

    Private Sub Combo2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo2.KeyPress
        func.enter(e)
    End Sub

    Private Sub Combo3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo3.KeyPress
        func.enter(e)
    End Sub

    Private Sub Combo4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo4.KeyPress
        func.enter(e)
    End Sub

    Private Sub Text5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text5.KeyPress
        func.enter(e)
    End Sub

    ''' <summary>
    ''' Maps the chosen company name to its Cod_Emp. An unmatched name keeps the previous xCod_Tit.
    ''' Combo3's account list reads xCod_Tit, so the company must be chosen before the payment type.
    ''' </summary>
    Private Sub Combo5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo5.SelectedIndexChanged
        Try
            With Rx
                .Open("Select *FROM GEMPRESA Where Nom_Emp = '" & SqlTexto(Combo5.Text) & "'", Cn)
                If Not .EOF Then
                    xCod_Tit = .Fields("Cod_Emp").Value
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the concept name to its Cod_Pago under the same COD_DEFI 2 filter as the list. An
    ''' unmatched name sets xCodPago to "0".
    ''' </summary>
    Private Sub Combo2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo2.SelectedIndexChanged
        Try
            With Rx
                .Open("Select *From SUPAG where Nom_PAGO = '" & SqlTexto(Combo2.Text) & "' AND COD_DEFI = '" & 2 & "'", Cn)
                If Not .EOF Then
                    xCodPago = .Fields("Cod_Pago").Value
                Else
                    xCodPago = 0
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Efectivo and Divisa disable account selection. Any other type lists the current company's
    ''' accounts whose Status is null. The list is cleared first and is not rebuilt when the company
    ''' changes later.
    ''' </summary>
    Private Sub Combo3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo3.SelectedIndexChanged
        Try
            Combo4.Items.Clear()
            If Combo3.Text = "Efectivo" Or Combo3.Text = "Divisa" Then
                Combo4.Enabled = False
            Else
                Combo4.Enabled = True
                With Rx
                    .Open("Select *FROM SUCTA Where COD_EMP = '" & SqlTexto(xCod_Tit) & "' AND Status is null", Cn)
                    While Not .EOF
                        Combo4.Items.Add(.Fields("NRO_CTA").Value)
                        .MoveNext()
                    End While
                    .Close()
                End With
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the chosen account number to its bank and account codes. An unmatched number keeps the
    ''' previous codes.
    ''' </summary>
    Private Sub Combo4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo4.SelectedIndexChanged
        Try
            With Rx
                .Open("Select *FROM SUCTA Where NRO_CTA = '" & SqlTexto(Combo4.Text) & "'", Cn)
                If Not .EOF Then
                    xCod_Ban = .Fields("Cod_Banc").Value
                    xCod_Cta = .Fields("COD_CTA").Value
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the required-field error icon while the combo is empty and clears it once it has text.
    ''' The three handlers that follow apply the same rule to Combo2, Combo3 and Text2.
    ''' </summary>
    Private Sub Combo5_Validated(sender As Object, e As EventArgs) Handles Combo5.Validated
        If CType(sender, ComboBox).Text <> Nothing Then
            Me.ErrorIco.SetError(sender, "")
        Else
            Me.ErrorIco.SetError(sender, "Ingrese código, este datos es obligatorio")
        End If
    End Sub

    Private Sub Combo2_Validated(sender As Object, e As EventArgs) Handles Combo2.Validated
        If CType(sender, ComboBox).Text <> Nothing Then
            Me.ErrorIco.SetError(sender, "")
        Else
            Me.ErrorIco.SetError(sender, "Ingrese código, este datos es obligatorio")
        End If
    End Sub

    Private Sub Combo3_Validated(sender As Object, e As EventArgs) Handles Combo3.Validated
        If CType(sender, ComboBox).Text <> Nothing Then
            Me.ErrorIco.SetError(sender, "")
        Else
            Me.ErrorIco.SetError(sender, "Ingrese código, este datos es obligatorio")
        End If
    End Sub


    Private Sub Text2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text2.KeyPress
        func.enter(e)
    End Sub

    Private Sub Text2_Validated(sender As Object, e As EventArgs) Handles Text2.Validated
        If CType(sender, TextBox).Text <> Nothing Then
            Me.ErrorIco.SetError(sender, "")
        Else
            Me.ErrorIco.SetError(sender, "Ingrese código, este datos es obligatorio")
        End If
    End Sub

    Private Sub Text1_Validated(sender As Object, e As EventArgs) Handles Text1.Validated
        ' Leaving the id box empty proposes the next number again.
        If Text1.Text = Nothing Then
            Call IdCarga()
        End If
    End Sub

    Private Sub btImprimir_Click(sender As Object, e As EventArgs) Handles btImprimir.Click
        With Rs
            ' Printing is allowed only for an id already saved in ITCAJA.
            .Open("Select *FROM ITCAJA Where IdTrans = '" & SqlTexto(Text1.Text) & "'", Cn)
            If Not .EOF Then
                Print()
            Else
                MsgBox("Comprobante no existe", MsgBoxStyle.Information)
            End If
            .Close()
        End With
    End Sub
End Class
