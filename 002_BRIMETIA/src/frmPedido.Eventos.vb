' Event handlers for the order form. Choosing a currency reads its code, symbol and local-currency
' value from SUMON through Cn, then relabels the totals and calls Mostrar_Tasa. Pressing Enter in
' the customer code field either opens the customer lookup dialog or calls ConsCliente. Saving
' passes three guards before bTf10, and updating needs validated fields before ValidBusOrden and
' GrabaRegBD.
Imports ADODB

Partial Public Class frmPedido
    Inherits System.Windows.Forms.Form

    Private Sub cmbMoneda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMoneda.SelectedIndexChanged
        Dim RsTa As Recordset = Rc
        ' Single quotes in the currency text are doubled, so O'X becomes O''X and the quote cannot
        ' end the SQL literal early.
        RsTa.Open("Select *from SUMON Where Tip_Moneda = '" & Replace(cmbMoneda.Text, "'", "''") & "'", Cn)
        ' When no row matches, xCodDivisa, xSimbolo and xTipoMenda keep their previous values, so
        ' the labels below repeat the last symbol.
        If Not RsTa.EOF Then
            xCodDivisa = RsTa.Fields("CODIGO").Value 'tomo codigo para la tabla venped
            xSimbolo = RsTa.Fields("SIMBOLO").Value 'tomo simbolo para despliegue de todno lo moneda
            If Not IsDBNull(RsTa.Fields("MONEDA_LOCAL").Value) Then
                xTipoMenda = RsTa.Fields("MONEDA_LOCAL").Value 'tomo valor para cambio de tasa tip_moneda en la tabla tsa_cambio
            Else
                ' A null MONEDA_LOCAL is stored as an empty string rather than left unchanged.
                xTipoMenda = vbNullString
            End If
        End If
        RsTa.Close() : RsTa = Nothing
        Label11.Text = "Descuento " & xSimbolo
        Label10.Text = "Exento " & xSimbolo
        Label9.Text = "Gravable " & xSimbolo
        Label7.Text = "Impuesto  " & IVA & " " & xSimbolo
        Label12.Text = "Total " & xSimbolo
        Mostrar_Tasa()
    End Sub

    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click

        RepOrden()

    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click

        Limpiar() : Me.Close()

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub txtCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress
        ' The grid is cleared on every key press, not only on Enter.
        DataGridView1.Rows.Clear()

        If e.KeyChar = Chr(13) Then
            CalTotaliza()
            If txtCodigo.Text = vbNullString Then
                Limpiar()
                FormAct = 8
                With frmConsultaCliente
                    .TextBox1.Focus()
                    .ShowDialog()
                End With
                ' This runs after the modal lookup dialog closes.
                cmbAsesor.Focus()
            Else
                ConsCliente()
            End If
        End If
    End Sub

    Private Sub txtCodigo_Validated(sender As Object, e As System.EventArgs) Handles txtCodigo.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                Limpiar()
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try

    End Sub

    Private Sub btActualiza_Click(sender As System.Object, e As System.EventArgs) Handles btActualiza.Click
        ' Or evaluates both sides, so ValidateChildren always runs its validation events even when
        ' a required field is already empty.
        If Not ValidateChildren() Or (txtCedula.Text = vbNullString Or txtpaciente.Text = vbNullString Or cmbAsesor.Text = vbNullString) Then
            MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
        Else
            xValBtGua = True
            ValidBusOrden()
            ' Records are written only if TempRep is True after ValidBusOrden.
            If TempRep = True Then GrabaRegBD() Else MsgBox("No se Actualizaron los registros", MsgBoxStyle.Information)
        End If
        ' The panel is hidden whether or not anything was saved.
        Panel9.Visible = False
    End Sub

    Private Sub cmbOptometrista_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbOptometrista.SelectedIndexChanged
        ' The code is the first five characters of the combo text, so "00012 ..." gives "00012".
        xCodMedico = Mid(cmbOptometrista.Text, 1, 5)
        xCambioOptometr = False
        ' Only in modify mode, and only when the optometrist differs from xOptMod, are the vendor
        ' flags cleared and the key panel shown.
        If Modifica = True And xCodMedico <> xOptMod Then
            'no autoriza nada en modificacion
            xCambioVendedor = False
            xCambioOptometr = True
            xAutorizaVendor = False
            Panel5.Visible = True : Panel5.Left = 704 : Panel5.Top = 35 : txtClave.Focus()
        End If
    End Sub

    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click

        ' A total of zero also stops the save here.
        If Convert.ToDouble(txtTotal.Text) <= 0 Then
            MsgBox("Venta no aplica para montos negativos", MsgBoxStyle.Critical) : Exit Sub
        End If

        ' The guards run in order: total, then the exchange rate date must be today, then the
        ' day-close flag; the first failure shows its message and exits.
        If Not FecCambioTasa = Today Then
            MsgBox("Favor actualiza tasa de cambio para preceder", MsgBoxStyle.Information)
            Exit Sub
        End If
        'cierre de dia
        If Not FecCierredia Then MsgBox("Cierre de día es requerido", MsgBoxStyle.Information) : Exit Sub

        bTf10()

    End Sub

End Class
