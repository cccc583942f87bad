' Refunds part or all of a credit note's available balance. BusNota looks the note up by number,
' keeps its customer, origin document and balance in the form's fields, and sets Procede.
' btGuarda_Click then checks Procede, the amount, the cheque data and the privilege before it
' writes the payment row, the SUCONNOC row, the new balance and an audit row, and then prints.
' Limpiar resets Procede and the kept balance, so a new lookup is needed after each clear.
Imports ADODB

''' <summary>
''' Refund to a customer of what is left on a credit note (SUNOC.MON_DISP). The refund is paid out
''' in cash or by cheque: it is a negative PAGOS row of the note (TIPO_VENTA "NC"), a SUCONNOC row
''' (the day close totals these as Nc_Reint) and a lower MON_DISP. It is printed with rpReintegro.
''' </summary>
Public Class frmReintegroClie
    ''' <summary>
    ''' True only after BusNota finds a note with a balance above zero. btGuarda_Click refuses to
    ''' save while it is False, and Limpiar sets it back to False.
    ''' </summary>
    Dim Procede As Boolean
    ''' <summary>
    ''' Balance as read at lookup time. At save, the refund limit and the new balance are both
    ''' worked out from this value; MON_DISP is not read again.
    ''' </summary>
    Dim xMonDisp As Double
    Dim xNroDoc As String, xTipoDoc As String, xCedula As String, xNomClie As String

    ''' <summary>
    ''' Builds a command whose "?" markers are filled in order from valores, every value sent as
    ''' varchar text.
    ''' </summary>
    Private Function CrearComando(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandText = sql
        For Each valor As Object In valores
            ' Nothing or DBNull is sent as "". Numbers go through CStr, so they are sent as text
            ' in the current culture's format. The size is the text length but never below 1, so
            ' an empty value still gets a positive size.
            Dim texto As String = If(valor Is Nothing OrElse IsDBNull(valor), "", CStr(valor))
            cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(1, texto.Length), texto))
        Next
        Return cmd
    End Function

    Sub Limpiar()
        txtNota.Text = Nothing : txtNota.Enabled = True
        lblCliente.Text = Nothing : lblDocumento.Text = Nothing
        lblMonCred.Text = Nothing : lblMonDisp.Text = Nothing
        txtMonto.Text = Nothing : txtMotivo.Text = Nothing
        txtCheque.Text = Nothing : txtBanco.Text = Nothing
        cmbForma.Text = "Efectivo"
        Procede = False
        xMonDisp = 0
        txtNota.Focus()
    End Sub

    ''' <summary>
    ''' Finds the credit note and shows its customer, origin and available balance.
    ''' </summary>
    Sub BusNota()
        ' Reset first, so a failed or missing lookup leaves saving blocked.
        Procede = False
        Try
            With Rs
                ' The typed note number is bound as a parameter, not joined into the SQL text.
                .Open(CrearComando("SELECT *FROM SUNOC WHERE NRO_NOTA = ?", txtNota.Text))
                If Not .EOF Then
                    ' A null balance counts as 0, which leads to the no-balance message below.
                    If Not IsDBNull(.Fields("MON_DISP").Value) Then xMonDisp = .Fields("MON_DISP").Value Else xMonDisp = 0
                    xCedula = Convert.ToString(.Fields("CEDULA").Value)
                    xNomClie = Convert.ToString(.Fields("NOM_CLIE").Value)
                    xNroDoc = Convert.ToString(.Fields("NRO_DOC").Value)
                    xTipoDoc = Convert.ToString(.Fields("TIPODOC").Value)
                    lblCliente.Text = xCedula & " " & xNomClie
                    lblDocumento.Text = xTipoDoc & " " & xNroDoc
                    lblMonCred.Text = FormatNumber(.Fields("MON_CRED").Value, 2)
                    lblMonDisp.Text = FormatNumber(xMonDisp, 2)
                    ' The full balance is offered as the default amount. The note box is locked so
                    ' the saved refund matches the note that was looked up.
                    If xMonDisp > 0 Then
                        txtMonto.Text = FormatNumber(xMonDisp, 2)
                        txtNota.Enabled = False
                        Procede = True
                    Else
                        MsgBox("Nota de crédito sin saldo disponible", MsgBoxStyle.Information)
                    End If
                Else
                    MsgBox("Nota de crédito no existe", MsgBoxStyle.Information)
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Hands the note, its refund payment and the branch to the report.
    ''' </summary>
    Sub Imprimir(ByVal NroPago As Double, ByVal CodPago As String)
        With rpReintegro
            .txtNota.Text = txtNota.Text
            .txtCodSuc.Text = innCod_Suc
            ' The note number goes in both as the note and as the document of the "NC" payment.
            ' NroPago and CodPago identify the row that was just written.
            .txtDocu.Text = txtNota.Text
            .txtTpoVta.Text = "NC"
            .txtNroPago.Text = NroPago
            .txtCodPago.Text = CodPago
            .ShowDialog()
        End With
    End Sub

    Private Sub frmReintegroClie_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        cmbForma.Items.Clear()
        cmbForma.Items.Add("Efectivo")
        cmbForma.Items.Add("Cheque")
        Limpiar()
    End Sub

    Private Sub frmReintegroClie_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' F10 clicks the save button, so the same checks run as with a mouse click.
        If e.KeyCode = Keys.Escape Then
            Close()
        ElseIf e.KeyCode = Keys.F2 Then
            Limpiar()
        ElseIf e.KeyCode = Keys.F10 Then
            btGuarda.PerformClick()
        End If
    End Sub

    Private Sub txtNota_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNota.KeyPress
        ' Enter runs the lookup only when a number has been typed. SoloNumeros then filters the
        ' keystroke.
        If e.KeyChar = Chr(13) And txtNota.Text <> Nothing Then
            BusNota()
        End If
        func.SoloNumeros(e)
    End Sub

    Private Sub txtMonto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMonto.KeyPress
        func.soloPrecio(e)
        func.enter(e)
    End Sub

    Private Sub txtCheque_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCheque.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
    End Sub

    Private Sub cmbForma_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma.SelectedIndexChanged
        ' Cheque number and bank are asked for only when the refund is paid by cheque.
        txtCheque.Enabled = (cmbForma.Text = "Cheque")
        txtBanco.Enabled = (cmbForma.Text = "Cheque")
    End Sub

    Private Sub btBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBuscar.Click
        If txtNota.Text = Nothing Then
            MsgBox("Ingrese número de nota de crédito", MsgBoxStyle.Information)
            txtNota.Focus()
            Exit Sub
        End If
        BusNota()
    End Sub

    Private Sub btNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNuevo.Click
        Limpiar()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Limpiar()
        Close()
    End Sub

    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Dim xMonto As Double, NroPago As Double, CodPago As String
        If Procede = False Then
            MsgBox("Debe seleccionar nota de crédito", MsgBoxStyle.Information)
            Exit Sub
        End If
        If txtMonto.Text = Nothing Then
            MsgBox("Ingrese monto a reintegrar", MsgBoxStyle.Information)
            txtMonto.Focus()
            Exit Sub
        End If
        Try
            ' Text that is not a number throws here, and the Catch shows the error.
            xMonto = Convert.ToDouble(txtMonto.Text)
            ' The comparison is in whole cents. With a balance of 100.004, an amount of 100.00
            ' passes and 100.01 is refused.
            If xMonto <= 0 Or Math.Round(xMonto, 2) > Math.Round(xMonDisp, 2) Then
                MsgBox("Monto a reintegrar debe ser mayor a cero y no mayor al disponible de la nota", MsgBoxStyle.Information)
                Exit Sub
            End If
            If cmbForma.Text = "Cheque" And (txtCheque.Text = Nothing Or txtBanco.Text = Nothing) Then
                MsgBox("Ingrese número de cheque y banco", MsgBoxStyle.Information)
                Exit Sub
            End If
            If PrivINC = "N" Then
                MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' Pay codes as in the day close: 1 cash, 2 cheque.
            If cmbForma.Text = "Cheque" Then CodPago = "2" Else CodPago = "1"
            ' Next number after the note's highest NC payment: a last payment of 3 gives 4, and no
            ' payments give 1.
            NroPago = 1
            With Rs
                .Open(CrearComando("SELECT *FROM PAGOS WHERE TIPO_VENTA = 'NC' AND NRO_DOCU = ? ORDER BY NRO_PAGO DESC", txtNota.Text))
                If Not .EOF Then NroPago = .Fields("NRO_PAGO").Value + 1
                .Close()
            End With

            ' Mont_Venta is the balance before the refund, Mon_Pago is the amount as a negative
            ' value, and Saldo is the balance after. For a balance of 150 and a refund of 40,
            ' these are 150, -40 and 110. Without a cheque number, Nro_Cheq is "0". The user code
            ' fills both Cod_emp and cod_usu.
            CrearComando("Insert Into PAGOS (Cod_Suc,Tipo_Venta,Nro_Docu,Nro_Pago,Mont_Venta,Mon_Pago,Saldo,Tipo_pago,Fec_Pago,Cod_Pago,Literal,Nro_Cheq,Nro_Tarj,Cod_Banco,Nota_Cons,Monto_IVA,Ced_Clie,Nomb_Clie,Cod_emp,Status,FechReg,Tipo_Suc,cod_usu) values (?, 'NC', ?, ?, ?, ?, ?, 'R', ?, ?, ?, ?, '', ?, ?, '0', ?, ?, ?, 'A', null, 'N', ?)",
                         innCod_Suc, txtNota.Text, NroPago, xMonDisp, xMonto * -1, xMonDisp - xMonto, Today.ToShortDateString, CodPago, "Reintegro " & cmbForma.Text, If(txtCheque.Text = Nothing, "0", txtCheque.Text), txtBanco.Text, txtNota.Text, xCedula, xNomClie, innCod_Usu, innCod_Usu).Execute()
            ' MOTIVO1 holds the typed reason and MOTIVO2 the payment form. A note with no origin
            ' document gets NRO_DOC "0".
            CrearComando("Insert Into SUCONNOC (NRO_NOTA,MONTO,FECHA,NRO_DOC,TIP_DOC,CLAVE,MOTIVO1,MOTIVO2,COD_SUC,FECHREG,TIPO_SUC) values (?, ?, ?, ?, ?, null, ?, ?, ?, null, 'N')",
                         txtNota.Text, xMonto, Today.ToShortDateString, If(xNroDoc = Nothing, "0", xNroDoc), xTipoDoc, txtMotivo.Text, cmbForma.Text, innCod_Suc).Execute()
            ' The new balance comes from the value kept at lookup: 150 - 40 stores 110.
            CrearComando("Update SUNOC set MON_DISP = ? Where NRO_NOTA = ?", xMonDisp - xMonto, txtNota.Text).Execute()
            '********************AUDTORIA
            CrearComando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO NUEVO','Nota Crédito',?,?,null,?,null,?, ?, ?, ?)", Text, txtNota.Text, xNroDoc, xMonto, xMonto, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
            '*********************
            MsgBox("Reintegro registrado satisfactoriamente", MsgBoxStyle.Information)
            ' Printing comes after all writes. The clear that follows means the next refund needs
            ' a fresh lookup.
            Imprimir(NroPago, CodPago)
            Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
