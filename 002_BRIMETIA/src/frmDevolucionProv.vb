' Registers a return of purchased goods to a supplier against one goods-received entry or supplier
' invoice, then prints it. The user looks up a supplier (BusProv) and then an entry or invoice
' (BusFacCompra), which sets the Procede flag. Next the user fills grid rows through
' ProcessCmdKey, which loads each item's received quantity and checks it against available stock.
' btGuarda rechecks quantities with QueryValidReg and writes the return header, detail rows,
' inventory movement, stock decrement, audit row and branch counter in one transaction. All
' database access goes through the shared connection Cn and the shared recordsets Rs and Rx, so
' each query closes its recordset before the next one opens it.
Imports ADODB
Imports System.Math

Public Class frmDevolucionProv
    ''' <summary>
    ''' Code of the selected return cause, copied from TABCAUSA by cmbCausa_SelectedIndexChanged and
    ''' written to the return header, detail and inventory rows.
    ''' </summary>
    Dim CAUDEV As String
    ''' <summary>
    ''' Gate for the workflow: BusFacCompra sets it True when an entry or invoice is found, and
    ''' Limpiar, QueryValidReg and failed lookups set it False; the grid and the save both refuse to
    ''' work while it is False.
    ''' </summary>
    Dim Procede As Boolean
    ''' <summary>
    ''' Order number and control value of the looked-up SIPED row, kept from BusFacCompra until
    ''' btGuarda copies them into the header and movement rows.
    ''' </summary>
    Dim xOrdFac As String
    Dim xConFac As String
    ''' <summary>
    ''' Number the next saved return will get; it is the branch's last NRO_DEV plus one and is shown
    ''' in lblUlt_Dev.
    ''' </summary>
    Dim Ult_Dprov As Integer

    ''' <summary>
    ''' Builds a parameterized command on Cn with one positional input parameter per value, in
    ''' order. Every value is sent as varchar text, so numbers and dates arrive in their CStr form,
    ''' and Nothing or DBNull become an empty string, not NULL. The size is the text length but
    ''' never below 1, so an empty value still gets a parameter of size 1.
    ''' </summary>
    Private Function CrearComando(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandText = sql
        For Each valor As Object In valores
            Dim texto As String = If(valor Is Nothing OrElse IsDBNull(valor), "", CStr(valor))
            cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(1, texto.Length), texto))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Checks every grid row that has an item code before saving. It can only set Procede to False
    ''' and never back to True, so the save goes ahead only if an invoice lookup had already set it
    ''' and no row fails here.
    ''' </summary>
    Sub QueryValidReg()
        Dim Pedido As String, CanSol As Double, CanCon As Double
        Dim CanDev As Double

        For Each row As DataGridViewRow In DataGridView1.Rows
            Pedido = Convert.ToString(row.Cells(0).Value)
            CanSol = Convert.ToDouble(row.Cells(3).Value)
            If Pedido <> Nothing Then
                CanCon = 0
                CanDev = 0
                With Rs
                    ' First check: the quantity to return (column 3) may not exceed the quantity
                    ' received on this entry and invoice. If the item is not on the entry at all,
                    ' the row fails.
                    .Open(CrearComando("Select *From SIPED Where Cod_Arti = ? and Nro_Pedi = ? and Nro_Fact = ?", Pedido, txtEntrada.Text, txtFactura.Text))
                    If Not .EOF Then
                        CanCon = .Fields("CAN_ARTI").Value
                        If CanSol > CanCon Then
                            MsgBox("No se permite devolver más piezas del solicitado para el producto, Cod#.: " & Pedido, MsgBoxStyle.Critical)
                            Procede = False
                        End If
                    Else
                        Procede = False
                    End If
                    .Close()
                End With
                With Rs
                    ' Adds up every earlier return of this item on the same invoice number, across
                    ' all returns in HIDEV_1.
                    .Open(CrearComando("Select *From HIDEV_1 Where Cod_Arti = ? and Nro_Fact = ?", Pedido, txtFactura.Text))
                    While Not .EOF
                        CanDev = CanDev + .Fields("CANT_DEV").Value
                        .MoveNext()
                    End While
                    .Close()
                End With
                ' What is still returnable equals received minus already returned. For example,
                ' received 10 and returned 4 leaves 6, so asking to return 7 is rejected.
                CanCon = CanCon - CanDev
                If CanCon < CanSol Then
                    MsgBox("Se detectó proceso devuelto con anterioridad para el, Cod#.:" & Pedido & ", cantidad devuelta = " & Convert.ToString(CanDev), MsgBoxStyle.Critical)
                    Procede = False
                End If
            End If
        Next row
    End Sub

    ''' <summary>
    ''' Resets the form for a new return. It reloads the cause list from TABCAUSA, preselecting the
    ''' cause whose code is "02", and recomputes the next return number for the branch. It is called
    ''' on load, by the New, Exit and search buttons, and after a reprint.
    ''' </summary>
    Sub Limpiar()
        Try
            DataGridView1.Rows.Clear()
            cmbCausa.Items.Clear()
            txtCodProv.Enabled = True : txtEntrada.Enabled = True : txtFactura.Enabled = True
            txtCodProv.Text = Nothing : txtProveedor.Text = Nothing : txtEntrada.Text = Nothing
            txtFactura.Text = Nothing : txtObservacion.Text = Nothing : Panel6.Visible = False : Procede = False
            With Rs
                .Open("Select *From TABCAUSA order by Cod_Causa asc", Cn)
                Do While Not .EOF
                    cmbCausa.Items.Add(.Fields("Des_Causa").Value)
                    If .Fields("COD_CAUSA").Value = "02" Then
                        cmbCausa.Text = .Fields("Des_Causa").Value
                    End If
                    .MoveNext()
                Loop
                .Close()
            End With
            With Rs
                ' If CONTROL has NRO_DEV 41 for this branch, the next return is 42. If the branch
                ' has no row or the value is null, numbering starts at 1.
                .Open(CrearComando("SELECT *FROM CONTROL WHERE COD_SUC = ?", innCod_Suc))
                If Not .EOF Then
                    If Not IsDBNull(.Fields("NRO_DEV").Value) Then
                        Ult_Dprov = .Fields("NRO_DEV").Value + 1
                    Else
                        Ult_Dprov = 1
                    End If
                ElseIf .EOF Then
                    Ult_Dprov = 1
                End If
                .Close()
            End With
            lblUlt_Dev.Text = Ult_Dprov
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Left-pads the supplier code with zeros to five characters, so "37" becomes "00037". Codes
    ''' longer than five are left as typed. Once padded, a code is looked up in PROVEEDO; a match
    ''' locks the field and shows the name.
    ''' </summary>
    Sub BusProv()
        If Len(txtCodProv.Text) = 5 Then
            txtCodProv.Text = txtCodProv.Text
        End If
        If Len(txtCodProv.Text) = 4 Then
            txtCodProv.Text = "0" & txtCodProv.Text
        End If
        If Len(txtCodProv.Text) = 3 Then
            txtCodProv.Text = "00" & txtCodProv.Text
        End If
        If Len(txtCodProv.Text) = 2 Then
            txtCodProv.Text = "000" & txtCodProv.Text
        End If
        If Len(txtCodProv.Text) = 1 Then
            txtCodProv.Text = "0000" & txtCodProv.Text
        End If
        Try
            With Rs
                .Open(CrearComando("SELECT *FROM PROVEEDO WHERE COD_PROV = ?", txtCodProv.Text))
                If Not .EOF Then
                    If Not IsDBNull(.Fields("NOM_PROV").Value) Then txtProveedor.Text = .Fields("NOM_PROV").Value
                    txtCodProv.Enabled = False
                ElseIf .EOF Then
                    MsgBox("No existe proveedor", MsgBoxStyle.Information)
                    txtCodProv.Enabled = True
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Finds the purchase in SIPED for the chosen supplier, by entry number or by invoice number.
    ''' On a match it fills both fields from the row, locks them, keeps the order and control
    ''' values, and sets Procede.
    ''' </summary>
    Sub BusFacCompra()
        If txtCodProv.Text = Nothing Then
            MsgBox("Debes seleccionar proveedor previo", MsgBoxStyle.Information)
            Exit Sub
        End If
        Try
            With Rs
                ' The KeyPress handlers empty the other field before calling here, so only one of
                ' the two queries runs.
                If txtEntrada.Text <> Nothing Then
                    .Open(CrearComando("SELECT *FROM SIPED WHERE COD_PROV = ? AND NRO_PEDI = ?", txtCodProv.Text, txtEntrada.Text))
                End If
                If txtFactura.Text <> Nothing Then
                    .Open(CrearComando("SELECT *FROM SIPED WHERE COD_PROV = ? AND NRO_FACT = ?", txtCodProv.Text, txtFactura.Text))
                End If
                If Not .EOF Then

                    txtFactura.Text = Rs.Fields("NRO_FACT").Value
                    txtEntrada.Text = Rs.Fields("NRO_PEDI").Value
                    xOrdFac = Rs.Fields("NRO_ORDEN").Value
                    xConFac = Rs.Fields("CONTROL").Value
                    txtFactura.Enabled = False
                    txtEntrada.Enabled = False
                    Procede = True
                ElseIf .EOF Then
                    MsgBox("No Existe", MsgBoxStyle.Information)
                    Procede = False
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Passes branch, supplier, user and the return number in cmbDevolucion to the report form and
    ''' shows it. btGuarda sets cmbDevolucion before calling, so a fresh save prints the return just
    ''' written.
    ''' </summary>
    Sub cmdreporte()
        With rpDevolucionProv
            .txtCodSuc.Text = innCod_Suc
            .txtCodProv.Text = txtCodProv.Text
            .txtEmpleado.Text = innCod_Usu
            .txtDevolucion.Text = cmbDevolucion.Text
            .Show()
        End With
    End Sub
    Private Sub frmDevolucionProv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The connection must be opened before Limpiar, because Limpiar queries TABCAUSA and CONTROL
    ''' straight away.
    ''' </summary>
    Private Sub frmDevolucionProv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub
    ''' <summary>
    ''' Every click appends one blank row and moves the current cell to column 0 of the clicked row.
    ''' A click on column 1 opens the invoice item lookup, but only after an invoice has been found.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        DataGridView1.Focus()
        Dim currentCell As DataGridViewCell = Me.DataGridView1.CurrentCell
        Dim col As Integer = currentCell.ColumnIndex
        Dim row As Integer = currentCell.RowIndex
        DataGridView1.Rows.Add(1)
        currentCell = DataGridView1.Rows(row).Cells(0)
        DataGridView1.CurrentCell = currentCell
        DataGridView1.Focus()
        If col = 1 And Procede = True Then
            With frmConsultaFacProv
                .lblProveedor.Text = txtCodProv.Text & "-" & txtProveedor.Text
                .lblEntrada.Text = txtEntrada.Text
                .lblFactura.Text = txtFactura.Text
                .Show()
            End With
        End If
        If Procede = False Then
            MsgBox("Debe seleccionar factura de proveedor", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Item codes typed in column 0 are forced to upper case to match the stored codes; other
    ''' columns keep normal casing.
    ''' </summary>
    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim tx As TextBox = e.Control

        If (DataGridView1.CurrentCellAddress.X = 0) Then

            tx.CharacterCasing = CharacterCasing.Upper

        Else

            tx.CharacterCasing = CharacterCasing.Normal

        End If
    End Sub

    ''' <summary>
    ''' Takes over the Enter key while the grid has focus or is editing, and turns it into row
    ''' navigation plus item loading. Every other key, or Enter outside the grid, goes to the base
    ''' handler.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim scostoinicial As String, scostounitario As String, nsaldoproducto As Double, ncantidad_padre As Double
        Dim Nueversion As Boolean = False
        Try
            DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            If Not Me.DataGridView1.Focused AndAlso Not Me.DataGridView1.IsCurrentCellInEditMode Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            If keyData <> Keys.Enter Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            Dim cell As DataGridViewCell = Me.DataGridView1.CurrentCell
            Dim col As Integer = cell.ColumnIndex
            Dim row As Integer = cell.RowIndex
            ' Enter in the last column moves to the first cell of the next row, wrapping to row 0
            ' after the last row.
            If col = Me.DataGridView1.Columns.Count - 1 Then
                ' Vaya a la primera celda de la siguiente fila
                If row = Me.DataGridView1.Rows.Count - 1 Then
                    cell = Me.DataGridView1.Rows(0).Cells(0)
                Else
                    cell = Me.DataGridView1.Rows(row + 1).Cells(0)
                End If
            ElseIf col = 0 Then
                ' Diriguete al siguiente elemento en esta fila
                cell = Me.DataGridView1.Rows(row).Cells(col + 1)
                Me.DataGridView1.CurrentCell = cell
                Dim ncod_arti As String, codcosto As String
                ncod_arti = Convert.ToString(DataGridView1.Rows(row).Cells(col).Value)

                With Rs
                    ' Looks up the typed code on the current entry number only. A match fills
                    ' description (2), received quantity (3), tax percentage (8) and status (9).
                    .Open(CrearComando("Select *From SIPED Where Cod_arti = ? AND NRO_PEDI = ?", ncod_arti, txtEntrada.Text))
                    If Not .EOF Then
                        Nueversion = True
                        ' PARA COSTO (Entrada)
                        If Not IsDBNull(.Fields("COST_UNI").Value) Then codcosto = .Fields("COST_UNI").Value Else codcosto = Nothing
                        ' PARA DESCRIPCION
                        If Not IsDBNull(.Fields("DES_Arti").Value) Then DataGridView1.Rows(row).Cells(2).Value = .Fields("DES_Arti").Value Else DataGridView1.Rows(row).Cells(2).Value = Nothing
                        'para cantidades                        
                        If Not IsDBNull(.Fields("CAN_ARTI").Value) Then ncantidad_padre = .Fields("CAN_ARTI").Value Else ncantidad_padre = 0
                        If Not IsDBNull(.Fields("STATUS").Value) Then DataGridView1.Rows(row).Cells(9).Value = .Fields("STATUS").Value Else DataGridView1.Rows(row).Cells(9).Value = Nothing
                        If Not IsDBNull(.Fields("P_IMPUESTO").Value) Then DataGridView1.Rows(row).Cells(8).Value = .Fields("P_IMPUESTO").Value Else DataGridView1.Rows(row).Cells(8).Value = Nothing
                        DataGridView1.Rows(row).Cells(3).Value = ncantidad_padre

                    Else
                        MsgBox("Mercancía, no existe para esta entrada", MsgBoxStyle.Information)
                        scostoinicial = Nothing
                        scostounitario = Nothing
                        Nueversion = False
                    End If
                    .Close()
                End With
                With Rs
                    .Open(CrearComando("SELECT *FROM PRODUCTO Where COD_ARTI = ?", ncod_arti))
                    If Not .EOF Then
                        If Not IsDBNull(.Fields("CAN_EXIS").Value) Then
                            nsaldoproducto = .Fields("CAN_EXIS").Value
                        Else
                            nsaldoproducto = 0
                        End If
                        If Not IsDBNull(.Fields("CAN_RESE").Value) Then
                            ' Available stock equals existence minus reserved; when the reserved
                            ' value is null, existence alone is used.
                            nsaldoproducto = .Fields("CAN_EXIS").Value - .Fields("CAN_RESE").Value
                        End If
                    End If
                    .Close()
                End With

                DataGridView1.Rows(row).Cells(2).ReadOnly = True
                ' Column 5 is set to "G" whether or not the item was found; column 2 is made
                ' read-only first.
                DataGridView1.Rows(row).Cells(5).Value = "G"
                ' The row is cleared and the cursor returns to column 0 when the item is not on
                ' the entry, or when its received quantity exceeds available stock. For example,
                ' received 10 with existence 12 and reserved 5 gives 7 available, so the row is
                ' rejected.
                If Nueversion = False Then
                    cell = Me.DataGridView1.Rows(row).Cells(0)
                    DataGridView1.Rows(row).Cells(0).Value = Nothing
                    DataGridView1.Rows(row).Cells(2).Value = Nothing
                    DataGridView1.Rows(row).Cells(3).Value = Nothing
                ElseIf ncantidad_padre > nsaldoproducto Then
                    MsgBox("Producto sin existencia para devolver...", MsgBoxStyle.Information)
                    cell = Me.DataGridView1.Rows(row).Cells(0)
                    DataGridView1.Rows(row).Cells(0).Value = Nothing
                    DataGridView1.Rows(row).Cells(2).Value = Nothing
                    DataGridView1.Rows(row).Cells(3).Value = Nothing
                Else
                    ' On success the cursor jumps from column 0 to column 3, so the user can edit
                    ' the quantity to return.
                    cell = Me.DataGridView1.Rows(row).Cells(col + 3)
                End If

            ElseIf col = 3 Then
                ' Para Editar el dato.
                Me.DataGridView1.CurrentCell = cell
                ' Diriguete al siguiente elemento en esta fila
                If row = Me.DataGridView1.Rows.Count - 1 Then
                    cell = Me.DataGridView1.Rows(0).Cells(0)
                Else
                    cell = Me.DataGridView1.Rows(row + 1).Cells(0)
                End If

            ElseIf col = 7 Then
                ' Vaya primera celda en la siguiente fila
                cell = Me.DataGridView1.Rows(If(row = Me.DataGridView1.Rows.Count - 1, 0, row + 1)).Cells(0)
            End If
            Me.DataGridView1.CurrentCell = cell
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Returning True marks Enter as handled, so the grid's own Enter behavior never runs, even
        ' after an error has been shown.
        Return True
    End Function

    Private Sub txtCodProv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodProv.KeyPress
        If e.KeyChar = Chr(13) Then
            ' FormAct is set to 25 before the supplier lookup dialog opens or the typed code is
            ' searched.
            FormAct = 25
            If txtCodProv.Text = Nothing Then
                frmConsultaProveed.ShowDialog()
            Else
                BusProv()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changing the radio button reruns the supplier lookup on whatever code is in the field.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        BusProv()
    End Sub

    ''' <summary>
    ''' Maps the chosen cause description back to its code. If no row matches, CAUDEV keeps its
    ''' previous value. This uses Rx, not Rs.
    ''' </summary>
    Private Sub cmbCausa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCausa.SelectedIndexChanged
        Try
            With Rx
                .Open(CrearComando("Select *From TABCAUSA Where Des_Causa = ?", cmbCausa.Text))
                If Not .EOF Then
                    CAUDEV = .Fields("Cod_Causa").Value
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub txtEntrada_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEntrada.KeyPress
        If e.KeyChar = Chr(13) Then
            txtFactura.Text = Nothing
            ' Clears the invoice so the search uses the entry number, then left-pads the entry to
            ' seven digits, so "1234" becomes "0001234".
            If Len(txtEntrada.Text) = 7 Then
                txtEntrada.Text = txtEntrada.Text
            End If
            If Len(txtEntrada.Text) = 6 Then
                txtEntrada.Text = "0" & txtEntrada.Text
            End If
            If Len(txtEntrada.Text) = 5 Then
                txtEntrada.Text = "00" & txtEntrada.Text
            End If
            If Len(txtEntrada.Text) = 4 Then
                txtEntrada.Text = "000" & txtEntrada.Text
            End If
            If Len(txtEntrada.Text) = 3 Then
                txtEntrada.Text = "0000" & txtEntrada.Text
            End If
            If Len(txtEntrada.Text) = 2 Then
                txtEntrada.Text = "00000" & txtEntrada.Text
            End If
            If Len(txtEntrada.Text) = 1 Then
                txtEntrada.Text = "000000" & txtEntrada.Text
            End If
            BusFacCompra()
        End If
    End Sub

    Private Sub txtFactura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFactura.KeyPress
        If e.KeyChar = Chr(13) Then
            txtEntrada.Text = Nothing
            BusFacCompra()
        End If
    End Sub

    ''' <summary>
    ''' Each of the three Validated handlers shows a required-field error icon while its box is
    ''' empty and clears it once the box has text.
    ''' </summary>
    Private Sub txtCodProv_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodProv.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub txtEntrada_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEntrada.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub txtFactura_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFactura.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub btNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNuevo.Click
        Limpiar()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Limpiar()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the return. Validation comes first; then, inside one transaction, it writes the
    ''' header, and for each grid row it marks the SIPED line 'D', records the inventory movement,
    ''' lowers stock and writes the detail row. After that it writes the audit row and the branch
    ''' counter, then commits.
    ''' </summary>
    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Dim Pedido As String, CanDev As Double, CanAnt As Double
        ' Keeps the flag's value from before validation so it can be restored at the end, whether
        ' or not the save ran.
        Dim Encontrada As Boolean = Procede
        Dim EnTransaccion As Boolean = False
        Try
            QueryValidReg()
            If Procede = True Then
                Cn.BeginTrans()
                EnTransaccion = True
                ' Header row for the return, numbered Ult_Dprov. The last two values are passed as
                ' Nothing, which CrearComando sends as empty strings.
                CrearComando("Insert Into HIDEV_0 (Cod_Suc,Nro_Dev,Fec_Dev,Hor_Dev,Cod_Causa,Motivo,Cod_Prov,Nro_Fact,Nro_Orden,Control,OBSV1,OBSV2,Tipo_Suc) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ? , ?)", innCod_Suc, Ult_Dprov, Today, TimeOfDay, CAUDEV, cmbCausa.Text, txtCodProv.Text, txtFactura.Text, Convert.ToDouble(xOrdFac), xConFac, txtObservacion.Text, Nothing, Nothing).Execute()
                For Each row As DataGridViewRow In DataGridView1.Rows
                    Pedido = Convert.ToString(row.Cells(0).Value)
                    CanDev = Convert.ToDouble(row.Cells(3).Value)
                    ' Each returned line on the purchase entry is given status 'D'.
                    CrearComando("Update SIPED set STATUS = 'D' Where Cod_arti = ? and Nro_Pedi = ? and Nro_Fact = ?", Pedido, txtEntrada.Text, txtFactura.Text).Execute()
                    With Rs
                        .Open(CrearComando("Select *From Producto Where Cod_Arti = ?", Pedido))
                        If Not .EOF Then
                            ' Movement type '154', carrying the returned quantity and the
                            ' product's cost and classification fields. It is written only when
                            ' the product exists in PRODUCTO.
                            CrearComando("Insert Into INVTRA (Cod_Suc,Nro_Doc,Nro_Fac,Fecha,Transac,Tipo_Pro,Can_Arti,Costo,Cod_Arti,Des_Arti,Motivo,Casa,Modelo,Color,Linea,Sub_Linea,Clase,Tipo_Visi,Usuario,Control) values (?, ?, ?, ?, '154', ?, ?, ?, ?, ?, ? , ?, ?, ?, ?, ?, ?, ?, ?, ?)", innCod_Suc, txtEntrada.Text, txtFactura.Text, Today, .Fields("Tipo_Pro").Value, CanDev, .Fields("Costo").Value, Pedido, .Fields("Des_Arti").Value, CAUDEV, .Fields("FABRI_CASA").Value, .Fields("Modelo").Value, .Fields("Color").Value, .Fields("Linea").Value, .Fields("SUB_Linea").Value, .Fields("clase").Value, .Fields("Tipo_Visi").Value, innCod_Usu, xConFac).Execute()
                            CanAnt = .Fields("CAN_EXIS").Value
                            ' Stock falls by the returned quantity. For example, an existence of
                            ' 12 with 3 returned becomes 9. The old existence is kept in CanAnt
                            ' for the detail row, or 0 when the product is missing.
                            CrearComando("Update PRODUCTO set Can_Exis = ? Where Cod_Arti = ?", CanAnt - CanDev, Pedido).Execute()
                        Else
                            CanAnt = 0
                        End If
                        .Close()
                    End With
                    With Rs
                        .Open(CrearComando("Select *From SIPED Where Cod_Arti = ? and Nro_Pedi = ? and Nro_Fact = ?", Pedido, txtEntrada.Text, txtFactura.Text))
                        If Not .EOF Then
                            ' Detail row with prices, costs, tax and discount copied from the
                            ' purchase line. It is written only when that line exists on this
                            ' entry and invoice.
                            CrearComando("Insert Into HIDEV_1 (Cod_Suc,Nro_Dev,Nro_Fact,Control,Cod_Arti,Des_Arti,Cant_Dev,Cant_ant,Pvp_Arti,Cost_Unit,Cost_Tot,P_Impuesto,B_Impuesto,P_desc,B_desc,Tipo_Suc) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ? , ?, ?, ?, ?, ?)", innCod_Suc, Ult_Dprov, txtFactura.Text, xConFac, Pedido, .Fields("DES_ARTI").Value, CanDev, CanAnt, .Fields("Pvp_Arti").Value, .Fields("Cost_Uni").Value, .Fields("COST_TOT").Value, .Fields("P_Impuesto").Value, .Fields("B_Impuesto").Value, .Fields("P_Desc").Value, .Fields("B_Desc").Value, Nothing).Execute()
                        End If
                        .Close()
                    End With
                Next row

                ' The audit row takes this form's caption as the process name and the displayed
                ' return number as the transaction number.
                CrearComando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) " & _
                             "VALUES (?,'REGISTRO NUEVO','Factura',?,?,?,NULL,NULL,NULL, ?, ?, ?)", Text, lblUlt_Dev.Text, txtEntrada.Text, txtFactura.Text, Date.Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()

                ' Storing the number just used keeps the next Limpiar counting on from it. The
                ' commit follows, so the header, details, stock and counter are saved together.
                CrearComando("Update Control set NRO_DEV = ? where Cod_Suc = ?", Ult_Dprov, innCod_Suc).Execute()
                Cn.CommitTrans()
                EnTransaccion = False
                ' The return number is placed in cmbDevolucion before printing, and then the local
                ' counter moves on to the next number.
                cmbDevolucion.Text = Ult_Dprov
                cmdreporte()
                Ult_Dprov = Ult_Dprov + 1
                lblUlt_Dev.Text = Ult_Dprov
            End If
            Procede = Encontrada
        Catch ex As Exception
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            ' Undo happens only when the transaction had been started; errors during validation
            ' have nothing to roll back.
            If EnTransaccion Then Cn.RollbackTrans()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btBusProv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBusProv.Click
        Try
            With Rs
                ' Lists every return recorded for the current invoice number, in ascending order,
                ' leaving the highest one selected, and shows the reprint panel.
                .Open(CrearComando("Select *from HIDEV_0 where Nro_FACT = ? ORDER BY NRO_DEV ASC", txtFactura.Text))
                cmbDevolucion.Items.Clear()
                While Not .EOF
                    cmbDevolucion.Items.Add(.Fields("NRO_DEV").Value)
                    cmbDevolucion.Text = .Fields("NRO_DEV").Value
                    .MoveNext()
                End While
                .Close()
            End With
            Panel6.Visible = True
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Reprints an existing return after checking that its number is in HIDEV_0. Whether or not the
    ''' check passes, the form is reset afterwards.
    ''' </summary>
    Private Sub btBusDevol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBusDevol.Click
        Try
            With Rs
                .Open(CrearComando("Select *from HIDEV_0 where Nro_Dev = ?", cmbDevolucion.Text))
                If Not .EOF Then
                    Procede = True
                ElseIf .EOF Then
                    MsgBox("No existe Devolución", MsgBoxStyle.Information)
                    Procede = False
                End If
                .Close()
            End With
            If Procede = True Then
                cmdreporte()
                Limpiar()
            ElseIf Procede = False Then
                Panel6.Visible = False
                Limpiar()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
