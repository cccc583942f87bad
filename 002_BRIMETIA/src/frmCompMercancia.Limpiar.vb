' Runs a supplier purchase entry form over an ADODB connection. Load connects, resets the form
' through Limpiar, fills the currency list from SUMON and then calls Mostrar_Tasa, which relies on
' the currency variables that loop sets. Line items live in DataGridView1: clicking column 1 opens
' the inventory lookup through BusInv, and CalTotaliza recomputes the summary boxes from every
' row. Shortcut keys route to reset, supplier lookup, Anular, Guardar and row deletion. Queries
' reuse the shared Rs and Rc recordsets, so each one is closed before the next Open on the same
' object.
Imports ADODB
Partial Public Class frmCompMercancia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds all summary totals from scratch on each call by walking every grid row, so it is
    ''' safe to call again after rows change, as the Delete key handler does.
    ''' </summary>
    Sub CalTotaliza()

        DataGridView1.Focus()
        ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
        ' With zero rows CurrentCell stays Nothing, and reading its indexes here happens outside
        ' the Try.
        Dim oCellObj = DataGridView1.CurrentCell
        Dim xColAcceso As Integer = oCellObj.ColumnIndex
        Dim xRowAcceso As Integer = oCellObj.RowIndex
        Dim xDescuent As Double
        Dim xExento As Double
        Dim xGravado As Double
        Dim xImpuesto As Double
        ' Cleared first so it ends True only if some row in this pass holds code C095 in either
        ' case.
        xValVisiMe = False

        Try


            For Each oRow As DataGridViewRow In DataGridView1.Rows
                Dim xcodigo = Convert.ToString(oRow.Cells(0).Value)
                ' Empty cells give Nothing and convert to 0, while text that is not numeric throws
                ' and lands in the Catch before any box is updated.
                Dim xDesc1 As Double = Convert.ToDouble(oRow.Cells(6).Value)
                Dim xDesc4 As Double = Convert.ToDouble(oRow.Cells(8).Value)
                ' Column 3 times column 4 gives the line base, for example 2 × 50 = 100.
                Dim xBase As Double = Convert.ToDouble(oRow.Cells(3).Value) * Convert.ToDouble(oRow.Cells(4).Value)

                If xcodigo = "C095" Or xcodigo = "c095" Then
                    xValVisiMe = True
                End If
                ' Column 6 is a percentage of the base: 10 on a base of 100 gives a discount of
                ' 10.
                xDesc1 = (xBase * xDesc1) / 100
                ' A zero rate in column 8 puts the base in the exempt sum; any other rate puts it
                ' in the taxable sum.
                If xDesc4 = 0 Then
                    xExento = xExento + xBase
                ElseIf Not xDesc4 = 0 Then
                    ' Tax is rounded to two decimals per row before summing. With a base of 100
                    ' and rate 16 this adds 16.00.
                    xImpuesto = xImpuesto + Math.Round(((xBase * xDesc4) / 100), 2)
                    xGravado = xGravado + xBase
                    ' On taxed rows the discount is also raised by the tax rate: 10 becomes 10 ×
                    ' 16 / 100 + 10 = 11.6.
                    xDesc1 = ((xDesc1 * xDesc4) / 100) + xDesc1
                End If
                xDescuent = xDescuent + xDesc1
            Next

            txtExento.Text = FormatNumber(xExento, 2,
                                           TriState.UseDefault,
                                           TriState.UseDefault,
                                           TriState.UseDefault)

            txtDescuento.Text = FormatNumber(xDescuent, 2,
                                           TriState.UseDefault,
                                           TriState.UseDefault,
                                           TriState.UseDefault)

            txtImpuesto.Text = FormatNumber(xImpuesto, 2,
                                           TriState.UseDefault,
                                           TriState.UseDefault,
                                           TriState.UseDefault)

            txtGravable.Text = FormatNumber(xGravado, 2,
                                          TriState.UseDefault,
                                          TriState.UseDefault,
                                          TriState.UseDefault)

            ' Continuing the example: 0 + 100 + 16 − 11.6 = 104.40.
            txtTotal.Text = FormatNumber(xExento + xGravado + xImpuesto - xDescuent, 2,
                                           TriState.UseDefault,
                                           TriState.UseDefault,
                                           TriState.UseDefault)


        Catch ex As Exception
            ' If the loop fails, the boxes keep the values from the previous call.
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Sets xTasaVigen and the rate label from the newest TASACAM row, with ORDER BY ID DESC
    ''' placing the highest ID first. Which currency code it uses depends on xTipoMenda and
    ''' sPVP_MonEXT, so Load calls it only after its SUMON loop has set them.
    ''' </summary>
    Sub Mostrar_Tasa()
        'ESTA RUTINA SE ENCARGA DE CONSULTAR EN TASACAM LA TASA DE CAMBIO VIGENTE

        Try
            If xTipoMenda <> "x" Then
                lblTasa.Visible = True
                With Rc
                    ' Doubling single quotes keeps the code inside the SQL literal.
                    .Open("Select *from TASACAM Where MONEDA_DE = '" & Replace(xCodDivisa, "'", "''") & "' ORDER BY ID DESC", Cn,
                        CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    If Not .EOF Then
                        ' Only the first row returned, the highest ID, is read.
                        xTasaVigen = .Fields("Divisor").Value
                        lblTasa.Text = "Tasa a " & FormatNumber(xTasaVigen, 3,
                                                                TriState.False,
                                                                TriState.UseDefault,
                                                                TriState.UseDefault)
                    ElseIf .EOF Then
                        ' With no rate on file the rate becomes 0 and the label is hidden.
                        xTasaVigen = 0
                        lblTasa.Visible = False
                    End If
                    .Close()
                End With
            Else
                ' When xTipoMenda is "x" and sPVP_MonEXT is empty, no rate is read at all.
                If sPVP_MonEXT = vbNullString Then
                    xTasaVigen = 0
                    lblTasa.Visible = False
                Else
                    With Rc
                        ' This branch looks up the rate for the currency Load found flagged in
                        ' MONEDA_PREDO.
                        .Open("Select *from TASACAM Where MONEDA_DE = '" & Replace(xCodDiviPredo, "'", "''") & "' ORDER BY ID DESC", Cn,
                      CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        If Not .EOF Then
                            xTasaVigen = .Fields("Divisor").Value
                            lblTasa.Text = "Tasa a " & FormatNumber(xTasaVigen, 3,
                                                            TriState.False,
                                                            TriState.UseDefault,
                                                            TriState.UseDefault)
                        ElseIf .EOF Then
                            xTasaVigen = 0
                            lblTasa.Visible = False
                        End If
                        .Close()
                    End With
                End If

            End If


        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to an empty document and reapplies per-user settings, ending with
    ''' Bus_Ult_Recp.
    ''' </summary>
    Sub Limpiar()
        StaRecorset()
        DataGridView1.Enabled = True
        DataGridView1.Rows.Clear()
        txtCodProv.Text = Nothing
        txtProveedor.Text = Nothing
        cmbtipoent.Text = "Factura"
        txtFactura.Text = Nothing
        txtOrden.Text = Nothing
        txtControl.Text = Nothing
        txtDiaVence.Text = 0
        txtCodProv.Enabled = True
        cmbMoneda.Enabled = True
        TextBox1.Enabled = True
        Panel6.Visible = False
        ' Reset before the CARGOS query so it ends True only when the 'TRA' charge exists.
        xValTransporte = False
        lblMsgSafe.Visible = False
        Panel7.Visible = False
        xPedidoProvienePrecarga = False

        ' Stays Nothing when the user has no ACCESO row, and Nothing = "O" is False, so the button
        ' stays hidden.
        Dim xassigNombre As String
        txtDescuento.Text = FormatNumber(0, 2,
                                       TriState.UseDefault,
                                       TriState.UseDefault,
                                       TriState.UseDefault)
        txtExento.Text = FormatNumber(0, 2,
                                       TriState.UseDefault,
                                       TriState.UseDefault,
                                       TriState.UseDefault)
        txtGravable.Text = FormatNumber(0, 2,
                                       TriState.UseDefault,
                                       TriState.UseDefault,
                                       TriState.UseDefault)
        txtImpuesto.Text = FormatNumber(0, 2,
                                       TriState.UseDefault,
                                       TriState.UseDefault,
                                       TriState.UseDefault)
        txtTotal.Text = FormatNumber(0, 2,
                                       TriState.UseDefault,
                                       TriState.UseDefault,
                                       TriState.UseDefault)

        Frame4.Visible = False
        xMaximoProgr = 0
        xMinimoProgr = 0
        TextBox1.Text = Nothing
        TextBox2.Text = Nothing
        Panel5.Visible = False


        ' Set after the other flags are cleared, so each reset leaves it True.
        xValidPreCarga = True


        With Rs
            .Open("SELECT *FROM CARGOS WHERE COD_CAR = 'TRA'", Cn,
                            CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not .EOF Then
                lblcargo.Text = .Fields("DES_CAR").Value
                xValTransporte = True
            End If
            .Close()
        End With
        'COMIENZA ACTIVACION DE IMPRESION DE COSTO TANTO EN LA RECEPCION COMO EN EL ENTREGAR
        'PROCESO QUE SE LOGRA DESDE ACCESO FORMULARIO DEL SISTEMA
        'valida si tiene acceso para ver los precalculos o no
        With Rs
            .Open("SELECT *FROM ACCESO WHERE USUARIO = '" & Replace(innCod_Usu, "'", "''") & "'", Cn,
                            CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not .EOF Then
                xassigNombre = .Fields("IMPCOSRENT").Value
            End If
            .Close()
        End With

        ' btPreCarga appears only when Operativo is "x" and the user's IMPCOSRENT value is "O".
        If Operativo = "x" And xassigNombre = "O" Then
            btPreCarga.Visible = True
        Else
            btPreCarga.Visible = False
        End If


        ' Runs last, after the grid and the boxes have been cleared.
        Bus_Ult_Recp()
    End Sub

    ''' <summary>
    ''' Appends one empty row, then puts the current cell back on column 0 of the row that was
    ''' current before opening the inventory lookup without blocking.
    ''' </summary>
    Sub BusInv()
        Try
            DataGridView1.Focus()
            Dim oCellObj = DataGridView1.CurrentCell
            Dim xColAcceso As Integer = oCellObj.ColumnIndex
            Dim xRowAcceso As Integer = oCellObj.RowIndex
            ' The new row goes at the end, so the saved row index still points to the same row.
            DataGridView1.Rows.Add(1)

            ' Uses the same value as the F3 handler and the cell click before another form is
            ' opened.
            FormAct = 21

            oCellObj = DataGridView1.Rows(xRowAcceso).Cells(0)
            DataGridView1.CurrentCell = oCellObj
            DataGridView1.Focus()
            frmconsultaInv.Show()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Left-pads the supplier code with zeros to five characters ("42" becomes "00042"). An empty
    ''' code or one already five characters or longer is left as typed.
    ''' </summary>
    Sub BusProv()
        If Len(txtCodProv.Text) = 5 Then txtCodProv.Text = txtCodProv.Text
        If Len(txtCodProv.Text) = 4 Then txtCodProv.Text = "0" & txtCodProv.Text
        If Len(txtCodProv.Text) = 3 Then txtCodProv.Text = "00" & txtCodProv.Text
        If Len(txtCodProv.Text) = 2 Then txtCodProv.Text = "000" & txtCodProv.Text
        If Len(txtCodProv.Text) = 1 Then txtCodProv.Text = "0000" & txtCodProv.Text

        Try
            With Rs
                .Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "'", Cn,
                  CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("NOM_PROV").Value) Then txtProveedor.Text = .Fields("NOM_PROV").Value
                    ' A found supplier locks the code box. Limpiar is what enables it again.
                    txtCodProv.Enabled = False
                ElseIf .EOF Then
                    MsgBox("No existe proveedor", MsgBoxStyle.Information)
                    ' An unknown code leaves the box editable so it can be corrected.
                    txtCodProv.Enabled = True
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmCompMercancia_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Try
            If (e.KeyCode = Keys.Escape) Then

                Close()
            ElseIf e.KeyCode = Keys.F2 Then
                Limpiar()

            ElseIf e.KeyCode = Keys.F3 Then
                FormAct = 21
                frmProveedor.ShowDialog()

            ElseIf e.KeyCode = Keys.F9 Then
                Anular()

            ElseIf e.KeyCode = Keys.F12 Then
                Guardar()

            ElseIf e.KeyCode = Keys.Delete AndAlso Not DataGridView1.IsCurrentCellInEditMode Then
                ' Runs only when no cell is being edited, so Delete inside a cell edits text
                ' instead of removing the row. Totals are recomputed right after.
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                CalTotaliza()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmCompMercancia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must exist before Limpiar, because Limpiar queries Cn.
        ConectADO()
        Dim xMoneda As String = Nothing
        Limpiar()

        Try
            With Rs
                .Open("Select *from SUMON", Cn,
                      CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                ' Every currency is added to the combo. If several rows carry a flag, the last one
                ' read sets the variables.
                While Not .EOF
                    cmbMoneda.Items.Add(.Fields("TIP_MONEDA").Value)

                    ' With sPVP_MonEXT set to "x" the working currency is the row flagged in
                    ' MONEDA_PREDO. Otherwise it is the row flagged in MONEDA_LOCAL, which also
                    ' sets xTipoMenda.
                    If sPVP_MonEXT = "x" Then
                        If Not IsDBNull(.Fields("MONEDA_PREDO").Value) Then
                            xCodDivisa = .Fields("CODIGO").Value
                            xSimbolo = .Fields("SIMBOLO").Value
                            xTasaVigen = 0
                        End If
                    Else
                        If Not IsDBNull(.Fields("MONEDA_LOCAL").Value) Then
                            xCodDivisa = .Fields("CODIGO").Value
                            xTipoMenda = .Fields("MONEDA_LOCAL").Value
                            xSimbolo = .Fields("SIMBOLO").Value
                            xTasaVigen = 0
                        End If
                    End If


                    ' xCodDiviPredo is taken from the MONEDA_PREDO row in both modes, for
                    ' Mostrar_Tasa's second branch.
                    If Not IsDBNull(.Fields("MONEDA_PREDO").Value) Then
                        xCodDiviPredo = .Fields("CODIGO").Value
                    End If
                    If Not IsDBNull(.Fields("MONEDA_LOCAL").Value) Then
                        cmbMoneda.Text = .Fields("TIP_MONEDA").Value
                    End If

                    .MoveNext()
                End While
                .Close()
            End With
            ' Called after the loop so the rate query sees the final currency variables.
            Mostrar_Tasa()

            With Rs
                .Open("SELECT *FROM TIPOPRO WHERE STATUS = 'I' ORDER BY TIPO_PRO ASC", Cn,
                      CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                ' Rows come in ascending TIPO_PRO order, so type 1 sets ActPanel5 False before any
                ' type 2 or higher sets it True. It ends True if such a row exists. Rows with a
                ' null DESCRIPCIO are skipped.
                While Not .EOF
                    If Not IsDBNull(.Fields("DESCRIPCIO").Value) Then
                        If .Fields("TIPO_PRO").Value = 1 Then
                            txtTmpProd_Loc.Text = .Fields("TIPO_PRO").Value
                            txtTmpCod_Marca.Text = "NA"
                            txtTmpxPorc_IVA.Text = xPorc_IVA
                            txtTmpVtas_Loc.Text = "S"
                            txtTmpComp_Loc.Text = "S"
                            ActPanel5 = False
                        End If
                        If .Fields("TIPO_PRO").Value >= 2 Then ActPanel5 = True
                    End If
                    .MoveNext()
                End While
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim oCellObj = DataGridView1.CurrentCell
        Dim xColAcceso As Integer = oCellObj.ColumnIndex
        Dim xRowAcceso As Integer = oCellObj.RowIndex
        FormAct = 21
        ' Only clicks in column 1 open the inventory lookup.
        If xColAcceso = 1 Then
            BusInv()
        End If
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing

        ' DirectCast assumes every column edits through a TextBox.
        Dim tb As TextBox = DirectCast(e.Control, TextBox)

        ' Column 0 is typed in upper case. All other columns reset to normal casing, because the
        ' editing control can be reused from one cell to the next.
        If DataGridView1.CurrentCellAddress.X = 0 Then

            '... Set the TextBox to UpperCase.
            tb.CharacterCasing = CharacterCasing.Upper
        Else
            '... Set the TextBox back to Normal.
            tb.CharacterCasing = CharacterCasing.Normal
        End If
    End Sub

End Class
