' Loads, totals, numbers, checks, annuls and prints service-purchase receptions on the form.
' Bus_Recepcion copies SIPEDS records into DataGridView1 columns: 0 code, 2 description, 3
' quantity, 4 unit cost, 5 E/G flag, 7 line total and 8 tax percent. CalTotaliza turns those
' columns into the total text boxes, which xPrinter later copies to the report. Limpiar resets the
' form and ends by calling Bus_Ult_Recp, which puts the next reception number in lblUlt_Recep;
' Bus_Fac_Proc, Anular and xPrinter all key on that label. Bus_Fac_Proc leaves its verdict in the
' shared Procede field for the caller to read.
Partial Public Class frmCompServicios
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Annuls the reception in lblUlt_Recep after a Yes/No confirmation; on No nothing is queried
    ''' or changed.
    ''' </summary>
    Public Sub Anular()
        Dim xEsta As Boolean
        Dim mCod_Artic As String
        Dim mCant_Artic As Double
        Try
            Dim Tecla As DialogResult = MessageBox.Show("ADVERTENCIA... Estas seguro de anular la compra del proveedor? ", " Anulando registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Dim RS1 As ADODB.Recordset
            If Tecla = DialogResult.Yes Then
                RS1 = Rs
                ' Only a reception whose FECHA equals today matches, so annulment works only on
                ' the day of entry; Today is turned into text with the current culture's date
                ' format.
                RS1.Open("Select *From SIPEDS Where NRO_PEDI = '" & Replace(Me.lblUlt_Recep.Text, "'", "''") & "' AND  FECHA = '" & Today & "'", Cn)
                If Not RS1.EOF Then
                    ' The loop only reads each row's code and quantity into locals; those values
                    ' are not used by the updates below.
                    For Each fila As DataGridViewRow In Me.DataGridView1.Rows
                        mCod_Artic = Convert.ToString(fila.Cells(0).Value)
                        mCant_Artic = Convert.ToDouble(fila.Cells(3).Value)
                    Next
                    ' Keeps the SIPEDS rows but zeroes their costs, tax and quantity and sets
                    ' Status 'A'; rows in that status no longer match the status filter of
                    ' Bus_Fac_Proc's first check.
                    Cn.Execute("Update SIPEDS set fecha_reten = null, Status = 'A', Cost_Uni = '" & 0 & "', Cost_Tot = '" & 0 & "', P_Impuesto = '" & 0 & "', B_Impuesto = '" & 0 & "', Can_Arti = '" & 0 & "' Where Nro_Pedi = '" & Replace(Me.lblUlt_Recep.Text, "'", "''") & "' and Cod_Prov = '" & Replace(txtCodProv.Text, "'", "''") & "' and Nro_Fact = '" & Replace(txtFactura.Text, "'", "''") & "'")
                    ' Status 'B' is the value Bus_Fac_Proc's CTAPAG check excludes, so an annulled
                    ' invoice can be entered again for the same provider.
                    Cn.Execute("Update CTAPAG set Status = 'B' Where Factura = '" & Replace(txtFactura.Text, "'", "''") & "' and Control = '" & Replace(txtControl.Text, "'", "''") & "' and Cod_Pro = '" & Replace(txtCodProv.Text, "'", "''") & "'")
                    xEsta = True

                Else
                    MsgBox("No se proceso la anulación. !CONSULTE CON EL ADMINISTRADOR DEL SISTEMA¡", MsgBoxStyle.Information)
                    xEsta = False
                End If
                ' Reached on both branches, so the recordset is closed whether or not the
                ' reception was found.
                RS1.Close()
                RS1 = Nothing
                If xEsta = True Then MsgBox("Proceso de anulación concluida satisfactoriamente", MsgBoxStyle.Information)

            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Copies the reception number, session values and the totals already written by CalTotaliza
    ''' into rpComprasServicio, then shows it modally; run CalTotaliza first or the report gets
    ''' stale totals.
    ''' </summary>
    Public Sub xPrinter()

        ' ---------------Recepción de compra-------------------

        With rpComprasServicio
            .txtPedido.Text = Me.lblUlt_Recep.Text
            .txtCodSuc.Text = innCod_Suc
            .txtCodProv.Text = txtCodProv.Text
            .txtEmpleado.Text = innCod_Usu
            ' The tax type sent to the report is always "G", whatever the per-row E/G flags are.
            .txtTpo_Imp.Text = "G"
            .txtCodMoneda.Text = xCodDivisa
            .txtDscto.Text = txtDescuento.Text
            .txtExen.Text = txtExento.Text
            .txtGrab.Text = txtGravable.Text
            .txtImpu.Text = txtImpuesto.Text
            .txtTotal.Text = txtTotal.Text
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Runs four checks in order, and each one runs only while Procede is still True, so the first
    ''' failure stops the chain and leaves Procede False with a message shown. An exception leaves
    ''' Procede at whatever value the last completed check set.
    ''' </summary>
    Public Sub Bus_Fac_Proc()
        Dim RS6, RS7, RS8, RS9 As ADODB.Recordset
        Try
            RS6 = Rs
            ' First check: the same provider and invoice number already present in SIPEDS,
            ' filtered by status.
            RS6.Open("SELECT *FROM SIPEDS WHERE COD_PROV = '" & Replace(Me.txtCodProv.Text, "'", "''") & "' AND NRO_FACT = '" & Replace(Me.txtFactura.Text, "'", "''") & "' AND STATUS = '" & "" & "'", Cn)
            If Not RS6.EOF Then
                MsgBox("Factura Procesada en la Recepción Nro. " + RS6.Fields("Nro_Pedi").Value, MsgBoxStyle.Information)
                Procede = False
            ElseIf RS6.EOF Then
                Procede = True
            End If
            RS6.Close()
            RS6 = Nothing
            If Procede = True Then
                RS7 = Rs
                ' Second check: an accounts-payable entry for this provider and invoice in any
                ' status other than 'B'.
                RS7.Open("SELECT *FROM CTAPAG WHERE COD_PRO = '" & Replace(Me.txtCodProv.Text, "'", "''") & "' AND FACTURA = '" & Replace(Me.txtFactura.Text, "'", "''") & "' AND NOT STATUS = 'B'", Cn)
                If Not RS7.EOF Then
                    MsgBox("Factura Procesada ID de Carga Nro. " & Convert.ToString(RS7.Fields("ID").Value), MsgBoxStyle.Information)
                    Procede = False
                ElseIf RS7.EOF Then
                    Procede = True
                End If
                RS7.Close()
                RS7 = Nothing
            End If
            If Procede = True Then
                RS8 = Rs
                ' Third and fourth checks: the reception number in lblUlt_Recep must not exist yet
                ' in SIPED or SIPEDS. This catches another user who took the same number after
                ' Bus_Ult_Recp read it.
                RS8.Open("SELECT *FROM SIPED WHERE NRO_PEDI = '" & Replace(Me.lblUlt_Recep.Text, "'", "''") & "'", Cn)
                If Not RS8.EOF Then
                    MsgBox("Documento siendo utilizado en otra recepción vuelva a intentarlo", MsgBoxStyle.Information)
                    Procede = False
                ElseIf RS8.EOF Then
                    Procede = True
                End If
                RS8.Close()
                RS8 = Nothing
            End If
            If Procede = True Then
                RS9 = Rs
                RS9.Open("SELECT *FROM SIPEDS WHERE NRO_PEDI = '" & Replace(Me.lblUlt_Recep.Text, "'", "''") & "'", Cn)
                If Not RS9.EOF Then
                    MsgBox("Documento siendo utilizado en otra recepción vuelva a intentarlo", MsgBoxStyle.Information)
                    Procede = False
                ElseIf RS9.EOF Then
                    Procede = True
                End If
                RS9.Close()
                RS9 = Nothing
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up a saved reception by reception number or by invoice number, depending on cmbTpoBus,
    ''' for the provider in txtCodProv.
    ''' </summary>
    Public Sub Bus_Recepcion()

        Me.DataGridView1.Focus()
        ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
        Dim xCell As DataGridViewCell = Me.DataGridView1.CurrentCell
        Dim xCol As Integer = xCell.ColumnIndex
        Dim xRow As Integer = xCell.RowIndex

        Try
            Dim RS1 As ADODB.Recordset = Rs
            Dim Reg As Integer

            ' Only "Entrada" and "Factura" open the recordset; any other text leaves it closed
            ' before the EOF test.
            If Me.cmbTpoBus.Text = "Entrada" Then
                RS1.Open("SELECT *FROM SIPEDS WHERE COD_PROV = '" & Replace(Me.txtCodProv.Text, "'", "''") & "' AND NRO_PEDI = '" & Replace(Me.txtRecep.Text, "'", "''") & "'", Cn)
            End If
            If Me.cmbTpoBus.Text = "Factura" Then
                RS1.Open("SELECT *FROM SIPEDS WHERE COD_PROV = '" & Replace(Me.txtCodProv.Text, "'", "''") & "' AND NRO_FACT = '" & Replace(Me.txtRecep.Text, "'", "''") & "'", Cn)
            End If
            If RS1.EOF() Then
                RS1.Close()
                MsgBox("Recepción no existe", MsgBoxStyle.Information)
                Exit Sub
            Else
                ' Every record rewrites the header fields, so the last record's header values are
                ' the ones shown. Each record also appends one grid row, added to any rows already
                ' present, since only Limpiar clears the grid.
                Do While Not RS1.EOF
                    Me.lblUlt_Recep.Text = RS1.Fields("NRO_PEDI").Value
                    Me.DateTimePicker1.Value = RS1.Fields("FECHA_FACT").Value
                    Me.txtCodProv.Text = RS1.Fields("COD_PROV").Value
                    Me.txtProveedor.Text = RS1.Fields("NOM_PROV").Value
                    Me.Sta_Entra = RS1.Fields("STA_ENTRADA").Value
                    If Me.Sta_Entra = "F" Then Me.cmbtipoent.Text = "Factura"
                    If Me.Sta_Entra = "N" Then Me.cmbtipoent.Text = "Nota de Entrega"
                    Me.txtFactura.Text = RS1.Fields("NRO_FACT").Value
                    Me.txtOrden.Text = RS1.Fields("NRO_ORDEN").Value
                    Me.txtControl.Text = RS1.Fields("CONTROL").Value
                    Me.txtDiaVence.Text = RS1.Fields("CD_PAGO").Value

                    ' Rows.Add(1) returns the index of the new row, which the following lines use
                    ' to fill its cells.
                    Reg = Me.DataGridView1.Rows.Add(1)
                    If Not IsDBNull(RS1.Fields("COD_ARTI").Value) Then Me.DataGridView1.Rows(Reg).Cells(0).Value = RS1.Fields("COD_ARTI").Value Else Me.DataGridView1.Rows(Reg).Cells(0).Value = Nothing
                    If Not IsDBNull(RS1.Fields("DES_ARTI").Value) Then Me.DataGridView1.Rows(Reg).Cells(2).Value = RS1.Fields("DES_ARTI").Value Else Me.DataGridView1.Rows(Reg).Cells(2).Value = Nothing
                    If Not IsDBNull(RS1.Fields("CAN_ARTI").Value) Then Me.DataGridView1.Rows(Reg).Cells(3).Value = RS1.Fields("CAN_ARTI").Value Else Me.DataGridView1.Rows(Reg).Cells(3).Value = Nothing
                    If Not IsDBNull(RS1.Fields("COST_UNI").Value) Then Me.DataGridView1.Rows(Reg).Cells(4).Value = RS1.Fields("COST_UNI").Value Else Me.DataGridView1.Rows(Reg).Cells(4).Value = Nothing
                    ' A zero tax percent marks the row "E" and leaves column 8 empty, which
                    ' CalTotaliza reads as 0. Otherwise the row is "G" and column 8 receives the
                    ' percent.
                    If RS1.Fields("P_IMPUESTO").Value = 0 Then Me.DataGridView1.Rows(Reg).Cells(5).Value = "E"
                    If Not RS1.Fields("P_IMPUESTO").Value = 0 Then
                        Me.DataGridView1.Rows(Reg).Cells(5).Value = "G"
                        Me.DataGridView1.Rows(Reg).Cells(8).Value = RS1.Fields("P_IMPUESTO").Value
                    End If
                    If Not IsDBNull(RS1.Fields("COST_TOT").Value) Then Me.DataGridView1.Rows(Reg).Cells(7).Value = RS1.Fields("COST_TOT").Value Else Me.DataGridView1.Rows(Reg).Cells(7).Value = Nothing

                    RS1.MoveNext()
                Loop
                RS1.Close()
                RS1 = Nothing
                ' Totals are recalculated from the grid rather than read from the stored totals.
                Call CalTotaliza()

                Dim RS2 As ADODB.Recordset
                RS2 = Rs
                ' Shows the name of the currency whose code is in xCodDivisa; the combo is left
                ' unchanged if SUMON has no match.
                RS2.Open("Select *from SUMON Where CODIGO = '" & Replace(xCodDivisa, "'", "''") & "'", Cn)
                If Not RS2.EOF Then Me.cmbMoneda.Text = RS2.Fields("TIP_MONEDA").Value
                RS2.Close()
                RS2 = Nothing

                Me.Panel6.Visible = False
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
            If Rs IsNot Nothing AndAlso Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Reads the branch's CONTROL row to prepare the next ID, the next reception number and the tax
    ''' rate. If the branch has no row, these values and the label keep their previous contents.
    ''' </summary>
    Public Sub Bus_Ult_Recp()
        Try
            Dim RS1 As ADODB.Recordset = Rs
            RS1.Open("SELECT *FROM CONTROL WHERE COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'", Cn)
            If Not RS1.EOF Then
                ' A null counter starts numbering at 1; otherwise the next value is the stored one
                ' plus 1.
                If Not IsDBNull(RS1.Fields("ID").Value) Then Ult_ID = RS1.Fields("ID").Value + 1 Else Ult_ID = 1

                If Not IsDBNull(RS1.Fields("Ult_N_Rece").Value) Then Ult_Rece = RS1.Fields("Ult_N_Rece").Value + 1 Else Ult_Rece = 1
                If Not IsDBNull(RS1.Fields("IMPUESTO").Value) Then xPorc_IVA = RS1.Fields("IMPUESTO").Value Else xPorc_IVA = 0

                ' Left-pads the number to seven digits, so 42 becomes "0000042". A number of eight
                ' or more digits matches no branch and leaves the label unchanged.
                If Len(Ult_Rece) = 7 Then Me.lblUlt_Recep.Text = Ult_Rece
                If Len(Ult_Rece) = 6 Then Me.lblUlt_Recep.Text = "0" & Ult_Rece
                If Len(Ult_Rece) = 5 Then Me.lblUlt_Recep.Text = "00" & Ult_Rece
                If Len(Ult_Rece) = 4 Then Me.lblUlt_Recep.Text = "000" & Ult_Rece
                If Len(Ult_Rece) = 3 Then Me.lblUlt_Recep.Text = "0000" & Ult_Rece
                If Len(Ult_Rece) = 2 Then Me.lblUlt_Recep.Text = "00000" & Ult_Rece
                If Len(Ult_Rece) = 1 Then Me.lblUlt_Recep.Text = "000000" & Ult_Rece
            End If
            RS1.Close()
            RS1 = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            If Rs IsNot Nothing AndAlso Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sums the grid into exempt, taxable, tax, discount and total amounts, all shown with two
    ''' decimals.
    ''' </summary>
    Public Sub CalTotaliza()
        ''Compra
        Me.DataGridView1.Focus()
        Dim xCell As DataGridViewCell = Me.DataGridView1.CurrentCell
        Dim xCol As Integer = xCell.ColumnIndex
        Dim xRow As Integer = xCell.RowIndex

        ' Reset before the loop, so the flag is True only if some row currently holds code C095,
        ' in either case.
        Me.xValVisiMe = False
        Try
            ''Compra
            Dim Total_Dscto, Total_Exe, Total_Imp, Total_Grab As Double ''Sub total procesado

            ''Compra
            Dim xCuan_Compra, xCost_Compra, xCostCompra, xDescuent, xPor_Desc As Double
            Dim xCod_Arti As String

            ' Empty cells convert to 0, so blank rows add nothing to the totals.
            For Each fila As DataGridViewRow In Me.DataGridView1.Rows
                xCod_Arti = Convert.ToString(fila.Cells(0).Value)
                xPor_Desc = Convert.ToDouble(fila.Cells(8).Value)
                xCuan_Compra = Convert.ToDouble(fila.Cells(3).Value)
                xCost_Compra = Convert.ToDouble(fila.Cells(4).Value)
                xCostCompra = xCuan_Compra * xCost_Compra

                ''-------Cambio del calculo inicial por uno más dinamico para todas las monedas--------

                If xCod_Arti = "C095" Or xCod_Arti = "c095" Then Me.xValVisiMe = True
                xDescuent = (xCostCompra * xDescuent) / 100

                ' Column 8's tax percent decides the bucket: 0 counts as exempt, anything else as
                ' taxable plus tax.
                If xPor_Desc = 0 Then
                    Total_Exe = Total_Exe + xCostCompra
                ElseIf Not xPor_Desc = 0 Then
                    ' Tax is rounded per line before summing. For example, 3 × 10.50 = 31.50 at 16
                    ' adds 5.04 tax and 31.50 taxable; a 2 × 5 exempt line adds 10 exempt.
                    Total_Imp = Total_Imp + Math.Round(((xCostCompra * xPor_Desc) / 100), 2)
                    Total_Grab = Total_Grab + xCostCompra
                    xDescuent = (xDescuent * xPor_Desc) / 100 + xDescuent
                End If
                Total_Dscto = Total_Dscto + xDescuent
            Next
            Me.txtExento.Text = FormatNumber(Total_Exe, 2)
            Me.txtDescuento.Text = FormatNumber(Total_Dscto, 2)
            Me.txtImpuesto.Text = FormatNumber(Total_Imp, 2)
            Me.txtGravable.Text = FormatNumber(Total_Grab, 2)
            ' Total is exempt + taxable + tax − discount; with the example rows and no discount
            ' that gives 10 + 31.50 + 5.04 = 46.54.
            Me.txtTotal.Text = FormatNumber((Total_Exe + Total_Grab + Total_Imp - Total_Dscto), 2)

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Sets xTasaVigen and the rate label from TASACAM; ordering by ID descending makes the first
    ''' row the most recently stored rate.
    ''' </summary>
    Public Sub Mostrar_Tasa()

        Try
            Dim xRC2 As ADODB.Recordset
            ' Any currency type other than "x" uses the selected currency's own rate and shows it
            ' with three decimals. No stored rate gives 0 and a hidden label.
            If Me.xTipoMenda <> "x" Then
                Me.lblTasa.Visible = True
                xRC2 = Rc
                xRC2.Open("Select *from TASACAM Where MONEDA_DE = '" & Replace(xCodDivisa, "'", "''") & "' ORDER BY ID DESC", Cn)
                If Not xRC2.EOF Then
                    Me.xTasaVigen = xRC2.Fields("Divisor").Value
                    Me.lblTasa.Text = "Tasa a " & FormatNumber(Me.xTasaVigen, 3, TriState.False)
                ElseIf xRC2.EOF Then
                    Me.xTasaVigen = 0
                    Me.lblTasa.Visible = False
                End If
                xRC2.Close()
                xRC2 = Nothing
            Else
                ' With no value in sPVP_MonEXT, no rate applies, so xTasaVigen is set to 0 and the
                ' label is hidden.
                If sPVP_MonEXT = Nothing Then
                    Me.xTasaVigen = 0
                    Me.lblTasa.Visible = False
                Else
                    ' As in Compras de Mercancía, the local currency takes the main currency's rate.
                    xRC2 = Rc
                    xRC2.Open(CrearComando("Select *from TASACAM Where MONEDA_DE = ? ORDER BY ID DESC", xCodDiviPredo))
                    If Not xRC2.EOF Then Me.xTasaVigen = xRC2.Fields("Divisor").Value Else Me.xTasaVigen = 0
                    xRC2.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to an empty new reception and reloads the next reception number.
    ''' </summary>
    Public Sub Limpiar()
        ' StaRecorset runs before anything else, ahead of the grid being cleared and of the
        ' queries in Bus_Ult_Recp.
        StaRecorset()
        Me.DataGridView1.Rows.Clear()
        Me.txtCodProv.Text = Nothing
        Me.txtProveedor.Text = Nothing
        Me.cmbtipoent.Text = "Factura"
        Me.txtFactura.Text = Nothing
        Me.txtOrden.Text = Nothing
        Me.txtControl.Text = Nothing
        Me.txtDiaVence.Text = 0

        Me.txtCodProv.Enabled = True
        Me.cmbMoneda.Enabled = True

        Me.Panel5.Visible = False
        Me.Panel6.Visible = False

        Me.txtDescuento.Text = FormatNumber(0, 2)
        Me.txtExento.Text = FormatNumber(0, 2)
        Me.txtGravable.Text = FormatNumber(0, 2)
        Me.txtImpuesto.Text = FormatNumber(0, 2)
        Me.txtTotal.Text = FormatNumber(0, 2)
        ' Called last so lblUlt_Recep holds a fresh number once the fields are blank.
        Call Bus_Ult_Recp()
    End Sub
    ''' <summary>
    ''' Adds a blank grid row and opens the inventory lookup form.
    ''' </summary>
    Public Sub BusInv()
        Try
            Me.DataGridView1.Focus()
            Dim xCell As DataGridViewCell = Me.DataGridView1.CurrentCell
            Dim xCol As Integer = xCell.ColumnIndex
            Dim xRow As Integer = xCell.RowIndex

            Me.DataGridView1.Rows.Add(1)

            ' Sets FormAct to 22 and moves the current cell to column 0 of the row that was
            ' current before the add, not necessarily the new row.
            FormAct = 22
            xCell = Me.DataGridView1.Rows(xRow).Cells(0)
            Me.DataGridView1.CurrentCell = xCell
            Me.DataGridView1.Focus()

            ' Show is non-modal, so this method returns while frmconsultaInv stays open.
            frmconsultaInv.Show()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            Exit Sub
        End Try
    End Sub

End Class
