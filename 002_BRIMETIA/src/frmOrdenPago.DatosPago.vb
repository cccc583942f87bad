' Handles the payment-data part of a payment-order form. The user picks a payment type, then a
' bank and an account, and for cheques picks a cheque from a grid; invoices are marked for payment
' in another grid. Combo3 sets the payment type in xTpoPagoF and clears the bank, account and
' reference fields. Combo1 then resolves the bank code xCod_Ban and fills the account list. Combo2
' loads the account code xCodCtaB and its balances, which Command4 needs before it opens the
' cheque list. Clicks in the invoice grid toggle each row's SI/NO mark and keep running sums in
' Text5 and Text8, which Command6 copies into the visible totals.
Partial Public Class frmOrdenPago
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up the bank code by the selected name. If no bank matches, xCod_Ban keeps its earlier
    ''' value. For cheque payments a cheque format must exist for the bank before its active
    ''' accounts for holder xCod_Tit are listed.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged

        Try
            Dim Rs As ADODB.Recordset = Rx

            With Rs
                ' Single quotes are doubled so that a bank name with an apostrophe stays inside
                ' the SQL literal.
                .Open("Select *FROM SUBAN Where Nom_Banc = '" & Replace(Combo1.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                If Not .EOF Then
                    xCod_Ban = .Fields("Cod_Banc").Value
                End If
                .Close()
            End With
            Rs = Nothing
            ' The account list is cleared before the cheque-format check, so an early exit leaves
            ' it empty instead of showing the previous bank's accounts.
            Combo2.Items.Clear()
            If xTpoPagoF = 1 Then
                Dim Rs1 As ADODB.Recordset = Rx
                With Rs1
                    .Open("Select *From PARCHEQ Where Cod_Banco = '" & Replace(xCod_Ban, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)


                    ' With no cheque format for this bank, the bank and reference are cleared and
                    ' no accounts are loaded.
                    If .EOF Then
                        MsgBox("Formato de Cheque no disponible, para solucionar cargue formato en la opción formato de cheque en Administración/Mantenimiento", MsgBoxStyle.Information)
                        Combo1.Text = Nothing
                        Text3.Text = Nothing
                        .Close()
                        Exit Sub
                    End If
                    .Close()
                End With
                Rs1 = Nothing
            End If

            Dim Rs2 As ADODB.Recordset = Rx
            With Rs2
                ' Only accounts whose Status is null are offered, and only for the current holder
                ' and the bank code just resolved.
                .Open("Select *FROM SUCTA Where  COD_EMP = '" & Replace(xCod_Tit, "'", "''") & "' AND COD_BANC = '" & Replace(xCod_Ban, "'", "''") & "' AND  Status is null", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Do While Not .EOF
                    Combo2.Items.Add(Rs2.Fields("NRO_CTA").Value)
                    .MoveNext()
                Loop
                .Close()
            End With
            Rs2 = Nothing

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub Combo2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo2.KeyPress
        func.enter(e)
    End Sub

    ''' <summary>
    ''' Re-resolves the bank code from Combo1, then reads the account code and its initial and final
    ''' balances from the account number in Combo2.
    ''' </summary>
    Private Sub Combo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo2.SelectedIndexChanged
        Try
            Dim Rs As ADODB.Recordset = Rx

            With Rs
                .Open("Select *FROM SUBAN Where Nom_Banc = '" & Replace(Combo1.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                If Not .EOF Then
                    xCod_Ban = .Fields("Cod_Banc").Value
                End If
                .Close()
            End With
            Rs = Nothing

            Dim Rs1 As ADODB.Recordset = Rx
            With Rs1
                ' The account row is matched on the number alone, without the bank code.
                .Open("Select *FROM SUCTA Where Nro_CTA = '" & Replace(Combo2.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                ' If no row matches, xCodCtaB and both balances keep their previous values.
                If Not .EOF Then
                    xCodCtaB = .Fields("COD_CTA").Value
                    xMonIniCta = .Fields("SAl_Ini").Value
                    xMonFinCta = .Fields("Sal_Fin").Value
                End If
                .Close()
            End With

            Rs1 = Nothing

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Combo3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo3.KeyPress
        func.enter(e)
    End Sub

    ''' <summary>
    ''' Maps the text to a code: Efectivo 0, Cheque 1, Depósito 2, Transferencia 3. Any other text
    ''' leaves xTpoPagoF unchanged. Combo1's handler tests for the value 1.
    ''' </summary>
    Private Sub Combo3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo3.SelectedIndexChanged

        If Combo3.Text = "Efectivo" Then
            xTpoPagoF = 0
        End If

        If Combo3.Text = "Cheque" Then
            xTpoPagoF = 1
        End If

        If Combo3.Text = "Depósito" Then
            xTpoPagoF = 2
        End If

        If Combo3.Text = "Transferencia" Then
            xTpoPagoF = 3
        End If

        Combo1.Text = Nothing
        Combo2.Text = Nothing
        Text3.Text = Nothing


        ' In cheque mode the reference field is locked, because it is filled from the cheque grid
        ' through Command4 and DataGrid1.
        If Combo3.Text = "Cheque" Then
            Check6.Checked = True
            Command4.Enabled = True
            Command4.Text = "Selección de Cheque"
            Text3.Text = Nothing
            Text3.Enabled = False
            Check4.Enabled = True
            Check5.Enabled = True
            Check6.Enabled = True

            ' Text6 is shown and focused only while the Factura control is hidden.
            If Factura.Visible = False Then
                Text6.Visible = True
                Text6.Focus()
            End If
            Combo1.Enabled = True
            Combo2.Enabled = True
            Text3.Enabled = False
        Else
            Command4.Enabled = False
            Command4.Text = "Transacción Nro."
            Text3.Text = Nothing
            Text3.Enabled = True
            Check4.Enabled = False
            Check5.Enabled = False
            Check6.Enabled = False
            Combo1.Enabled = True
            Combo2.Enabled = True

            ' Cash clears the bank and account state and zeroes both balances, so nothing from an
            ' earlier bank carries over into the payment.
            If Combo3.Text = "Efectivo" Then
                xCod_Ban = Nothing
                xCodCtaB = Nothing
                xMonIniCta = 0
                xMonFinCta = 0
                Combo1.Text = Nothing
                Combo2.Text = Nothing
                Text3.Text = Nothing
                Text3.Enabled = False

            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the cheque picker only if the selected account has at least one cheque in PENDIENTE
    ''' state. An empty xCodCtaB matches no rows and shows the message instead.
    ''' </summary>
    Private Sub Command4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command4.Click
        Dim Rs As ADODB.Recordset = Rc
        With Rs
            .Open("Select COD_CTA,ESTADO FROM SUCTA_1 Where COD_CTA = '" & Replace(xCodCtaB, "'", "''") & "' and ESTADO = 'PENDIENTE'")
            If .EOF Then
                MsgBox("Chequera no disponible, para solucionar cargue cheques en la opción Cuentas Bancarias en Administración", MsgBoxStyle.Information)
                .Close()
                Exit Sub

            Else
                .Close()
            End If
        End With
        Rs = Nothing


        Car_Data()
        Frame3.Visible = True
    End Sub

    Private Sub Command6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command6.Click
        Frame4.Visible = False
        Total.Text = FormatNumber(Convert.ToDouble(Text8.Text), 2)
        Saldo.Text = FormatNumber(Convert.ToDouble(Text5.Text), 2)
        Text2.Text = FormatNumber(Convert.ToDouble(Text5.Text), 2)

    End Sub

    ''' <summary>
    ''' Marks every NO row as SI and adds its column 10 to Text5 and its column 9 to Text8. Rows
    ''' already SI are skipped, so they are not counted twice. Unchecking the box does not undo the
    ''' marks.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        For Each dgv As DataGridViewRow In MSFlexGrid1.Rows
            If Convert.ToString(dgv.Cells(0).Value) = "NO" Then
                dgv.Cells(0).Value = "SI"
                Text5.Text = Convert.ToDouble(Text5.Text) + Convert.ToDouble(dgv.Cells(10).Value)
                Text8.Text = Convert.ToDouble(Text8.Text) + Convert.ToDouble(dgv.Cells(9).Value)
            End If
        Next
    End Sub

    Private Sub DataGrid1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellDoubleClick
        Frame3.Visible = False
        ' The cheque number is taken from the second column of the selected row.
        Text3.Text = Convert.ToString(DataGrid1.SelectedCells(0).OwningRow.Cells(1).Value)

    End Sub

    ''' <summary>
    ''' Toggles the mark of the row holding the selected cell and adjusts both sums. For example,
    ''' with Text5 at "100", a NO row whose column 10 is 40 becomes SI and Text5 becomes "140".
    ''' Clicking it again restores "100". Rows with any other value are ignored.
    ''' </summary>
    Private Sub MSFlexGrid1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MSFlexGrid1.CellClick

        Dim fila As DataGridViewRow = MSFlexGrid1.SelectedCells(0).OwningRow
        If fila.Cells(0).Value = "SI" Then
            fila.Cells(0).Value = "NO"
            Text5.Text = Convert.ToDouble(Text5.Text) - Convert.ToDouble(fila.Cells(10).Value)
            Text8.Text = Convert.ToDouble(Text8.Text) - Convert.ToDouble(fila.Cells(9).Value)

        ElseIf fila.Cells(0).Value = "NO" Then
            fila.Cells(0).Value = "SI"
            Text5.Text = Convert.ToDouble(Text5.Text) + Convert.ToDouble(fila.Cells(10).Value)
            Text8.Text = Convert.ToDouble(Text8.Text) + Convert.ToDouble(fila.Cells(9).Value)
        Else
            Exit Sub

        End If

    End Sub

    Private Sub Text1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        func.SoloNumeros(e)
        ' Enter triggers the invoice search.
        If e.KeyChar = Chr(13) Then
            BusFactura()
        End If
    End Sub

    Private Sub Text2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
        func.soloPrecio(e)
        func.enter(e)
        If e.KeyChar = Chr(13) Then
            ' The amount is normalised by CalPrecio before AddPago reads it.
            Text2.Text = Funciones.CalPrecio(Text2.Text)
            AddPago()
        End If
    End Sub

    Private Sub Text3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text3.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
    End Sub

    Private Sub Text4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text4.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Enter copies the cheque number the same way a double click does, but Frame3 stays
            ' open.
            Text3.Text = Convert.ToString(DataGrid1.SelectedCells(0).OwningRow.Cells(1).Value)
        End If

    End Sub

    Private Sub Text4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text4.TextChanged
        ' Filters the cheque view to numbers containing the typed text. The text passes through
        ' EscaparFiltro before it is placed in the LIKE pattern.
        dv.RowFilter = String.Format("NRO_CHE LIKE '%{0}%'", EscaparFiltro(Text4.Text))
    End Sub
End Class
