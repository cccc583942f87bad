' Loads a stored order and its item lines into DataGridView1, opens the item search, checks a
' typed access key before price, net or staff edits are kept, and totals the order's payments, all
' through ADODB queries on Cn. BusOrden fills the form-level fields (order number, seller and
' optometrist codes, currency, exchange rate, the stored staff codes) that AutoAcceso and
' ValidSaldos read later, and it calls ValidSaldos itself only when the order was found. Rs, Rx
' and Rc are shared recordsets that are opened and closed around each query, so each must be
' closed before it is reopened. Rx is opened while Rs or Rc is still open, so it must be a
' separate object from both.
Imports ADODB
Partial Public Class frmPedido
    Inherits System.Windows.Forms.Form

#Region "  MODULO DE AUTORIZACION "

    ''' <summary>
    ''' Decides from the key typed in txtClave whether the edit on the current grid cell is
    ''' accepted, then applies or undoes it and resolves any pending seller or optometrist change.
    ''' </summary>
    Public Sub AutoAcceso()
        Dim Celda As DataGridViewCell = DataGridView1.CurrentCell
        Dim j As Integer = Celda.ColumnIndex
        Dim i As Integer = Celda.RowIndex
        Dim u1 As String
        Dim Cantidad, Descuento, Impuesto, Neto, Precio As Double
        Try
            ' ENCRIPTAR runs on the typed key before the lookup and the query then matches Clave
            ' against Encripta1, so this order of steps must be kept.
            ENCRIPTAR(txtClave.Text)
            With Rc
                .Open("Select *FROM Clave Where Clave = '" & Replace(Encripta1, "'", "''") & "'", Cn)
                If Not .EOF Then
                    u1 = .Fields("USUARIO").Value
                    With Rx
                        .Open("Select *FROM ACCESO Where Usuario = '" & Replace(u1, "'", "''") & "'", Cn)
                        ' AUTDESC "O" grants, while "R" or a missing ACCESO row refuses; any other
                        ' value takes neither branch and leaves xAutorizaVendor as it was.
                        If Not .EOF AndAlso ![AUTDESC].Value = "O" Then ' Esta AUtorizado
                            ' Column 4 holds the price; authorization only unlocks it, and the
                            ' user then edits it.
                            If j = 4 Then
                                DataGridView1.Rows(i).Cells(4).ReadOnly = False
                            End If
                            If j = 7 Then
                                ' Worked example: quantity 2, price 50, discount 10 and tax 16
                                ' give a discount of 10, a net of 90, a tax of 14.4 and a rounded
                                ' net of 104.4 written to column 7.
                                Cantidad = Convert.ToDouble(DataGridView1.Rows(i).Cells(3).Value)
                                Precio = Convert.ToDouble(DataGridView1.Rows(i).Cells(4).Value)
                                Impuesto = Convert.ToDouble(DataGridView1.Rows(i).Cells(8).Value)
                                Descuento = Convert.ToDouble(DataGridView1.Rows(i).Cells(6).Value)
                                Descuento = Cantidad * Precio * Descuento / 100
                                Neto = Cantidad * Precio - Descuento
                                Impuesto = Neto * Impuesto / 100
                                Neto = Math.Round(Neto + Impuesto, 2)
                                DataGridView1.Rows(i).Cells(7).Value = Neto
                                ' Totals are recomputed because the line's net has just changed.
                                CalTotaliza()
                            End If
                            xAutorizaVendor = True
                        ElseIf .EOF OrElse ![AUTDESC].Value = "R" Then ' NO Esta AUtorizado
                            MsgBox("Usuario no Autorizado", vbCritical)
                            ' A refusal relocks the price and, when the edit was on the net
                            ' column, sets the discount percentage in column 6 back to 0.
                            DataGridView1.Rows(i).Cells(4).ReadOnly = True
                            If j = 7 Then
                                DataGridView1.Rows(i).Cells(6).Value = 0
                            End If
                            xAutorizaVendor = False
                        End If
                        .Close()
                    End With
                ' This branch is reached whenever the key matched no Clave row, so it behaves as a
                ' plain Else.
                ElseIf .EOF Then
                    MsgBox("Clave no Existe", vbCritical)
                    DataGridView1.Rows(i).Cells(4).ReadOnly = True
                    If j = 7 Then
                        DataGridView1.Rows(i).Cells(6).Value = 0
                    End If
                    xAutorizaVendor = False
                End If
                .Close()
            End With

            ' An authorized user keeps the newly chosen seller in xCodVended; a refused one
            ' reloads xVenMod, the seller stored with the order by BusOrden, so the combo goes
            ' back to it.
            If xCambioVendedor = True Then
                With Rs
                    If xAutorizaVendor = False Then
                        .Open("Select *FROM Empl where COD_EMP = '" & Replace(xVenMod, "'", "''") & "'", Cn)
                    End If
                    If xAutorizaVendor = True Then
                        .Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodVended, "'", "''") & "'", Cn)
                    End If
                    If Not .EOF Then
                        If Not IsDBNull(![COD_EMP].Value) Then
                            xCodVended = ![COD_EMP].Value
                        Else
                            xCodVended = Nothing
                        End If
                        If Not IsDBNull(![NOMBRE].Value) Then
                            xNomVended = ![NOMBRE].Value
                        Else
                            xNomVended = Nothing
                        End If
                        cmbAsesor.Text = xCodVended & "-" & xNomVended
                    End If
                    .Close()
                End With
            End If


            ' Same rule for the optometrist, reverting to xOptMod on refusal; the name is read
            ' into xNomVended, the field the seller uses too.
            If xCambioOptometr = True Then
                With Rs
                    If xAutorizaVendor = False Then
                        .Open("Select *FROM Empl where COD_EMP = '" & Replace(xOptMod, "'", "''") & "'", Cn)
                    End If
                    If xAutorizaVendor = True Then
                        .Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodMedico, "'", "''") & "'", Cn)
                    End If
                    If Not .EOF Then
                        If Not IsDBNull(![COD_EMP].Value) Then
                            xCodMedico = ![COD_EMP].Value
                        Else
                            xCodMedico = Nothing
                        End If
                        If Not IsDBNull(![NOMBRE].Value) Then
                            xNomVended = ![NOMBRE].Value
                        Else
                            xNomVended = Nothing
                        End If
                        cmbOptometrista.Text = xCodMedico & "-" & xNomVended
                    End If
                    .Close()
                End With
            End If

            ' Reached only if nothing above threw, so on error the key panel stays open for
            ' another attempt.
            Panel5.Visible = False
            txtClave.Text = Nothing
            DataGridView1.Focus()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            ' Rx and Rc are closed only if still open so the next call can reopen them.
            If Rx.State <> ObjectStateEnum.adStateClosed Then Rx.Close()
            If Rc.State <> ObjectStateEnum.adStateClosed Then Rc.Close()
        End Try
    End Sub

#End Region

#Region " CONSULTA "

    ''' <summary>
    ''' Appends one row to the grid, sets FormAct to 7 and shows frmconsultaInv.
    ''' </summary>
    Sub BusInv()
        Try
            DataGridView1.Focus()
            Dim Celda As DataGridViewCell = DataGridView1.CurrentCell
            Dim j As Integer = Celda.ColumnIndex
            Dim i As Integer = Celda.RowIndex
            DataGridView1.Rows.Add(1)
            FormAct = 7
            ' The current cell moves to column 0 of the row that was current before the append,
            ' not the new row.
            Celda = DataGridView1.Rows(i).Cells(0)
            DataGridView1.CurrentCell = Celda
            DataGridView1.Focus()
            frmconsultaInv.Show()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the order named in cmbNroOrden into the form and grid, then resolves staff names and,
    ''' for an existing order, its paid balance.
    ''' </summary>
    Sub BusOrden()
        If Not DataGridView1.Enabled Then DataGridView1.Enabled = True
        DataGridView1.Focus()
        ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
        Dim Celda As DataGridViewCell = DataGridView1.CurrentCell
        Dim j As Integer = Celda.ColumnIndex
        Dim i As Integer = Celda.RowIndex
        Try
            With Rs
                ' Only the header whose NRO_CARGA is '0' is read; its first row fills the fields.
                .Open("SELECT *FROM SUORD WHERE NRO_ORDEN = '" & _
                      Replace(cmbNroOrden.Text, "'", "''") & "'" & " AND NRO_CARGA = '" & _
                      0 & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(![NRO_ORDEN].Value) Then
                        xUlt_Orden = ![NRO_ORDEN].Value
                    End If
                    If Not IsDBNull(![T_CLIENTE].Value) Then
                        xTpoClient = ![T_CLIENTE].Value
                    Else
                        xTpoClient = Nothing
                    End If
                    If Not IsDBNull(![COD_EMP].Value) Then
                        xCodVended = ![COD_EMP].Value
                    Else
                        xCodVended = Nothing
                    End If
                    If Not IsDBNull(![COD_OPT].Value) Then
                        xCodMedico = ![COD_OPT].Value
                    Else
                        xCodMedico = Nothing
                    End If

                    If Not IsDBNull(![TIPO_ORDEN].Value) Then
                        xTpoLente = ![TIPO_ORDEN].Value
                    Else
                        xTpoLente = 0
                    End If
                    If Not IsDBNull(![FEC_OFREC].Value) Then
                        DateTimePicker1.Value = ![FEC_OFREC].Value
                    Else
                        DateTimePicker1.Value = Today
                    End If
                    ' Modifica marks an existing order; the currency combo is locked since the
                    ' order already carries a currency.
                    Modifica = True
                    cmbMoneda.Enabled = False ' Una vez procesada
                    ' These copies keep the stored staff codes so AutoAcceso can restore them when
                    ' a change is refused.
                    xVenMod = xCodVended
                    xOptMod = xCodMedico
                ElseIf .EOF Then
                    ' With the order number cleared and Modifica False, the balance check at the
                    ' end is skipped.
                    Modifica = False
                    xUlt_Orden = Nothing
                    MsgBox("Orden no existe", vbInformation)
                End If
                .Close()
            End With
            Dim i1 As Integer
            With Rs
                ' Detail lines are appended below whatever rows the grid already holds; nothing
                ' here clears it first.
                .Open("SELECT *FROM SUORD_1 WHERE NRO_ORDEN = '" & xUlt_Orden & "'", Cn)
                While Not .EOF
                    i1 = DataGridView1.Rows.Add(1)
                    If Not IsDBNull(![COD_ARTI].Value) Then
                        DataGridView1.Rows(i1).Cells(0).Value = ![COD_ARTI].Value
                    Else
                        DataGridView1.Rows(i1).Cells(0).Value = Nothing
                    End If
                    If Not IsDBNull(![DES_ARTI].Value) Then
                        DataGridView1.Rows(i1).Cells(2).Value = ![DES_ARTI].Value
                    Else
                        DataGridView1.Rows(i1).Cells(2).Value = Nothing
                    End If
                    If Not IsDBNull(![CAN_ARTI].Value) Then
                        DataGridView1.Rows(i1).Cells(3).Value = ![CAN_ARTI].Value
                    Else
                        DataGridView1.Rows(i1).Cells(3).Value = Nothing
                    End If
                    If Not IsDBNull(![PVP_ARTI].Value) Then
                        DataGridView1.Rows(i1).Cells(4).Value = ![PVP_ARTI].Value
                    Else
                        DataGridView1.Rows(i1).Cells(4).Value = Nothing
                    End If
                    ' Column 5 gets "E" when the line has no tax rate or a rate of 0, otherwise
                    ' "G" with the rate copied to column 8, the column AutoAcceso reads as the tax
                    ' percentage.
                    If IsDBNull(![P_IMPUESTO].Value) OrElse ![P_IMPUESTO].Value = 0 Then
                        DataGridView1.Rows(i1).Cells(5).Value = "E"
                    End If
                    If Not IsDBNull(![P_IMPUESTO].Value) AndAlso Not ![P_IMPUESTO].Value = 0 Then
                        DataGridView1.Rows(i1).Cells(5).Value = "G"
                        DataGridView1.Rows(i1).Cells(8).Value = ![P_IMPUESTO].Value
                    End If
                    If Not IsDBNull(![P_DESC].Value) Then
                        DataGridView1.Rows(i1).Cells(6).Value = ![P_DESC].Value
                    Else
                        DataGridView1.Rows(i1).Cells(6).Value = Nothing
                    End If
                    If Not IsDBNull(![PVP_NETO].Value) Then
                        DataGridView1.Rows(i1).Cells(7).Value = ![PVP_NETO].Value
                    Else
                        DataGridView1.Rows(i1).Cells(7).Value = Nothing
                    End If
                    If Not IsDBNull(![TIPO_PRO].Value) Then
                        DataGridView1.Rows(i1).Cells(9).Value = ![TIPO_PRO].Value
                    Else
                        DataGridView1.Rows(i1).Cells(9).Value = Nothing
                    End If
                    ' Currency and exchange rate are read per line, so the last line read decides
                    ' what the form shows.
                    If Not IsDBNull(![TIPO_DIVI].Value) Then
                        xCodDivisa = ![TIPO_DIVI].Value
                    Else
                        xCodDivisa = Nothing
                    End If
                    With Rx
                        ' The currency row gives the combo text and the MONEDA_LOCAL flag that
                        ' ValidSaldos uses to decide on conversion.
                        .Open("Select *from SUMON Where CODIGO = '" & Replace(xCodDivisa, "'", "''") & "'", Cn)
                        If Not .EOF Then
                            cmbMoneda.Text = .Fields("TIP_MONEDA").Value
                            If Not IsDBNull(![MONEDA_LOCAL].Value) Then
                                xTipoMenda = ![MONEDA_LOCAL].Value
                            Else
                                xTipoMenda = Nothing
                            End If
                        End If
                        .Close()
                    End With
                    If Not IsDBNull(![TASA_CAMB].Value) Then
                        xTasaVigen = ![TASA_CAMB].Value
                    Else
                        xTasaVigen = 0
                    End If
                    ' TriState.False drops the leading zero, so a rate of 0.5 shows as ".500"; a
                    ' rate of 0 hides the label.
                    lblTasa.Text = "Tasa a " & FormatNumber(xTasaVigen, 3, TriState.False)
                    If xTasaVigen = 0 Then
                        lblTasa.Visible = False
                    Else
                        lblTasa.Visible = True
                    End If

                    .MoveNext()
                End While
                .Close()
            End With
            ' Totals are computed once all lines are in the grid.
            CalTotaliza()
            With Rs
                ' The stored codes are looked up again to build the "code-name" text shown in the
                ' staff combos.
                .Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodVended, "'", "''") & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(![COD_EMP].Value) Then
                        xCodVended = ![COD_EMP].Value
                    Else
                        xCodVended = Nothing
                    End If
                    If Not IsDBNull(![NOMBRE].Value) Then
                        xNomVended = ![NOMBRE].Value
                    Else
                        xNomVended = Nothing
                    End If
                    cmbAsesor.Text = xCodVended & "-" & xNomVended
                End If
                .Close()
            End With
            With Rs
                .Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodMedico, "'", "''") & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(![COD_EMP].Value) Then
                        xCodMedico = ![COD_EMP].Value
                    Else
                        xCodMedico = Nothing
                    End If
                    If Not IsDBNull(![NOMBRE].Value) Then
                        xNomVended = ![NOMBRE].Value
                    Else
                        xNomVended = Nothing
                    End If
                    cmbOptometrista.Text = xCodMedico & "-" & xNomVended
                End If
                .Close()
            End With
            ' The label is set before ValidSaldos because that method queries payments by
            ' lblUlt_Orden.Text.
            lblUlt_Orden.Text = xUlt_Orden
            If Modifica = True Then
                ValidSaldos()
            End If
        Catch ex As Exception
            ' Rx and Rs are closed only if still open so later queries can reopen them.
            If Rx.State <> ObjectStateEnum.adStateClosed Then Rx.Close()
            If Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the payments recorded against the order shown in lblUlt_Orden by payment code, converts
    ''' them by the current rate and stores the total in xSaldoOrd.
    ''' </summary>
    Sub ValidSaldos()
        Dim myPAGO As String
        Dim xContado, xPPK, xPrima, xOtraMoneda, xCredito, xreversos As Double
        Dim xAbono_NC As Double
        Try
            With Rs
                ' Only payments of sale type OT whose Nro_Pago compares above '0' are counted.
                .Open("Select *from PAGOS WHERE NRO_DOCU = '" & _
                      Replace(lblUlt_Orden.Text, "'", "''") & "' and TIPO_VENTA = 'OT' and Nro_Pago > '" & 0 & "'", Cn)
                While Not .EOF
                    If Not IsDBNull(![COD_PAGO].Value) Then
                        myPAGO = ![COD_PAGO].Value
                    Else
                        myPAGO = Nothing
                    End If
                    ' Codes not listed here, and rows with a null amount, add nothing.
                    Select Case myPAGO
                        Case "1"
                            If Not IsDBNull(![MON_PAGO].Value) Then
                                xOtraMoneda = xOtraMoneda + ![MON_PAGO].Value
                            End If
                        Case "2"
                            If Not IsDBNull(![MON_PAGO].Value) Then
                                xContado = xContado + ![MON_PAGO].Value
                            End If
                        Case "3"
                            If Not IsDBNull(![MON_PAGO].Value) Then
                                xCredito = xCredito + ![MON_PAGO].Value
                            End If
                        Case "4"
                            If Not IsDBNull(![MON_PAGO].Value) Then
                                xAbono_NC = xAbono_NC + ![MON_PAGO].Value
                            End If
                        Case "6"
                            If Not IsDBNull(![MON_PAGO].Value) Then
                                xPrima = xPrima + ![MON_PAGO].Value
                            End If
                        Case "11"
                            If Not IsDBNull(![MON_PAGO].Value) Then
                                xPPK = xPPK + ![MON_PAGO].Value
                            End If
                        Case "16", "17"
                            If Not IsDBNull(![MON_PAGO].Value) Then
                                xreversos = xreversos + ![MON_PAGO].Value
                            End If
                    End Select
                    .MoveNext()
                End While
                .Close()
            End With
            ' With no MONEDA_LOCAL flag every sum except xAbono_NC is divided by the rate, for
            ' example a cash total of 500 at a rate of 25 becomes 20.00; with "x" only xAbono_NC
            ' is multiplied; any other flag leaves all sums unchanged.
            If xTipoMenda = Nothing Then
                xContado = FormatNumber((xContado / xTasaVigen), 2, TriState.False)
                xCredito = FormatNumber((xCredito / xTasaVigen), 2, TriState.False)
                xreversos = FormatNumber((xreversos / xTasaVigen), 2, TriState.False)
                xPrima = FormatNumber((xPrima / xTasaVigen), 2, TriState.False)
                xPPK = FormatNumber((xPPK / xTasaVigen), 2, TriState.False)
                xOtraMoneda = FormatNumber((xOtraMoneda / xTasaVigen), 2, TriState.False)
            ElseIf xTipoMenda = "x" Then
                xAbono_NC = FormatNumber((xAbono_NC * xTasaVigen), 2, TriState.False)
            End If
            ' Reversals are added with the sign they were stored with.
            xSaldoOrd = xOtraMoneda + xContado + xCredito + xAbono_NC + xPrima + xPPK + xreversos
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

#End Region

End Class
