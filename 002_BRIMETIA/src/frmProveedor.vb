''' <summary>
''' Maintains supplier records in the PROVEEDO table: it loads one by its zero-padded five-digit
''' code, edits it, and inserts, updates or deletes it, writing an AUDITORIA row for each change.
''' Limpia resets the form and proposes the next free code. Buscar fills the controls from a stored
''' row. The combo handlers turn the visible texts into the one-letter or table codes kept in
''' Exp_Fisc, Tpo_Div and Tpo_Clie, which btAddProv_Click then writes. Button1_Click prefixes and
''' splits the RIF into Globalvariables before opening frmValidaRif, and FormAct picks which
''' purchase form receives the saved code.
''' </summary>
Public Class frmProveedor

    ''' <summary>
    ''' Supplier code as text; Limpia and Buscar pad it to five digits before showing it in
    ''' txtCodigo.
    ''' </summary>
    Dim xCodProv As String
    ''' <summary>
    ''' Tax percentage read from the first IVA row in Limpia and shown in txtImpuesto with a "%"
    ''' suffix; it is 0 when that table is empty.
    ''' </summary>
    Dim xImpNaci As Integer
    ''' <summary>
    ''' Fiscal exposure code stored in EXP_FISCAL: "V" for "IVA DESGLOZADO/FAC." and "E" for
    ''' "EXENTO".
    ''' </summary>
    Dim Exp_Fisc As String
    ''' <summary>
    ''' CODIGO of the SUMON row whose TIP_MONEDA is shown in cmbDivisa; it is written to TIP_DIVISA.
    ''' </summary>
    Dim Tpo_Div As String
    ''' <summary>
    ''' Person-type letter written to TIPO_CLIE: N, J, G, E or P, one for each cmbtipoclie text.
    ''' </summary>
    Dim Tpo_Clie As String

#Region "Procedimeintos y Funciones"

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal; for example,
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlTxt(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    '#############################################################################################
    '## FUNCION PARA CARGAR CAMPOS DEL BENEFICIARIO #######################################
    '#############################################################################################
    Sub Buscar()
        ' Set only from NRO_RIF; stays Nothing when that column is null.
        Dim NumRif As String
        Try
            ' Pads the typed code with leading zeros to five characters, for example "42" becomes
            ' "00042". A code longer than five characters, or an empty box, matches no branch and
            ' is looked up exactly as typed.
            xCodProv = txtCodigo.Text
            If Len(xCodProv) = 5 Then txtCodigo.Text = xCodProv
            If Len(xCodProv) = 4 Then txtCodigo.Text = "0" & xCodProv
            If Len(xCodProv) = 3 Then txtCodigo.Text = "00" & xCodProv
            If Len(xCodProv) = 2 Then txtCodigo.Text = "000" & xCodProv
            If Len(xCodProv) = 1 Then txtCodigo.Text = "0000" & xCodProv
            With Rs
                .Open("Select *from PROVEEDO Where COD_PROV = '" & SqlTxt(txtCodigo.Text) & "'", Cn)
                If Not .EOF Then
                    ' Locks the code box once a record is found, so saving updates this code and
                    ' does not insert a new one; Limpia unlocks it.
                    txtCodigo.Enabled = False
                    If Not IsDBNull(.Fields("NRO_RIF").Value) Then NumRif = .Fields("NRO_RIF").Value Else NumRif = Nothing
                    ' The first letter of the RIF picks the person type. Setting the combo text to
                    ' a different item fires cmbtipoclie_SelectedIndexChanged, which then sets
                    ' Tpo_Clie; for example "V123..." shows "Nacional" and gives Tpo_Clie = "N".
                    ' Any other first letter leaves the combo unchanged.
                    If Mid(NumRif, 1, 1) = "V" Then
                        cmbtipoclie.Text = "Nacional"
                    ElseIf Mid(NumRif, 1, 1) = "J" Then
                        cmbtipoclie.Text = "Jurídico"
                    ElseIf Mid(NumRif, 1, 1) = "G" Then
                        cmbtipoclie.Text = "Gobierno"
                    ElseIf Mid(NumRif, 1, 1) = "E" Then
                        cmbtipoclie.Text = "Extranjero Residenciado"
                    ElseIf Mid(NumRif, 1, 1) = "P" Then
                        cmbtipoclie.Text = "Extranjero Pasaporte"
                    End If


                    txtCedPro.Text = NumRif
                    ' Null columns leave their controls untouched, so they keep whatever text they
                    ' already held.
                    If Not IsDBNull(.Fields("NOM_PROV").Value) Then txtNomProv.Text = .Fields("NOM_PROV").Value
                    If Not IsDBNull(.Fields("DIR1_PROV").Value) Then txtDirProv.Text = .Fields("DIR1_PROV").Value
                    If Not IsDBNull(.Fields("CIUDAD").Value) Then txtCiudad.Text = .Fields("CIUDAD").Value
                    If Not IsDBNull(.Fields("PAIS").Value) Then txtPais.Text = .Fields("PAIS").Value
                    If Not IsDBNull(.Fields("TLF1_PROV").Value) Then txtTelefono1.Text = .Fields("TLF1_PROV").Value
                    If Not IsDBNull(.Fields("TLF2_PROV").Value) Then txtTelefono2.Text = .Fields("TLF2_PROV").Value
                    If Not IsDBNull(.Fields("NOM_RESP").Value) Then txtVendedor.Text = .Fields("NOM_RESP").Value
                    ' When EXP_FISCAL is null, Exp_Fisc keeps its previous value and the combo
                    ' below is not changed.
                    If Not IsDBNull(.Fields("EXP_FISCAL").Value) Then Exp_Fisc = .Fields("EXP_FISCAL").Value

                    If Exp_Fisc = "V" Then
                        cmbExpFiscal.Text = "IVA DESGLOZADO/FAC."
                    ElseIf Exp_Fisc = "E" Then
                        cmbExpFiscal.Text = "EXENTO"
                    End If

                    If Not IsDBNull(.Fields("TIP_DIVISA").Value) Then Tpo_Div = .Fields("TIP_DIVISA").Value
                    ' The currency name is read through Rx, because Rs is still positioned on the
                    ' PROVEEDO row whose retention fields are read below. Setting cmbDivisa.Text
                    ' fires cmbDivisa_SelectedIndexChanged, which re-reads Tpo_Div from the name.
                    With Rx
                        .Open("Select *From SUMON Where CODIGO  = '" & SqlTxt(Tpo_Div) & "'", Cn)
                        If Not .EOF Then cmbDivisa.Text = .Fields("TIP_MONEDA").Value
                        .Close()
                    End With

                    ' The four retention fields fall back to 0 when their columns are null.
                    If Not IsDBNull(.Fields("PORC_RET").Value) Then txtRetIVA.Text = .Fields("PORC_RET").Value Else txtRetIVA.Text = 0
                    If Not IsDBNull(.Fields("ISLR").Value) Then txtRetISLR.Text = .Fields("ISLR").Value Else txtRetISLR.Text = 0
                    If Not IsDBNull(.Fields("OTROS").Value) Then txtRetOtro.Text = .Fields("OTROS").Value Else txtRetOtro.Text = 0
                    If Not IsDBNull(.Fields("SUSTRAE").Value) Then txtSustrae.Text = .Fields("SUSTRAE").Value Else txtSustrae.Text = 0
                End If
                .Close()
            End With
        Catch ex As Exception
            ' Any failure shows only the error text; the fields already filled stay as they are.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    '#############################################################################################
    '## FUNCION PARA LIMPIAR CAMPOS DEL BENEFICIARIO #######################################
    '#############################################################################################
    Sub Limpia()
        StaRecorset()
        Try
            txtCodigo.Enabled = True
            txtNomProv.Text = Nothing
            txtCedPro.Text = Nothing
            txtDirProv.Text = Nothing
            txtCiudad.Text = Nothing
            txtPais.Text = Nothing
            ' The masked phone boxes take "" (a MaskedTextBox under Mono fails on Nothing).
            txtTelefono1.Text = ""
            txtTelefono2.Text = ""
            txtVendedor.Text = Nothing

            ' The fiscal and person-type codes take those of the default texts set on the combos
            ' below, as a combo already showing its default fires no handler. Tpo_Div is refilled
            ' by its handler once the currency list is rebuilt.
            Exp_Fisc = "V"
            Tpo_Div = Nothing
            Tpo_Clie = "J"
            xCodProv = Nothing
            xImpNaci = Nothing

            ' Emptying the list first keeps a second call from adding duplicate currency names
            ' when the loop below adds them again.
            cmbDivisa.Items.Clear()
            cmbExpFiscal.Text = "IVA DESGLOZADO/FAC."
            cmbtipoclie.Text = "Jurídico"
            RadioButton2.Checked = True

            With Rs
                .Open("Select *From IVA", Cn)
                If Not .EOF Then
                    ' Only the first IVA row returned is used; for example, an Impuesto of 12
                    ' shows "12%".
                    xImpNaci = .Fields("Impuesto").Value
                    txtImpuesto.Text = Convert.ToString(xImpNaci) & "%"
                End If
                .Close()
            End With

            With Rs
                .Open("Select *From SUMON", Cn)
                ' Every SUMON row becomes a combo item. The displayed text ends up as the last row
                ' read whose MONEDA_LOCAL is not null, and that change is what fires the handler
                ' that fills Tpo_Div.
                Do Until .EOF
                    cmbDivisa.Items.Add(.Fields("TIP_MONEDA").Value)
                    If Not IsDBNull(.Fields("MONEDA_LOCAL").Value) Then cmbDivisa.Text = .Fields("TIP_MONEDA").Value
                    .MoveNext()
                Loop
                .Close()
            End With

            With Rs
                ' Sorting Cod_Prov descending puts the highest code first; because codes are
                ' zero-padded to five digits, text order matches numeric order.
                .Open("Select *FROM Proveedo order by Cod_Prov desc", Cn)
                If .EOF = True Then
                    xCodProv = 1
                End If

                ' Next code = highest code + 1; for example, "00041" becomes 41 + 1 = 42, which is
                ' stored as the text "42" and padded below to "00042". An empty table gives 1,
                ' shown as "00001".
                If Not .EOF Then xCodProv = Convert.ToDouble(.Fields("COD_PROV").Value) + 1
                .Close()
            End With

            ' A number of six or more digits matches no branch, so txtCodigo is left empty from
            ' the earlier reset.
            If Len(xCodProv) = 5 Then txtCodigo.Text = xCodProv
            If Len(xCodProv) = 4 Then txtCodigo.Text = "0" & xCodProv
            If Len(xCodProv) = 3 Then txtCodigo.Text = "00" & xCodProv
            If Len(xCodProv) = 2 Then txtCodigo.Text = "000" & xCodProv
            If Len(xCodProv) = 1 Then txtCodigo.Text = "0000" & xCodProv

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
#End Region


    Private Sub frmProveedor_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmProveedor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection must be opened before Limpia, because Limpia queries IVA, SUMON and
        ' PROVEEDO straight away.
        ConectADO()
        Limpia()
    End Sub

    ''' <summary>
    ''' Any other text leaves Exp_Fisc unchanged.
    ''' </summary>
    Private Sub cmbExpFiscal_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbExpFiscal.SelectedIndexChanged
        If cmbExpFiscal.Text = "IVA DESGLOZADO/FAC." Then
            Exp_Fisc = "V"
        ElseIf cmbExpFiscal.Text = "EXENTO" Then
            Exp_Fisc = "E"
        End If
    End Sub

    ''' <summary>
    ''' Turns the displayed currency name back into its SUMON CODIGO. Tpo_Div keeps its old value
    ''' when no row matches.
    ''' </summary>
    Private Sub cmbDivisa_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbDivisa.SelectedIndexChanged
        Try
            With Rc
                ' Rc is used here because this handler can fire while Buscar or Limpia still has
                ' Rs or Rx open, when those methods set cmbDivisa.Text.
                .Open("Select *From SUMON Where TIP_MONEDA = '" & SqlTxt(cmbDivisa.Text) & "'", Cn)
                If Not .EOF Then Tpo_Div = .Fields("CODIGO").Value
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub cmbtipoclie_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbtipoclie.SelectedIndexChanged
        If cmbtipoclie.Text = "Nacional" Then
            Tpo_Clie = "N"
        End If
        If cmbtipoclie.Text = "Jurídico" Then
            Tpo_Clie = "J"
        End If
        If cmbtipoclie.Text = "Gobierno" Then
            Tpo_Clie = "G"
        End If
        If cmbtipoclie.Text = "Extranjero Residenciado" Then
            Tpo_Clie = "E"
        End If
        If cmbtipoclie.Text = "Extranjero Pasaporte" Then
            Tpo_Clie = "P"
        End If
    End Sub

    Private Sub btNuevo_Click(sender As System.Object, e As System.EventArgs) Handles btNuevo.Click
        Limpia()
    End Sub

    ''' <summary>
    ''' The lookup dialog opens modally with FormAct set to 20. Other forms later read FormAct, as
    ''' btAddProv_Click does with 21 and 22.
    ''' </summary>
    Private Sub btBusProv_Click(sender As System.Object, e As System.EventArgs) Handles btBusProv.Click
        Globalvariables.FormAct = 20
        frmConsultaProveed.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds a full RIF from the person type and the typed number, then hands it to frmValidaRif
    ''' through Globalvariables. The person type is re-read here only for the three texts checked
    ''' below; "E" and "P" keep the value set by the combo handler.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim NumeroRif As String
        If cmbtipoclie.Text = "Nacional" Then
            Tpo_Clie = "N"
        End If
        If cmbtipoclie.Text = "Jurídico" Then
            Tpo_Clie = "J"
        End If
        If cmbtipoclie.Text = "Gobierno" Then
            Tpo_Clie = "G"
        End If

        ' When the number does not already start with V, J, G, E or P, the type letter is added in
        ' front of it, and N becomes V. For example, "Nacional" with "12345678" becomes
        ' "V12345678", and Tpo_Clie goes back to "N" afterwards.
        NumeroRif = Mid(txtCedPro.Text, 1, 1)
        If NumeroRif = "V" Or NumeroRif = "J" Or NumeroRif = "G" Or NumeroRif = "E" Or NumeroRif = "P" Then
        Else
            If Tpo_Clie = "N" Then
                Tpo_Clie = "V"
            End If
            txtCedPro.Text = Tpo_Clie & txtCedPro.Text
            If Tpo_Clie = "V" Then
                Tpo_Clie = "N"
            End If
        End If

        Try
            Dim xrifOk As Boolean = False
            Globalvariables.FormActSeniat = 4
            ' Splits the RIF into its first letter and the rest, for example "J12345678" becomes
            ' "J" and "12345678".
            Globalvariables.xValNacClie = Mid(txtCedPro.Text, 1, 1)
            Globalvariables.xValCedClie = Mid(txtCedPro.Text, 2, Len(txtCedPro.Text))
            ' RadioButton1 accepts a cédula starting with V, E or P and clears xVarP_Rif. The rest
            ' of the number must not start with a space, "-" or ".".
            If RadioButton1.Checked = True Then
                Globalvariables.xVarP_Rif = Nothing
                If Globalvariables.xValNacClie = "V" Or Globalvariables.xValNacClie = "E" Or Globalvariables.xValNacClie = "P" Then xrifOk = True Else xrifOk = False
                If Mid(Globalvariables.xValCedClie, 1, 1) = " " Or Mid(Globalvariables.xValCedClie, 1, 1) = "-" Or Mid(Globalvariables.xValCedClie, 1, 1) = "." Then xrifOk = False
                If xrifOk = True Then frmValidaRif.ShowDialog()
                If xrifOk = False Then MsgBox("Formato de Cédula incorrecto, Ejemplo: V00000000, E00000000, P00000000", vbInformation)
            ElseIf RadioButton2.Checked = True Then
                If Globalvariables.xValNacClie = "V" Or Globalvariables.xValNacClie = "E" Or Globalvariables.xValNacClie = "J" Or Globalvariables.xValNacClie = "G" Then xrifOk = True Else xrifOk = False
                If Mid(Globalvariables.xValCedClie, 1, 1) = " " Or Mid(Globalvariables.xValCedClie, 1, 1) = "-" Or Mid(Globalvariables.xValCedClie, 1, 1) = "." Then xrifOk = False
                If xrifOk = True Then
                    Globalvariables.xVarP_Rif = Globalvariables.xValNacClie & Globalvariables.xValCedClie
                    Globalvariables.xValCedClie = Nothing
                    frmValidaRif.ShowDialog()
                End If
                If xrifOk = False Then MsgBox("Formato de Rif incorrecto, Ejemplo: J00000000, V00000000, E00000000, G00000000", vbInformation)
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so Buscar runs on each change and
    ''' reloads the code currently in txtCodigo.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Buscar()
    End Sub

    Private Sub btCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btCerrar.Click
        ' Resets the fields and shared codes before closing, so the next time the form opens it
        ' starts clean.
        Limpia()
        Me.Close()
    End Sub

    Private Sub btAddProv_Click(sender As System.Object, e As System.EventArgs) Handles btAddProv.Click
        ' And evaluates both operands, so ValidateChildren always runs, and the Validated handlers
        ' below set their error icons. The warning appears only when ValidateChildren returns True
        ' and one of the four required boxes is empty; comparing a string to Nothing is also True
        ' for "".
        If ValidateChildren = True And (txtCodigo.Text = Nothing Or txtCedPro.Text = Nothing Or txtNomProv.Text = Nothing Or txtDirProv.Text = Nothing) Then
            MsgBox("Existen errores de carga, favor verifique los iconos en rojo", vbInformation)
            Exit Sub
        Else
            Dim BoolUpdate As Boolean
            Try
                With Rs
                    ' An existing COD_PROV means an update; no row means an insert. Each path
                    ' needs its own privilege flag, PrivINC or PrivMOD, set to "Y".
                    .Open("Select *FROM Proveedo Where COD_PROV = '" & SqlTxt(txtCodigo.Text) & "'", Cn)
                    If .EOF = True Then
                        If PrivINC = "Y" Then

                            ' TIP_PROV is always written as 'N'. The retention values are sent as
                            ' quoted text, and Tpo_Clie, Exp_Fisc and Tpo_Div come from the combo
                            ' handlers rather than from the controls.
                            Cn.Execute("Insert Into PROVEEDO (Cod_Prov,Nom_Prov,Tip_Prov,Tlf1_Prov,Tlf2_Prov,Dir1_Prov,Ciudad,Pais,Nro_Rif,Tipo_Clie,Nom_Resp,Exp_Fiscal,Tip_Divisa,Porc_Ret,ISLR,OTROS,SUSTRAE) Values ('" & SqlTxt(txtCodigo.Text) & "', '" & SqlTxt(txtNomProv.Text) & "', 'N', '" & SqlTxt(txtTelefono1.Text) & "', '" & SqlTxt(txtTelefono2.Text) & "', '" & SqlTxt(txtDirProv.Text) & "', '" & SqlTxt(txtCiudad.Text) & "', '" & SqlTxt(txtPais.Text) & "', '" & SqlTxt(txtCedPro.Text) & "', '" & SqlTxt(Tpo_Clie) & "', '" & SqlTxt(txtVendedor.Text) & "', '" & SqlTxt(Exp_Fisc) & "', '" & SqlTxt(Tpo_Div) & "', '" & SqlTxt(txtRetIVA.Text) & "', '" & SqlTxt(txtRetISLR.Text) & "', '" & SqlTxt(txtRetOtro.Text) & "', '" & SqlTxt(txtSustrae.Text) & "')")
                            ' Records the form title, the action, the supplier name and code,
                            ' today's short date, the time in HH:mm:ss and "code-name" of the
                            ' user; the amount columns stay NULL.
                            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES " & "('" & SqlTxt(Me.Text) & "','" & "REGISTRO NUEVO" & "','" & SqlTxt(txtNomProv.Text) & "','" & SqlTxt(txtCodigo.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTxt(Globalvariables.innCod_Usu & "-" & Globalvariables.innNom_Usu) & "')")

                            MsgBox("Registro actualizado satisfactoriamente")
                            BoolUpdate = True
                        Else
                            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                            BoolUpdate = False
                        End If
                    Else
                        If PrivMOD = "Y" Then

                            Cn.Execute("Update PROVEEDO set NOM_PROV = '" & SqlTxt(txtNomProv.Text) & "', TIP_PROV = 'N', TLF1_PROV = '" & SqlTxt(txtTelefono1.Text) & "', TLF2_PROV = '" & SqlTxt(txtTelefono2.Text) & "', DIR1_PROV = '" & SqlTxt(txtDirProv.Text) & "', CIUDAD = '" & SqlTxt(txtCiudad.Text) & "', PAIS = '" & SqlTxt(txtPais.Text) & "', NRO_RIF = '" & SqlTxt(txtCedPro.Text) & "', TIPO_CLIE = '" & SqlTxt(Tpo_Clie) & "', NOM_RESP = '" & SqlTxt(txtVendedor.Text) & "', EXP_FISCAL = '" & SqlTxt(Exp_Fisc) & "', TIP_DIVISA = '" & SqlTxt(Tpo_Div) & "', PORC_RET = '" & SqlTxt(txtRetIVA.Text) & "', ISLR = '" & SqlTxt(txtRetISLR.Text) & "', OTROS = '" & SqlTxt(txtRetOtro.Text) & "', SUSTRAE = '" & SqlTxt(txtSustrae.Text) & "' Where Cod_PROV = '" & SqlTxt(txtCodigo.Text) & "'")
                            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES " & "('" & SqlTxt(Me.Text) & "','" & "REGISTRO MODIFICADO" & "','" & SqlTxt(txtNomProv.Text) & "','" & SqlTxt(txtCodigo.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTxt(Globalvariables.innCod_Usu & "-" & Globalvariables.innNom_Usu) & "')")

                            MsgBox("Registro actualizado satisfactoriamente")
                            BoolUpdate = True
                        Else
                            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                            BoolUpdate = False
                        End If
                    End If

                    .Close()
                End With
            Catch ex As Exception
                ' On failure BoolUpdate stays False, so the form stays open with the data still
                ' entered. Rs is closed here because the .Close inside the With block was skipped.
                MessageBox.Show(Err.Description)
                BoolUpdate = False
                Rs.Close()
            End Try

            ' FormAct 21 or 22 puts the saved code into frmCompMercancia or frmCompServicios and
            ' checks their RadioButton1 before this form closes. Any other caller only gets a
            ' reset and a close, and nothing happens after a failed or denied save.
            If FormAct = 21 And BoolUpdate = True Then
                With frmCompMercancia
                    .txtCodProv.Text = txtCodigo.Text
                    .RadioButton1.Checked = True
                End With
                Me.Close()
            ElseIf FormAct = 22 And BoolUpdate = True Then
                With frmCompServicios
                    .txtCodProv.Text = txtCodigo.Text
                    .RadioButton1.Checked = True
                End With
                Me.Close()
            ElseIf BoolUpdate = True Then
                Limpia()
                Me.Close()
            End If
        End If
    End Sub

    Private Sub btEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btEliminar.Click
        Dim Opc As DialogResult
        Try
            ' Deleting needs PrivELI = "Y", as inserting and updating need PrivINC and PrivMOD.
            If PrivELI <> "Y" Then
                MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                Exit Sub
            End If
            Opc = MessageBox.Show("Realmente desea eliminar el registro?", " Eliminando registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Opc = Windows.Forms.DialogResult.Yes Then
                ' The audit row is written before the delete, so if the DELETE then fails, the
                ' audit row remains and Limpia is skipped.
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES " & "('" & SqlTxt(Me.Text) & "','" & "REGISTRO ELIMINADO" & "','" & SqlTxt(txtNomProv.Text) & "','" & SqlTxt(txtCodigo.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTxt(Globalvariables.innCod_Usu & "-" & Globalvariables.innNom_Usu) & "')")

                ' Deletes by the code in the box, whether or not Buscar loaded it; a code with no
                ' row deletes nothing.
                Cn.Execute("DELETE FROM PROVEEDO WHERE COD_PROV = '" & SqlTxt(txtCodigo.Text) & "'")
                Limpia()

            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Any non-empty text clears the error icon, and an empty box shows it; btAddProv_Click relies
    ''' on these icons through ValidateChildren.
    ''' </summary>
    Private Sub txtCedPro_Validated(sender As System.Object, e As System.EventArgs) Handles txtCedPro.Validated
        If CType(sender, TextBox).Text <> Nothing Then
            ErrorIco.SetError(sender, "")
            Exit Sub
        Else
            ErrorIco.SetError(sender, "Ingrese Rif de proveedor, este datos es obligatorio")
            Exit Sub
        End If
    End Sub

    Private Sub txtCedPro_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCedPro.KeyPress
        Globalvariables.func.soloRif(e)
        Globalvariables.func.enter(e)
    End Sub

    Private Sub cmbtipoclie_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbtipoclie.KeyPress
        Globalvariables.func.enter(e)
    End Sub

    ''' <summary>
    ''' Enter runs the same padded lookup as Buscar and then moves focus to the person-type combo.
    ''' </summary>
    Private Sub txtCodigo_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress
        Globalvariables.func.SoloNumeros(e)
        If e.KeyChar = Chr(Keys.Enter) Then
            Buscar()
            cmbtipoclie.Focus()
        End If
    End Sub

    Private Sub txtNomProv_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtNomProv.KeyPress
        Globalvariables.func.enter(e)
    End Sub

    Private Sub txtNomProv_Validated(sender As System.Object, e As System.EventArgs) Handles txtNomProv.Validated
        If CType(sender, TextBox).Text <> Nothing Then
            ErrorIco.SetError(sender, "")
            Exit Sub
        Else
            ErrorIco.SetError(sender, "Ingrese nombre de proveedor, este datos es obligatorio")
            Exit Sub
        End If
    End Sub

    Private Sub txtDirProv_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDirProv.KeyPress
        Globalvariables.func.enter(e)
    End Sub

    Private Sub txtDirProv_Validated(sender As System.Object, e As System.EventArgs) Handles txtDirProv.Validated
        ' The address box is cast to RichTextBox, unlike the other required boxes, which are cast
        ' to TextBox.
        If CType(sender, RichTextBox).Text <> Nothing Then
            ErrorIco.SetError(sender, "")
            Exit Sub
        Else
            ErrorIco.SetError(sender, "Ingrese dirección fiscal, este datos es obligatorio")
            Exit Sub
        End If
    End Sub

    Private Sub txtCodigo_Validated(sender As System.Object, e As System.EventArgs) Handles txtCodigo.Validated
        If CType(sender, TextBox).Text <> Nothing Then
            ErrorIco.SetError(sender, "")
            Exit Sub
        Else
            ErrorIco.SetError(sender, "Ingrese dirección fiscal, este datos es obligatorio")
            Exit Sub
        End If
    End Sub

    Private Sub txtCiudad_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCiudad.KeyPress
        Globalvariables.func.enter(e)
    End Sub

    Private Sub txtPais_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPais.KeyPress
        Globalvariables.func.enter(e)
    End Sub

    Private Sub txtTelefono1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtTelefono1.KeyPress
        Globalvariables.func.SoloNumeros(e)
        Globalvariables.func.enter(e)
    End Sub

    Private Sub txtTelefono2_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtTelefono2.KeyPress
        Globalvariables.func.SoloNumeros(e)
        Globalvariables.func.enter(e)
    End Sub

    Private Sub txtVendedor_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendedor.KeyPress
        Globalvariables.func.enter(e)
    End Sub

    ''' <summary>
    ''' txtImpuesto is normally filled by Limpia from the IVA table; its value is never saved with
    ''' the supplier.
    ''' </summary>
    Private Sub txtImpuesto_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtImpuesto.KeyPress
        Globalvariables.func.SoloNumeros(e)
        Globalvariables.func.enter(e)
    End Sub

    Private Sub txtRetIVA_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtRetIVA.KeyPress
        Globalvariables.func.SoloNumeros(e)
        Globalvariables.func.enter(e)
    End Sub

    Private Sub txtRetISLR_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtRetISLR.KeyPress
        Globalvariables.func.SoloNumeros(e)
        Globalvariables.func.enter(e)
    End Sub

    Private Sub txtRetOtro_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtRetOtro.KeyPress
        Globalvariables.func.SoloNumeros(e)
        Globalvariables.func.enter(e)
    End Sub

    Private Sub txtSustrae_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtSustrae.KeyPress
        Globalvariables.func.SoloNumeros(e)
        Globalvariables.func.enter(e)
    End Sub

End Class
