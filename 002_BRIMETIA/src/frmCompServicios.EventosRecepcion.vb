' Handles looking up a goods receipt for a supplier and picking a product type on the services
' form. A receipt is found either by its entry number or by its invoice number in SIPEDS, filtered
' by the supplier code in txtCodProv. Only a receipt that is not voided is handed to
' Bus_Recepcion. The button and the Enter key in txtRecep run the same lookup, so a change to one
' must be copied to the other. Both lookups reuse form-level recordsets and a shared connection,
' Cn.
Imports ADODB
Partial Public Class frmCompServicios
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checks that the receipt exists and is not voided ("A" status) before Bus_Recepcion loads it.
    ''' </summary>
    Private Sub btBusRecepcion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBusRecepcion.Click
        Dim Status As String = Nothing
        Dim Status_Bus As Boolean
        'VERIFICO QUE LA FACTURA NO ESTA ANULADA
        Dim adoRecepcion As Recordset
        ' Reuses the form's shared rs recordset rather than a new one, so rs must be closed when
        ' this runs, since ADO will not open an already-open recordset; it is closed again below.
        adoRecepcion = rs
        ' Entry numbers are stored as seven digits, so shorter input is left-padded with zeros,
        ' e.g. "42" becomes "0000042". Each check sees the length the previous ones left, and
        ' after padding the length is 7, so only one line adds zeros. Empty input or input over
        ' seven characters is left unchanged.
        If cmbTpoBus.Text = "Entrada" Then
            If Len(txtRecep.Text) = 7 Then txtRecep.Text = txtRecep.Text
            If Len(txtRecep.Text) = 6 Then txtRecep.Text = "0" & txtRecep.Text
            If Len(txtRecep.Text) = 5 Then txtRecep.Text = "00" & txtRecep.Text
            If Len(txtRecep.Text) = 4 Then txtRecep.Text = "000" & txtRecep.Text
            If Len(txtRecep.Text) = 3 Then txtRecep.Text = "0000" & txtRecep.Text
            If Len(txtRecep.Text) = 2 Then txtRecep.Text = "00000" & txtRecep.Text
            If Len(txtRecep.Text) = 1 Then txtRecep.Text = "000000" & txtRecep.Text
        End If
        ' Single quotes are doubled so typed text stays inside the SQL string literal.
        If cmbTpoBus.Text = "Entrada" Then adoRecepcion.Open("SELECT *FROM SIPEDS WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_PEDI = '" & Replace(txtRecep.Text, "'", "''") & "'", Cn) 'OK 21082013
        If cmbTpoBus.Text = "Factura" Then adoRecepcion.Open("SELECT *FROM SIPEDS WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_FACT = '" & Replace(txtRecep.Text, "'", "''") & "'", Cn) 'OK 21082013
        ' Status_Bus starts False, so a missing receipt gets the same message as a voided one,
        ' but only a voided one clears the form.
        If Not adoRecepcion.EOF Then
            ' A null STATUS leaves Status as Nothing, which is not "A", so such a receipt counts
            ' as valid.
            If Not IsDBNull(adoRecepcion.Fields("STATUS").Value) Then Status = adoRecepcion.Fields("STATUS").Value
            If Status = "A" Then Status_Bus = False Else Status_Bus = True
        End If
        adoRecepcion.Close()
        adoRecepcion = Nothing
        If Status_Bus Then
            Bus_Recepcion()

        Else
            MsgBox("Recepción de mercancía anulada o no pertenece a entrada por servicio", MsgBoxStyle.Information)
            If Status = "A" Then Limpiar()
        End If


    End Sub

    ''' <summary>
    ''' Same lookup as btBusRecepcion_Click, run only when Enter is pressed in the receipt box.
    ''' </summary>
    Private Sub txtRecep_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecep.KeyPress
        Dim Status As String = Nothing
        Dim Status_Bus As Boolean
        'VERIFICO QUE LA FACTURA NO ESTA ANULADA
        If e.KeyChar = Chr(Keys.Enter) Then
            Dim adoRecepcion As Recordset
            adoRecepcion = rs
            If cmbTpoBus.Text = "Entrada" Then
                If Len(txtRecep.Text) = 7 Then txtRecep.Text = txtRecep.Text
                If Len(txtRecep.Text) = 6 Then txtRecep.Text = "0" & txtRecep.Text
                If Len(txtRecep.Text) = 5 Then txtRecep.Text = "00" & txtRecep.Text
                If Len(txtRecep.Text) = 4 Then txtRecep.Text = "000" & txtRecep.Text
                If Len(txtRecep.Text) = 3 Then txtRecep.Text = "0000" & txtRecep.Text
                If Len(txtRecep.Text) = 2 Then txtRecep.Text = "00000" & txtRecep.Text
                If Len(txtRecep.Text) = 1 Then txtRecep.Text = "000000" & txtRecep.Text
            End If
            If cmbTpoBus.Text = "Entrada" Then adoRecepcion.Open("SELECT *FROM SIPEDS WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_PEDI = '" & Replace(txtRecep.Text, "'", "''") & "'", Cn) 'OK 21082013
            If cmbTpoBus.Text = "Factura" Then adoRecepcion.Open("SELECT *FROM SIPEDS WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_FACT = '" & Replace(txtRecep.Text, "'", "''") & "'", Cn) 'OK 21082013
            If Not adoRecepcion.EOF Then
                If Not IsDBNull(adoRecepcion.Fields("STATUS").Value) Then Status = adoRecepcion.Fields("STATUS").Value
                If Status = "A" Then Status_Bus = False Else Status_Bus = True
            End If
            adoRecepcion.Close()
            adoRecepcion = Nothing
            If Status_Bus Then
                Bus_Recepcion()
            Else
                MsgBox("Recepción de mercancía anulada o no pertenece a entrada por servicio", MsgBoxStyle.Information)
                If Status = "A" Then Limpiar()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter closes the product-type panel without needing a new selection.
    ''' </summary>
    Private Sub cmbTipoProducto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbTipoProducto.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then Panel5.Visible = False
    End Sub

    ''' <summary>
    ''' Looks up the code for the chosen product-type description and stores it in Prod_Loc, using
    ''' the shared rx recordset.
    ''' </summary>
    Private Sub cmbTipoProducto_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipoProducto.SelectedIndexChanged

        Try

            Dim adoProducto As Recordset
            adoProducto = rx
            adoProducto.Open("SELECT *FROM TIPOPRO WHERE DESCRIPCIO = '" & Replace(cmbTipoProducto.Text, "'", "''") & "'", Cn)
            ' With no matching description, Prod_Loc keeps its previous value.
            If Not adoProducto.EOF Then Prod_Loc = adoProducto.Fields("TIPO_PRO").Value
            adoProducto.Close()
            adoProducto = Nothing
            Panel5.Visible = False
        Catch ex As Exception
            ' On failure the panel is not hidden, because the step that hides it is skipped.
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub txtCodProv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodProv.TextChanged

    End Sub


End Class
