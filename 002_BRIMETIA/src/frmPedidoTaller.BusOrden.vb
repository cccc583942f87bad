' Loads a saved order into the form and decides whether it may be edited. BusOrden reads the
' header from SUORD where NRO_CARGA is 0, appends each SUORD_1 line to DataGridView1, and takes
' currency and exchange rate from those lines. It then fills the advisor combo and, for an
' existing order, calls ValidSaldos. ValidSaldos totals the order's payments into xSaldoOrd, using
' the xTipoMenda and xTasaVigen values BusOrden left behind. ValidBusOrden reads xUlt_Orden and
' xSaldoOrd, settles TempRep, reports it in xDevueRes and enables or locks the grid and the
' advisor and client-type combos.
Partial Public Class frmPedidoTaller
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables and focuses the grid so it has a current cell, then loads the order named in
    ''' cmbNroOrden. Any failing step closes open queries and shows the error text.
    ''' </summary>
    Public Sub BusOrden()
        xReseDevuelta = False
        If DataGridView1.Enabled = False Then
            DataGridView1.Enabled = True
        End If
        DataGridView1.Focus()
        ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
        With DataGridView1
            Dim cell As DataGridViewCell = .CurrentCell
            Dim thisColumn As Integer = cell.ColumnIndex
            Dim thisRow As Integer = cell.RowIndex
            Try
                ' Quotes in the typed number are doubled so they cannot end the SQL literal. Only
                ' header rows stored with NRO_CARGA '0' are matched.
                rs.Open("SELECT *FROM SUORD WHERE NRO_ORDEN = '" & Replace(cmbNroOrden.Text, "'", "''") & "' AND NRO_CARGA = '" & 0 & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If rs.EOF = False Then
                    ' xUlt_Orden is only assigned when the header row exists. Otherwise it is
                    ' cleared below, so no line items of a previous order are loaded.
                    If IsDBNull(rs!NRO_ORDEN.Value) = False Then xUlt_Orden = rs!NRO_ORDEN.Value
                    ' Each null field resets its variable to Nothing or 0, so values from an order
                    ' loaded earlier cannot carry over.
                    If IsDBNull(rs!T_CLIENTE.Value) = False Then xTpoClient = rs!T_CLIENTE.Value Else xTpoClient = Nothing
                    If IsDBNull(rs!COD_EMP.Value) = False Then xCodVended = rs!COD_EMP.Value Else xCodVended = Nothing
                    If IsDBNull(rs!COD_OPT.Value) = False Then xCodMedico = rs!COD_OPT.Value Else xCodMedico = Nothing
                    If IsDBNull(rs!TIPO_ORDEN.Value) = False Then xTpoLente = rs!TIPO_ORDEN.Value Else xTpoLente = 0
                    ' A header with no FEC_OFREC shows today's date.
                    If IsDBNull(rs!FEC_OFREC.Value) = False Then DateTimePicker1.Value = rs!FEC_OFREC.Value Else DateTimePicker1.Value = Today()
                    ' Modifica marks an order that already exists. The currency combo is locked
                    ' for it, and xVenMod and xOptMod keep the codes as read here.
                    Modifica = True
                    cmbMoneda.Enabled = False
                    xVenMod = xCodVended : xOptMod = xCodMedico
                ElseIf rs.EOF = True Then
                    Modifica = False
                    xUlt_Orden = Nothing
                    MsgBox("Orden no existe", MsgBoxStyle.Information)
                End If
                rs.Close()

                ' The grid is not cleared here, so rows already in it stay above the loaded lines.
                rs.Open("SELECT *FROM SUORD_1 WHERE NRO_ORDEN = '" & xUlt_Orden & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Do While Not rs.EOF
                    ' Rows.Add(1) returns the index of the new row, which every cell write below
                    ' uses. Column 1 is never filled from the line.
                    thisRow = DataGridView1.Rows.Add(1)
                    If IsDBNull(rs!COD_ARTI.Value) = False Then .Rows(thisRow).Cells(0).Value = rs!COD_ARTI.Value Else .Rows(thisRow).Cells(0).Value = Nothing
                    If IsDBNull(rs!DES_ARTI.Value) = False Then .Rows(thisRow).Cells(2).Value = rs!DES_ARTI.Value Else .Rows(thisRow).Cells(2).Value = Nothing
                    If IsDBNull(rs!CAN_ARTI.Value) = False Then .Rows(thisRow).Cells(3).Value = rs!CAN_ARTI.Value Else .Rows(thisRow).Cells(3).Value = Nothing
                    If IsDBNull(rs!PVP_ARTI.Value) = False Then .Rows(thisRow).Cells(4).Value = rs!PVP_ARTI.Value Else .Rows(thisRow).Cells(4).Value = Nothing
                    ' Null or zero tax marks the line "E" and leaves column 8 empty. Any other
                    ' rate marks it "G" and stores the rate in column 8, e.g. 16 gives "G" and 16.
                    ' OrElse keeps the zero test away from a null value.
                    If IsDBNull(rs!P_IMPUESTO.Value) OrElse rs!P_IMPUESTO.Value = 0 Then .Rows(thisRow).Cells(5).Value = "E"
                    If Not IsDBNull(rs!P_IMPUESTO.Value) AndAlso Not rs!P_IMPUESTO.Value = 0 Then
                        .Rows(thisRow).Cells(5).Value = "G"
                        .Rows(thisRow).Cells(8).Value = rs!P_IMPUESTO.Value
                    End If
                    If IsDBNull(rs!P_DESC.Value) = False Then .Rows(thisRow).Cells(6).Value = rs!P_DESC.Value Else .Rows(thisRow).Cells(6).Value = Nothing
                    If IsDBNull(rs!PVP_NETO.Value) = False Then .Rows(thisRow).Cells(7).Value = rs!PVP_NETO.Value Else .Rows(thisRow).Cells(7).Value = Nothing
                    If IsDBNull(rs!TIPO_PRO.Value) = False Then DataGridView1.Rows(thisRow).Cells(9).Value = rs!TIPO_PRO.Value Else .Rows(thisRow).Cells(9).Value = Nothing
                    ' Currency and rate are read for every line, so the last line's values end up
                    ' in cmbMoneda, xTipoMenda, xTasaVigen and lblTasa. With no lines, all of them
                    ' keep their earlier values.
                    If IsDBNull(rs!TIPO_DIVI.Value) = False Then xCodDivisa = rs!TIPO_DIVI.Value Else xCodDivisa = Nothing
                    rx.Open("Select *from SUMON Where CODIGO = '" & Replace(xCodDivisa, "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    ' If the currency code has no SUMON row, the combo and xTipoMenda are left as
                    ' they were.
                    If rx.EOF = False Then
                        cmbMoneda.Text = (rx!TIP_MONEDA.Value)
                        If IsDBNull(rx!MONEDA_LOCAL.Value) = False Then xTipoMenda = rx!MONEDA_LOCAL.Value Else xTipoMenda = Nothing
                    End If
                    rx.Close()
                    If IsDBNull(rs!TASA_CAMB.Value) = False Then xTasaVigen = rs!TASA_CAMB.Value Else xTasaVigen = 0
                    ' The rate is shown with three decimals and no forced leading zero, e.g. 36.5
                    ' becomes "Tasa a 36.500".
                    lblTasa.Text = "Tasa a " & FormatNumber(xTasaVigen, 3, TriState.False)
                    ' A zero rate hides the label.
                    If xTasaVigen = 0 Then lblTasa.Visible = False Else lblTasa.Visible = True
                    rs.MoveNext()
                Loop
                rs.Close()
                ' Runs only after all lines are in the grid.
                CalTotaliza()
                ' The seller code from the header selects the Empl row. The combo then shows
                ' "code-name".
                rs.Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodVended, "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If rs.EOF = False Then
                    If IsDBNull(rs!COD_EMP.Value) = False Then xCodVended = rs!COD_EMP.Value Else xCodVended = Nothing
                    If IsDBNull(rs!NOMBRE.Value) = False Then xNomVended = rs!NOMBRE.Value Else xNomVended = Nothing
                    cmbAsesor.Text = xCodVended & "-" & xNomVended
                End If
                rs.Close()

                ' The label must be set before ValidSaldos, because ValidSaldos takes the order
                ' number from lblUlt_Orden.Text. BuscaSiniestro runs whether or not the order was
                ' found.
                lblUlt_Orden.Text = xUlt_Orden
                If Modifica = True Then ValidSaldos()
                BuscaSiniestro()
            Catch ex As Exception
                ' Leaves both query objects closed, so the next Open call in these methods does
                ' not meet one still open.
                If rs.State = ADODB.ObjectStateEnum.adStateOpen Then rs.Close()
                If rx.State = ADODB.ObjectStateEnum.adStateOpen Then rx.Close()
                MessageBox.Show(Err.Description)
            End Try
            Exit Sub
        End With
    End Sub
    ''' <summary>
    ''' Sums the order's 'OT' payments by payment code into local totals, which start at zero on
    ''' each call. It then converts them according to xTipoMenda and xTasaVigen and stores the grand
    ''' total in xSaldoOrd.
    ''' </summary>
    Public Sub ValidSaldos()
        Dim xText As String
        Dim xTEfec, xTCred, xTNcre, xTDepo, xTDivi, xTDeta, xTCheq As Double
        Try
            ' Nro_Pago is compared with the text literal '0', not a number.
            rs.Open("Select *from PAGOS WHERE NRO_DOCU = '" & Replace(lblUlt_Orden.Text, "'", "''") & "' and TIPO_VENTA = 'OT' and Nro_Pago > '" & 0 & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            Do While Not rs.EOF
                If IsDBNull(rs!COD_PAGO.Value) = False Then xText = rs!COD_PAGO.Value Else xText = Nothing
                ' Codes not listed, such as "5", and null codes add nothing to any total.
                Select Case xText
                    Case Is = "1" 'EFECTIVO
                        If IsDBNull(rs!MON_PAGO.Value) = False Then xTEfec = xTEfec + rs!MON_PAGO.Value
                    Case Is = "2" 'TARJETA DE CREDITO
                        If IsDBNull(rs!MON_PAGO.Value) = False Then xTCred = xTCred + rs!MON_PAGO.Value
                    Case Is = "3" 'NC
                        If IsDBNull(rs!MON_PAGO.Value) = False Then xTNcre = xTNcre + rs!MON_PAGO.Value
                    Case Is = "4" 'DEPOSITO
                        If IsDBNull(rs!MON_PAGO.Value) = False Then xTDepo = xTDepo + rs!MON_PAGO.Value
                    Case Is = "6" 'DIVISAS
                        If IsDBNull(rs!MON_PAGO.Value) = False Then xTDivi = xTDivi + rs!MON_PAGO.Value
                    Case Is = "11" 'Detacados
                        If IsDBNull(rs!MON_PAGO.Value) = False Then xTDeta = xTDeta + rs!MON_PAGO.Value
                    Case "16", "17"
                        If IsDBNull(rs!MON_PAGO.Value) = False Then xTCheq = xTCheq + rs!MON_PAGO.Value
                End Select
                rs.MoveNext()
            Loop
            rs.Close()
            ' When xTipoMenda is Nothing, every total except deposits is divided by the rate and
            ' rounded to two decimals, e.g. 730 at rate 36.5 gives 20. When it is "x", only
            ' deposits are multiplied, e.g. 20 becomes 730. Any other value leaves all totals
            ' unconverted.
            If xTipoMenda = Nothing Then
                xTEfec = CDbl(FormatNumber((xTEfec / xTasaVigen), 2, TriState.False))
                xTCred = CDbl(FormatNumber((xTCred / xTasaVigen), 2, TriState.False))
                xTNcre = CDbl(FormatNumber((xTNcre / xTasaVigen), 2, TriState.False))
                xTDivi = CDbl(FormatNumber((xTDivi / xTasaVigen), 2, TriState.False))
                xTDeta = CDbl(FormatNumber((xTDeta / xTasaVigen), 2, TriState.False))
                xTCheq = CDbl(FormatNumber((xTCheq / xTasaVigen), 2, TriState.False))
            ElseIf xTipoMenda = "x" Then
                xTDepo = CDbl(FormatNumber((xTDepo * xTasaVigen), 2, TriState.False))
            End If
            ' ValidBusOrden compares this sum with txtTotal.
            xSaldoOrd = xTEfec + xTCred + xTNcre + xTDepo + xTDivi + xTDeta + xTCheq
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try


    End Sub
    ''' <summary>
    ''' Settles TempRep through a fixed order of checks. A payment with no Fec_Pago blocks the edit
    ''' at once; otherwise the SUORD header is tested.
    ''' </summary>
    Public Sub ValidBusOrden()
        Dim xCedula, xNomClie, xFecEntre, xSobRep, xNroNota As String
        Try
            rs.Open("Select *from PAGOS where Nro_Docu = '" & xUlt_Orden & "' and TIPO_Venta = 'OT' and Fec_Pago is null", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If rs.EOF = False Then
                MsgBox("Orden Pendiente por Recibo de Abono", MsgBoxStyle.OkOnly)
                TempRep = False
            ElseIf rs.EOF = True Then
                TempRep = True
            End If
            rs.Close()
            If TempRep = True Then
                ' The ElseIf order matters. An inherited order not yet invoiced is allowed, while
                ' an inherited order that is invoiced is blocked. NOTACRED "S" or "D" blocks, as
                ' does an invoice date or payments above the total while saving. Everything else
                ' is allowed.
                rs.Open("Select *From Suord where Nro_Orden = '" & xUlt_Orden & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If rs.EOF = False Then
                    If IsDBNull(rs.Fields!SOB_REP.Value) = False Then xSobRep = rs.Fields!SOB_REP.Value Else xSobRep = Nothing
                    If IsDBNull(rs!NOTACRED.Value) = False Then xNroNota = rs!NOTACRED.Value Else xNroNota = Nothing
                    If IsDBNull(rs!FEC_FACT.Value) = False Then xFecEntre = rs!FEC_FACT.Value Else xFecEntre = Nothing
                    If IsDBNull(rs!CEDULA.Value) = False Then xCedula = rs!CEDULA.Value Else xCedula = Nothing
                    If IsDBNull(rs!NOM_CLIE.Value) = False Then xNomClie = rs!NOM_CLIE.Value Else xNomClie = Nothing
                    ' While saving (xValBtGua True), the order must belong to the cedula typed in
                    ' txtCedula.
                    If xValBtGua = True Then
                        If txtCedula.Text = xCedula Then
                            TempRep = True
                        Else
                            MsgBox("Pedido que intentas actualizar pertenece a: " & xCedula & "-" & xNomClie, MsgBoxStyle.Information)
                            TempRep = False
                        End If
                    End If
                    ' Not binds before And here, so this means SOB_REP is set and FEC_FACT is
                    ' empty.
                    If Not xSobRep = Nothing And xFecEntre = Nothing Then
                        If xValBtGua = False Then MsgBox("Orden heredada de la orden Nro. " & xSobRep, MsgBoxStyle.Information)
                        TempRep = True
                    ElseIf Not xSobRep = Nothing Then
                        MsgBox("Vea la Orden de Trabajo Nro. " & xSobRep, MsgBoxStyle.Information)
                        TempRep = False
                    ElseIf xNroNota = "S" Then
                        ' xNroNota is reused to hold the credit note number for the message.
                        If IsDBNull(rs!NRO_NOTA.Value) = False Then xNroNota = rs!NRO_NOTA.Value Else xNroNota = Nothing
                        MsgBox("Orden de Trabajo con Nota de Crédito Nro. " & xNroNota, MsgBoxStyle.Information)
                        TempRep = False
                    ElseIf xNroNota = "D" Then
                        ' xNroNota is reused again, now for the FEC_FACT date that CDate parses
                        ' for display.
                        If IsDBNull(rs!FEC_FACT.Value) = False Then xNroNota = rs!FEC_FACT.Value Else xNroNota = Nothing
                        MsgBox("Orden desincorporada del sistema el día. " & FormatDateTime(CDate(xNroNota), DateFormat.ShortDate), MsgBoxStyle.Information)
                        TempRep = False
                    ElseIf Not xFecEntre = Nothing Then
                        MsgBox("Orden de Trabajo Con Factura... CF Nro. " & Str(rs!CONTROL.Value) & " Ref Nro. " & Str(rs!NRO_FACT.Value) & "  Del: " & FormatDateTime(CDate(xFecEntre), DateFormat.ShortDate), MsgBoxStyle.Information)
                        TempRep = False
                    ElseIf xSaldoOrd > CDbl(FormatNumber(txtTotal.Text, 2)) Then
                        If xValBtGua = True Then
                            MsgBox("Monto del Abono es: " & Str(xSaldoOrd) & ", Monto de Venta es: " & txtTotal.Text & " No puede modificar orden actual porque el abono supera a la venta, realice Nota de Crédito", MsgBoxStyle.Information)
                            TempRep = False
                        End If
                    Else : TempRep = True
                    End If
                    ' The customer check above wins over the branches that re-allow the edit.
                    If xValBtGua = True And Not txtCedula.Text = xCedula Then TempRep = False
                ElseIf rs.EOF = True Then
                    ' An order with no SUORD header is editable.
                    TempRep = True
                End If
                rs.Close()

            End If
            ' TempRep alone decides whether the grid and the advisor and client-type combos can be
            ' edited. xDevueRes reports the same result to callers, and is cleared on an error.
            If TempRep = False Then
                xDevueRes = False
                DataGridView1.Enabled = False
                cmbAsesor.Enabled = False : cmbTCliente.Enabled = False
            Else
                xDevueRes = True
                DataGridView1.Enabled = True
                cmbAsesor.Enabled = True : cmbTCliente.Enabled = True
            End If
        Catch ex As Exception
            ' On an error the grid and combos keep whatever enabled state they already had.
            xDevueRes = False
            MessageBox.Show(Err.Description)
        End Try


    End Sub

End Class
