' Event handlers for a goods-receipt entry form. Choosing a currency sets its code and symbol.
' Supplier, invoice and control fields are checked as they are left. Existing receipts are looked
' up in SIPED by a seven-digit entry number or by invoice number, and the operating employee is
' checked against EMPL. Leaving the form or starting a new entry can keep or delete the draft rows
' in SIPEDC for the current supplier and invoice. Pre-loads are written to SIPEDPRE through
' parameterized commands, and can be picked, reloaded or deleted from a second grid. Each query on
' Rs or Rc is opened and then closed inside the same handler, so the next handler can open it
' again.
Imports DevExpress.XtraEditors
Imports System.Linq
Partial Public Class frmCompMercancia
    Inherits System.Windows.Forms.Form

    Private Sub cmbMoneda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMoneda.SelectedIndexChanged
        Try
            ' Looks up the currency row whose Tip_Moneda equals the displayed text, doubling any
            ' single quote. If no row matches, xCodDivisa, xSimbolo and xTipoMenda keep their
            ' previous values, but the labels below are still rewritten with them.
            Rc.Open("Select *from SUMON Where Tip_Moneda = '" & Replace(cmbMoneda.Text, "'", "''") & "'", Cn)
            If Not Rc.EOF Then
                xCodDivisa = Rc!Codigo
                xSimbolo = Rc!SIMBOLO
                ' A NULL MONEDA_LOCAL is stored as Nothing rather than copied.
                If Not IsDBNull(Rc!MONEDA_LOCAL.Value) Then
                    xTipoMenda = Rc!MONEDA_LOCAL
                Else
                    xTipoMenda = Nothing
                End If
            End If
            Rc.Close()
            Label11.Text = "Descuento " & xSimbolo
            Label10.Text = "Exento " & xSimbolo
            Label9.Text = "Gravable " & xSimbolo
            ' The tax label shows the current IVA value between the word and the symbol, for
            ' example "Impuesto 16 Bs" when IVA is 16.
            Label7.Text = "Impuesto " & IVA & " " & xSimbolo
            Label12.Text = "Total " & xSimbolo
            ' Runs after the currency fields are updated, whether or not a matching row was found.
            Mostrar_Tasa()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

  
    Private Sub btNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNuevo.Click
        Try
            Dim Valor As Boolean
            Dim Pregunta As DialogResult
            ' Checks whether draft rows exist in SIPEDC for this supplier and invoice pair.
            Rs.Open("Select *from SIPEDC where cod_prov = '" & Replace(txtCodProv.Text, "'", "''") & "' and nro_fact = '" & Replace(txtFactura.Text, "'", "''") & "'", Cn)
            If Not Rs.EOF Then
                Valor = True
            Else
                Valor = False
            End If
            Rs.Close()
            ' The user is asked only when a draft exists. Answering No leaves the form and the
            ' draft untouched, because Limpiar is not called on that path.
            If Valor = True Then
                Pregunta = MessageBox.Show("ADVERTENCIA... Estas a punto de abortar la recepción de mercancía sin antes guardar, seguro en ejecutar esta acción? ", " Nuevo registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If Pregunta = Windows.Forms.DialogResult.Yes Then
                    ' Deletes the draft before clearing, so the abandoned rows are not left behind
                    ' in SIPEDC.
                    Cn.Execute("DELETE FROM SIPEDC WHERE Cod_Prov = '" & Replace(txtCodProv.Text, "'", "''") & "' and nro_fact = '" & Replace(txtFactura.Text, "'", "''") & "'")
                    Limpiar()
                End If
            Else
                Limpiar()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        BusProv()
    End Sub


    Private Sub txtCodProv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodProv.KeyPress
        ' Acts only on the Enter key (character 13). Other keys pass through unchanged.
        If e.KeyChar = Chr(13) Then
            ' The same value 21 is set by btAddProv_Click and txtCodProv_Validated before they
            ' open supplier dialogs.
            FormAct = 21
            If txtCodProv.Text = Nothing Then
                frmConsultaProveed.ShowDialog()
            Else
                func.enter(e)

            End If
        End If

    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Try
            Dim Confirm As DialogResult
            Dim Valor As Boolean

            ' Uses the same draft check as btNuevo_Click before the form closes.
            Rs.Open("Select *from SIPEDC where cod_prov = '" & Replace(txtCodProv.Text, "'", "''") & "' and nro_fact = '" & Replace(txtFactura.Text, "'", "''") & "'", Cn)
            If Not Rs.EOF Then
                Valor = True
            Else
                Valor = False
            End If
            Rs.Close()
            If Valor = True Then
                Confirm = MessageBox.Show("Importante..! Deseas dejar abierta la recepción actual y proseguir en otro momento? ", " Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                ' Answering No to "leave it open for later" deletes the
                ' draft rows; Yes keeps them in SIPEDC so the receipt can be resumed.
                If Confirm = DialogResult.No Then
                    Cn.Execute("DELETE FROM SIPEDC WHERE Cod_Prov = '" & Replace(txtCodProv.Text, "'", "''") & "' and nro_fact = '" & Replace(txtFactura.Text, "'", "''") & "'")
                End If
            End If
            ' Runs on every path, whether or not a draft existed and whichever answer was given.
            Limpiar()

            Me.Close()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub


    Private Sub btAddProv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddProv.Click

        Dim form As frmProveedor = My.Forms.frmProveedor

        ' FormAct must be set before ShowDialog, because the dialog is modal and the assignment
        ' would otherwise come only after it closes.
        FormAct = 21
        form.ShowDialog()
    End Sub


    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        ' txtFactura_Validated calls RestoreRecepcion only while this flag is True, so the flag is
        ' cleared before Guardar runs.
        xValidPreCarga = False
        Guardar()
    End Sub


    Private Sub btAnular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAnular.Click
        Anular()
    End Sub

    Private Sub btPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPrint.Click
        xPrinter()
    End Sub


    Private Sub cmbtipoent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtipoent.SelectedIndexChanged
        ' Sta_Entra takes the first character of the entry type, so "Factura" gives "F" and "Nota
        ' de Entrega" gives "N".
        Sta_Entra = Mid(cmbtipoent.Text, 1, 1)

        ' Panel5 is shown or hidden only when xValTransporte is set. Any other combo text leaves
        ' both Panel5 and Label3 as they were.
        If cmbtipoent.Text = "Factura" Then
            If xValTransporte Then Panel5.Visible = False
            Label3.Text = "Factura"
        ElseIf cmbtipoent.Text = "Nota de Entrega" Then
            If xValTransporte Then Panel5.Visible = True
            Label3.Text = "Nota"
        End If
    End Sub



    Private Sub txtFactura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFactura.KeyPress
        func.enter(e)
    End Sub


    Private Sub txtOrden_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOrden.KeyPress
        ' The character filter runs first, and the Enter handling then sees the same event
        ' arguments.
        func.SoloNumeros(e)
        func.enter(e)

    End Sub

    Private Sub txtControl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtControl.KeyPress
        func.enter(e)
    End Sub

    Private Sub txtCodProv_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodProv.Validated
        Try
            ' An empty box gets the required-field error. Any text clears the error and goes on to
            ' the supplier lookup.
            If DirectCast(sender, System.Windows.Forms.TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
                FormAct = 21
                If txtCodProv.Text = Nothing Then
                    frmConsultaProveed.ShowDialog()
                Else
                    ' BusProv runs before SelPreCarga, which lists pre-loads for the supplier
                    ' code.
                    BusProv()
                    SelPreCarga()
                End If
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If

        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub txtFactura_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFactura.Validated
        Try
            If DirectCast(sender, System.Windows.Forms.TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")

                ' A stored reception is restored only when the pre-load flag is set.
                ' btGuarda_Click clears that flag.
                If xValidPreCarga = True Then
                    RestoreRecepcion()
                End If

            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If

        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub txtControl_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtControl.Validated
        Try
            If DirectCast(sender, System.Windows.Forms.TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub
    Private Sub btBusRecep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBusRecep.Click
        ' A supplier is required because both search queries filter on COD_PROV.
        If txtCodProv.Text = Nothing Then
            MsgBox("Seleccione proveedor para búsqueda de recepción", MsgBoxStyle.Information)
        Else
            ' Opens the search panel in "Entrada" mode and puts the cursor in the number box.
            Panel6.Visible = True
            cmbTpoBus.Text = "Entrada"
            txtRecep.Focus()
        End If
    End Sub


    Private Sub btBusRecepcion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBusRecepcion.Click

        Dim Valor As Boolean
        Dim Status As String = Nothing

        ' In "Entrada" mode the number is left-padded with zeros to seven characters. The checks
        ' run from longest to shortest, so padding happens only once: "123" has length 3 and
        ' becomes "0000123", and no later check matches it. Empty or longer text is left as typed.
        If cmbTpoBus.Text = "Entrada" Then
            If Len(txtRecep.Text) = 7 Then
                txtRecep.Text = txtRecep.Text
            End If
            If Len(txtRecep.Text) = 6 Then
                txtRecep.Text = "0" + txtRecep.Text
            End If
            If Len(txtRecep.Text) = 5 Then
                txtRecep.Text = "00" + txtRecep.Text
            End If
            If Len(txtRecep.Text) = 4 Then
                txtRecep.Text = "000" + txtRecep.Text
            End If
            If Len(txtRecep.Text) = 3 Then
                txtRecep.Text = "0000" + txtRecep.Text
            End If
            If Len(txtRecep.Text) = 2 Then
                txtRecep.Text = "00000" + txtRecep.Text
            End If
            If Len(txtRecep.Text) = 1 Then
                txtRecep.Text = "000000" + txtRecep.Text

            End If
        End If
        With Rs
            If cmbTpoBus.Text = "Entrada" Then
                .Open("SELECT *FROM SIPED WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_PEDI = '" & Replace(txtRecep.Text, "'", "''") & "'", Cn)
            End If
            ' In "Factura" mode the typed text is used as the invoice number without padding.
            If cmbTpoBus.Text = "Factura" Then
                .Open("SELECT *FROM SIPED WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_FACT = '" & Replace(txtRecep.Text, "'", "''") & "'", Cn)
            End If
            ' Valor stays False when no row is found. A found row with STATUS "A" is reported as
            ' annulled, while any other status, including NULL, counts as a usable receipt.
            If Not .EOF Then
                If Not IsDBNull(Rs.Fields("STATUS").Value) Then Status = .Fields("STATUS").Value
                If Status = "A" Then
                    Valor = False
                Else
                    Valor = True
                End If
            End If
            .Close()
        End With

        If Valor = True Then
            ' The lines grid is emptied here before Bus_Recepcion loads the receipt. The Enter-key
            ' path in txtRecep_KeyPress calls Bus_Recepcion without clearing it first.
            DataGridView1.Rows.Clear()
            Bus_Recepcion()
        ElseIf Status = "A" Then
            MsgBox("Recepción de mercancía anulada", MsgBoxStyle.Information)
            Limpiar()
        Else
            MsgBox("Recepción de mercancía no existe", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter repeats the padding, lookup and status checks of btBusRecepcion_Click.
    ''' </summary>
    Private Sub txtRecep_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecep.KeyPress
        Dim Valor As Boolean
        Dim Status As String
        If e.KeyChar = Chr(13) Then
            ' Status is reset on every Enter, so a value from an earlier search cannot decide the
            ' message.
            Status = Nothing
            If cmbTpoBus.Text = "Entrada" Then
                If Len(txtRecep.Text) = 7 Then
                    txtRecep.Text = txtRecep.Text
                End If
                If Len(txtRecep.Text) = 6 Then
                    txtRecep.Text = "0" + txtRecep.Text
                End If
                If Len(txtRecep.Text) = 5 Then
                    txtRecep.Text = "00" + txtRecep.Text
                End If
                If Len(txtRecep.Text) = 4 Then
                    txtRecep.Text = "000" + txtRecep.Text
                End If
                If Len(txtRecep.Text) = 3 Then
                    txtRecep.Text = "0000" + txtRecep.Text
                End If
                If Len(txtRecep.Text) = 2 Then
                    txtRecep.Text = "00000" + txtRecep.Text
                End If
                If Len(txtRecep.Text) = 1 Then
                    txtRecep.Text = "000000" + txtRecep.Text

                End If
            End If
            With Rs
                If cmbTpoBus.Text = "Entrada" Then
                    .Open("SELECT *FROM SIPED WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_PEDI = '" & Replace(txtRecep.Text, "'", "''") & "'", Cn)
                End If
                If cmbTpoBus.Text = "Factura" Then
                    .Open("SELECT *FROM SIPED WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_FACT = '" & Replace(txtRecep.Text, "'", "''") & "'", Cn)
                End If
                If Not .EOF Then
                    If Not IsDBNull(Rs.Fields("STATUS").Value) Then Status = .Fields("STATUS").Value
                    If Status = "A" Then
                        Valor = False
                    Else
                        Valor = True
                    End If
                End If
                .Close()
            End With

            If Valor = True Then
                Bus_Recepcion()
            ElseIf Status = "A" Then
                MsgBox("Recepción de mercancía anulada", MsgBoxStyle.Information)
                Limpiar()
            Else
                MsgBox("Recepción de mercancía no existe", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' The digit filter applies to every key before Enter is examined.
        func.SoloNumeros(e)

        If e.KeyChar = Chr(13) Then
            ' An empty code opens the employee lookup with FormAct 84. Otherwise the typed code is
            ' checked by busLogin.
            If Me.TextBox1.Text = Nothing Then
                FormAct = 84
                frmConsEmpl.ShowDialog()
            Else
                busLogin()
            End If


        End If

        ' Once TextBox2 holds an employee name, every key press is also passed to func.enter.
        If Not Me.TextBox2.Text = Nothing Then
            func.enter(e)

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Left-pads the employee code with zeros to five characters before the lookup. Because the
    ''' checks run from shortest to longest, "7" becomes "00007" in the first check and then matches
    ''' none of the others.
    ''' </summary>
    Sub busLogin()
        If Len(TextBox1.Text) = 1 Then
            TextBox1.Text = "0000" + TextBox1.Text
        End If
        If Len(TextBox1.Text) = 2 Then
            TextBox1.Text = "000" + TextBox1.Text
        End If
        If Len(TextBox1.Text) = 3 Then
            TextBox1.Text = "00" + TextBox1.Text
        End If
        If Len(TextBox1.Text) = 4 Then
            TextBox1.Text = "0" + TextBox1.Text
        End If

        ' Only active employees (STATUS 'A') with COD_CAR 'TRA' are accepted. Usuario and the name
        ' box are filled when such a row is found and emptied otherwise.
        Rs.Open("Select *FROM EMPL Where COD_EMP = '" & Replace(TextBox1.Text, "'", "''") & "' and STATUS = 'A' AND COD_CAR='TRA'", Cn)
        If Not Rs.EOF Then
            Usuario = Rs!Cod_Emp
            Me.TextBox2.Text = Rs!NOMBRE

        ElseIf Rs.EOF Then
            Usuario = Nothing
            Me.TextBox2.Text = Nothing
            MsgBox("Usuario no existe", MsgBoxStyle.Information)
            ' Focus returns to the code box so the user can type another code.
            Me.TextBox1.Focus()

        End If
        Rs.Close()
    End Sub

    Private Sub TextBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Validated
        ' Runs the lookup only when a code was typed, so leaving the box empty does not show
        ' "Usuario no existe".
        If Not Me.TextBox1.Text = Nothing Then
            busLogin()
        End If

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Unchecking RadioButton1 raises its CheckedChanged event, and so calls BusProv, only when
        ' it was checked before.
        busLogin()
        Me.RadioButton1.Checked = False
    End Sub

    Private Sub txtCodProv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodProv.TextChanged

    End Sub
#Region "Pre-Carga"
    ''' <summary>
    ''' Saves the receipt being entered in SIPEDPRE so it can be loaded later. A new pre-load takes
    ''' the next receipt number and reserves it in CONTROL, as Guardar skips both for a pre-load.
    ''' </summary>
    Private Sub btPreCarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPreCarga.Click
        ' Only a new pre-load takes a fresh number. A pre-load that was loaded earlier keeps the
        ' number in lblUlt_Recep.
        If xPedidoProvienePrecarga = False Then Bus_Ult_Recp()
        Bus_Fac_Proc()
        ValidarCarga()
        ' The three required fields are checked after ValidarCarga. If they are filled but Procede
        ' is False, nothing is saved and no message appears.
        If txtCodProv.Text = vbNullString Or txtFactura.Text = vbNullString Or txtControl.Text = vbNullString Then
            MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
        ElseIf Procede = True Then
            Try
                ' Deletes any earlier rows under this number first, so saving again replaces the
                ' pre-load instead of adding duplicate lines.
                CrearComando("DELETE FROM SIPEDPRE WHERE NRO_PEDI = ?", lblUlt_Recep.Text).Execute()
                For Each row As DataGridViewRow In DataGridView1.Rows
                    ' Grid rows with an empty article code in the first cell are skipped.
                    If Convert.ToString(row.Cells(0).Value) <> vbNullString Then
                        ' Line cost is unit cost (cell 4) times quantity (cell 3), rounded to two
                        ' places. For example, 4 × 2.5 gives 10.
                        Dim Cos_Tot As Double = Math.Round(Convert.ToDouble(row.Cells(4).Value) * Convert.ToDouble(row.Cells(3).Value), 2)
                        CrearComando("INSERT INTO SIPEDPRE (COD_SUC,NRO_PEDI,COD_ARTI,DES_ARTI,CAN_ARTI,COST_UNI,COST_TOT,P_IMPUESTO,B_IMPUESTO,COD_PROV,NRO_FACT,NRO_ORDEN,FECHA," &
                                     "TIPO_DIVI,TASA_CAMB,CONTROL,NOM_PROV,P_DESC,B_DESC,CD_PAGO,USUARIO,STA_ENTRADA,FECHA_FACT) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)",
                                     innCod_Suc, lblUlt_Recep.Text, row.Cells(0).Value, Mid(Convert.ToString(row.Cells(2).Value), 1, 250), Convert.ToDouble(row.Cells(3).Value),
                                     Convert.ToDouble(row.Cells(4).Value), Cos_Tot, Convert.ToDouble(row.Cells(8).Value), Math.Round(Cos_Tot * Convert.ToDouble(row.Cells(8).Value) / 100, 2),
                                     txtCodProv.Text, txtFactura.Text, txtOrden.Text, Today, xCodDivisa, xTasaVigen, txtControl.Text, txtProveedor.Text,
                                     Convert.ToDouble(row.Cells(6).Value), Math.Round(Cos_Tot * Convert.ToDouble(row.Cells(6).Value) / 100, 2), Convert.ToDouble(txtDiaVence.Text),
                                     innCod_Usu, Sta_Entra, DateTimePicker1.Value.Date).Execute()
                    End If
                Next
                ' The receipt counter in Control is updated only for a new pre-load, using the
                ' Ult_Rece value that Bus_Ult_Recp produced.
                If xPedidoProvienePrecarga = False Then CrearComando("Update Control set Ult_N_Rece = ? where Cod_Suc = ?", Ult_Rece, innCod_Suc).Execute()
                ' The SIPEDC draft for this supplier and invoice is removed once its lines are
                ' stored as a pre-load.
                CrearComando("DELETE FROM SIPEDC WHERE Cod_Prov = ? and nro_fact = ?", txtCodProv.Text, txtFactura.Text).Execute()
                MsgBox("Pre-Carga ingresada de forma satisfactoria", vbInformation)
                ' The status is set before xPrinter runs, so the report reads this pre-load from
                ' SIPEDPRE.
                xStatuPreCarga = "A"
                xPrinter()
                ' The form is cleared only after the report call returns.
                Limpiar()
            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        End If
    End Sub

    Private Sub DataGridView3_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        ' A single click only records the selected number. btEliminaPreCarga_Click deletes the
        ' pre-load with that number.
        If e.RowIndex >= 0 Then xPedidoPrecarga = Convert.ToString(DataGridView3.Rows(e.RowIndex).Cells(0).Value)
    End Sub

    Private Sub DataGridView3_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellDoubleClick
        ' Clicks on the header row have row index -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        xPedidoPrecarga = Convert.ToString(DataGridView3.Rows(e.RowIndex).Cells(0).Value)
        ' The report reads a loaded pre-load from SIPEDPRE until Guardar turns it into a receipt.
        xStatuPreCarga = "A"
        DataGridView1.Rows.Clear()
        ' Bus_PreCarga starts from the grid's current cell.
        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
        Bus_PreCarga()
    End Sub

    Private Sub btEliminaPreCarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEliminaPreCarga.Click
        ' Only the user's own pre-loads are deleted; the list is then read again.
        If MessageBox.Show("ADVERTENCIA... Estas seguro de eliminar la Pre-Carga Nro. " & xPedidoPrecarga & "? ", " Eliminando registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            CrearComando("DELETE FROM SIPEDPRE WHERE COD_PROV = ? AND NRO_PEDI = ? AND USUARIO = ?", txtCodProv.Text, xPedidoPrecarga, innCod_Usu).Execute()
            SelPreCarga()
        End If
    End Sub

    ''' <summary>
    ''' Hides the pre-load panel and sends the user back to the invoice box.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Panel7.Visible = False
        txtFactura.Focus()
    End Sub

    ''' <summary>
    ''' Binds each value as a text parameter, in the order of the ? marks.
    ''' </summary>
    Private Function CrearComando(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        ' Each value is turned into text with CStr, so numbers and dates arrive formatted by the
        ' current culture; 1.6 becomes "1,6" under a comma-decimal culture. Nothing becomes an
        ' empty string. The parameter size is the text length, but at least 1, so an empty string
        ' still gets a positive size.
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandType = ADODB.CommandTypeEnum.adCmdText
        cmd.CommandText = sql
        For Each v As Object In valores
            Dim s As String = If(v Is Nothing, "", CStr(v))
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, s.Length), s))
        Next
        Return cmd
    End Function
#End Region
End Class
