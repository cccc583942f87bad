' Handles the lookup and validation events of the workshop order form. Choosing a currency loads
' its code, symbol and local flag and relabels the totals, while Enter or leaving a code box looks
' up the client, insurer or vehicle. A claim lookup fills the insurer, plate, claim, policy and
' report boxes from one record. Queries use the shared ADODB recordsets Rc and Rs over connection
' Cn, and each method here opens and closes its recordset itself. Single quotes in typed text are
' doubled before being placed inside SQL literals.
Imports ADODB
Partial Public Class frmPedidoTaller
    Inherits System.Windows.Forms.Form

#Region "Consultar Moneda"
    Private Sub cmbMoneda_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMoneda.SelectedIndexChanged

        ' If no currency matches the combo text, xCodDivisa, xSimbolo and xTipoMenda keep their
        ' previous values, yet the labels below are still rebuilt with the old symbol.
        Rc.Open("Select *from SUMON Where Tip_Moneda = '" & Replace(cmbMoneda.Text, "'", "''") & "'", Cn)
        If Not Rc.EOF Then
            xCodDivisa = Rc.Fields("CODIGO").Value
            xSimbolo = Rc.Fields("SIMBOLO").Value
            ' A null MONEDA_LOCAL clears xTipoMenda to Nothing so a previous currency's flag does
            ' not carry over.
            If Not IsDBNull(Rc.Fields("MONEDA_LOCAL").Value) Then
                xTipoMenda = Rc.Fields("MONEDA_LOCAL").Value
            Else : xTipoMenda = Nothing
            End If
        End If
        Rc.Close()

        ' With symbol "$" and IVA 12, the labels read "Descuento $" and "Impuesto  12 $", with two
        ' spaces after Impuesto.
        Label11.Text = "Descuento " & xSimbolo
        Label10.Text = "Exento " & xSimbolo
        Label9.Text = "Gravable " & xSimbolo
        Label7.Text = "Impuesto  " & IVA & " " & xSimbolo
        Label12.Text = "Total " & xSimbolo
        ' Mostrar_Tasa runs only after the currency fields above have been updated.
        Mostrar_Tasa()
    End Sub
#End Region
#Region "Imprimir Pedido"
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        Call RepOrden()
    End Sub
#End Region

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        ' Limpiar runs before the form closes.
        Call Limpiar()
        Me.Close()
    End Sub
#Region "Consultar Cliente"
    Private Sub txtCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress
        ' The grid is emptied on every key typed in the client code box, not only on Enter.
        DataGridView1.Rows.Clear()
        ' On Enter, CalTotaliza runs first. An empty code then opens the client search modally
        ' with FormAct set to 8 and moves focus to the advisor combo afterwards, while a typed
        ' code goes to ConsCliente.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            Call CalTotaliza()
            If txtCodigo.Text = Nothing Then
                Call Limpiar()
                FormAct = 8
                With frmConsultaCliente
                    .TextBox1.Focus()
                    .ShowDialog()
                End With
                cmbAsesor.Focus()
            Else
                Call ConsCliente()
            End If
        End If
    End Sub
    Private Sub txtCodigo_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodigo.Validated
        Try
            ' An empty client code also clears the form through Limpiar. Any exception's text is
            ' shown as the error message instead.
            If CType(sender, TextBox).Text.Length > 0 Then
                Me.erroricono.SetError(sender, "")
            Else
                Call Limpiar()
                Me.erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(sender, Err.Description)
        End Try
    End Sub
#End Region


    Private Sub btSeguro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSeguro.Click
        frmActSeguro.ShowDialog()
    End Sub
    Private Sub btVehiculo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVehiculo.Click
        frmActVehiculo.ShowDialog()
    End Sub

    Public Sub BusSeguro()
        Try
            ' txtSeguro is filled only when a matching insurer has a non-null name, so an unknown
            ' code leaves the previous name in place. Enter followed by leaving the box runs this
            ' query twice.
            Rs.Open("SELECT *FROM SUSEG WHERE COD_SEG = '" & Replace(txtCodSeguro.Text, "'", "''") & "'", Cn)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("NOM_SEG").Value) Then
                    txtSeguro.Text = Rs.Fields("NOM_SEG").Value
                End If
            End If
            Rs.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub txtCodSeguro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodSeguro.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            BusSeguro()
        End If
    End Sub

    Private Sub txtCodSeguro_Validated(sender As Object, e As EventArgs) Handles txtCodSeguro.Validated
        BusSeguro()
    End Sub

    Public Sub BusVehiculo()
        Try
            ' The description is built as MARCA, a space, then MODELO, so "Ford" and "Ka" give
            ' "Ford Ka". A null MARCA blanks the box before adding the model, and an unknown plate
            ' leaves the box unchanged.
            Rs.Open("SELECT *FROM SUVEHI WHERE PLACA = '" & Replace(txtCodPlaca.Text, "'", "''") & "'", Cn)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("MARCA").Value) Then
                    txtPlaca.Text = (Rs.Fields("MARCA").Value) & " "
                Else : txtPlaca.Text = ""
                End If
                If Not IsDBNull(Rs.Fields("MODELO").Value) Then
                    txtPlaca.Text = txtPlaca.Text & Rs.Fields("MODELO").Value
                End If
            End If
            Rs.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub txtCodPlaca_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodPlaca.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            BusVehiculo()
        End If
    End Sub

    Private Sub txtCodPlaca_Validated(sender As Object, e As EventArgs) Handles txtCodPlaca.Validated
        BusVehiculo()
    End Sub

    Public Sub BuscaSiniestro()
        ' The search is keyed on the order number shown in lblUlt_Orden. Each non-null column
        ' overwrites its box and null columns leave boxes as they were. Setting txtCodPlaca and
        ' txtSiniestro here also updates their mirror boxes through TextChanged.
        Rs.Open("SELECT *FROM SUASEG WHERE NRO_ORDEN = '" + Replace(lblUlt_Orden.Text, "'", "''") + "'", Cn)
        If Not Rs.EOF Then
            If Not IsDBNull(Rs.Fields("COD_SEG").Value) Then
                txtCodSeguro.Text = Rs.Fields("COD_SEG").Value
            End If
            If Not IsDBNull(Rs.Fields("PLACA").Value) Then
                txtCodPlaca.Text = Rs.Fields("PLACA").Value
            End If
            If Not IsDBNull(Rs.Fields("SINIESTRO").Value) Then
                txtSiniestro.Text = Rs.Fields("SINIESTRO").Value
            End If
            If Not IsDBNull(Rs.Fields("POLIZA").Value) Then
                txtpoliza.Text = Rs.Fields("POLIZA").Value
            End If
            If Not IsDBNull(Rs.Fields("INFORME").Value) Then
                RichTextBox1.Text = Rs.Fields("INFORME").Value
            End If
        End If
        Rs.Close()
        ' RadioButton2 is checked even when no claim record is found.
        RadioButton2.Checked = True
    End Sub

    Private Sub btSiniestro_Click(sender As Object, e As EventArgs) Handles btSiniestro.Click
        frmActAsegurado.ShowDialog()
    End Sub

    Private Sub txtSiniestro_TextChanged(sender As Object, e As EventArgs) Handles txtSiniestro.TextChanged
        ' This keeps the read-only copy of the claim number in step with every change.
        txtVerSiniestro.Text = txtSiniestro.Text
    End Sub

    Private Sub txtSeguro_Validated(sender As Object, e As EventArgs) Handles txtSeguro.Validated
        ' The required-field warning applies only while a claim number is entered. With no claim,
        ' any earlier error icon is left as it was.
        If txtSiniestro.Text <> Nothing Then
            Try
                If CType(sender, TextBox).Text.Length > 0 Then
                    Me.erroricono.SetError(sender, "")
                Else
                    Me.erroricono.SetError(sender, "Este datos es obligatorio")
                End If
            Catch ex As Exception
                Me.erroricono.SetError(sender, Err.Description)
            End Try
        End If
    End Sub

    Private Sub txtPlaca_Validated(sender As Object, e As EventArgs) Handles txtPlaca.Validated
        ' The same rule applies to the vehicle description: it is required only when a claim
        ' number exists.
        If txtSiniestro.Text <> Nothing Then
            Try
                If CType(sender, TextBox).Text.Length > 0 Then
                    Me.erroricono.SetError(sender, "")
                Else
                    Me.erroricono.SetError(sender, "Este datos es obligatorio")
                End If
            Catch ex As Exception
                Me.erroricono.SetError(sender, Err.Description)
            End Try
        End If
    End Sub

    Private Sub txtpoliza_Validated(sender As Object, e As EventArgs) Handles txtpoliza.Validated
        ' The policy number is likewise required only when a claim number exists.
        If txtSiniestro.Text <> Nothing Then
            Try
                If CType(sender, TextBox).Text.Length > 0 Then
                    Me.erroricono.SetError(sender, "")
                Else
                    Me.erroricono.SetError(sender, "Este datos es obligatorio")
                End If
            Catch ex As Exception
                Me.erroricono.SetError(sender, Err.Description)
            End Try
        End If
    End Sub

    Private Sub txtCodPlaca_TextChanged(sender As Object, e As EventArgs) Handles txtCodPlaca.TextChanged
        ' This mirrors the plate code into txtVerPlaca, including when BuscaSiniestro fills it.
        txtVerPlaca.Text = txtCodPlaca.Text
    End Sub
End Class
