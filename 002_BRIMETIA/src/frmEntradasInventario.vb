''' <summary>
''' Loads a saved outbound document or builds a new one in the grid. On save it moves stock from the
''' chosen warehouse (DEPOSITOS) into the product totals (PRODUCTO), all inside one ADO transaction.
''' Enter in txtDocumen runs BusSalida. Enter in txtCodOpcMot runs BusDeposito or opens the
''' warehouse lookup. Enter inside the grid goes through ProcessCmdKey, which checks the code and
''' quantity against warehouse stock and then calls CalTotaliza. Every method shares the outer
''' connection Cn and recordset Rs, so each query must close Rs before the next one opens it.
''' </summary>
Public Class frmEntradasInventario
    ''' <summary>
    ''' Holds MOTIVO from the last document BusSalida loaded and is passed to the report by
    ''' xPrinter. It stays 0 until BusSalida has found a document.
    ''' </summary>
    Dim xCodSalida As Integer
    ''' <summary>
    ''' Read from Control.NRO_SUC in Limpiar and written into every Salida and Salida_1 row on save.
    ''' A null in Control leaves the previous value in place.
    ''' </summary>
    Dim xNro_Suc As Integer
    Dim xTpoTras As Integer
    Dim Sta As String
    ''' <summary>
    ''' Looks up the header in SALIDA and appends each detail line from SALIDA_1 to the grid,
    ''' fetching the description from PRODUCTO. It then recovers the warehouse code from the saved
    ''' description and disables the grid, so a loaded document is view-only until Limpiar runs.
    ''' </summary>
    Public Sub BusSalida()
        If DataGridView1.Enabled = False Then
            DataGridView1.Enabled = True
        End If
        DataGridView1.Focus()
        ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)

        '*******************
        Dim CurrCell As DataGridViewCell = DataGridView1.CurrentCell
        ' CurrCell throws if the grid still has no current cell; the catch below reports that
        ' through a message box.
        Dim ColIndex As Integer = CurrCell.ColumnIndex
        Dim RowIndex As Integer = CurrCell.RowIndex
        '*******************
        Dim xCodArti As String
        Dim xCantidad As Double
        Dim xDescArti As String
        Dim xCosto As Double
        Dim ValPresenta As Boolean
        xDescArti = Nothing
        Try
            ' The filter includes the same fixed MOTIVO value that btGuarda writes into Salida, so
            ' only documents saved by this form are found.
            Rs.Open("SELECT *FROM SALIDA WHERE NRO_DOC = '" & SqlTexto(txtDocumen.Text) & "' and " & "MOTIVO = '" & 98 & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("MOTIVO").Value) Then
                    xCodSalida = Rs.Fields("MOTIVO").Value
                Else
                    xCodSalida = 0
                End If
                If Not IsDBNull(Rs.Fields("STATUS").Value) Then
                    Sta = Rs.Fields("STATUS").Value
                Else
                    Sta = Nothing
                End If
                If Not IsDBNull(Rs.Fields("OBS2").Value) Then
                    txtDescripcion.Text = Rs.Fields("OBS2").Value
                End If
                ' Locks the document number and warehouse code so the loaded document cannot be
                ' pointed at a different warehouse.
                txtCodOpcMot.Enabled = False
                txtDocumen.Enabled = False
                ValPresenta = True
            ElseIf Rs.EOF Then
                MsgBox("Salida no existe", vbInformation)
                ValPresenta = False
            End If
            ' Rs must be closed here because the detail query reuses the same recordset.
            Rs.Close()
            If ValPresenta = True Then
                'DETALLE
                Rs.Open("SELECT *FROM SALIDA_1 WHERE NRO_DOC = '" & SqlTexto(txtDocumen.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Do While Not Rs.EOF
                    ' Rows.Add returns the index of the row it appended, so lines pile up after
                    ' any rows already in the grid.
                    RowIndex = DataGridView1.Rows.Add(1)
                    If Not IsDBNull(Rs.Fields("COD_ARTI").Value) Then
                        xCodArti = Rs.Fields("COD_ARTI").Value
                    Else
                        xCodArti = Nothing
                    End If
                    If Not IsDBNull(Rs.Fields("CANTIDAD").Value) Then
                        xCantidad = Rs.Fields("CANTIDAD").Value
                    Else
                        xCantidad = 0
                    End If
                    If Not IsDBNull(Rs.Fields("PVP_ARTI").Value) Then
                        xCosto = Rs.Fields("PVP_ARTI").Value
                    Else
                        xCosto = 0
                    End If
                    xDescArti = Nothing
                    ' Uses the second recordset Rx because Rs is still walking the detail lines.
                    Rx.Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & SqlTexto(xCodArti) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    If Not Rx.EOF Then
                        xDescArti = Rx.Fields("DES_ARTI").Value
                    End If
                    Rx.Close()
                    DataGridView1.Rows(RowIndex).Cells(0).Value = xCodArti
                    DataGridView1.Rows(RowIndex).Cells(2).Value = xDescArti
                    DataGridView1.Rows(RowIndex).Cells(3).Value = xCantidad
                    DataGridView1.Rows(RowIndex).Cells(4).Value = xCosto
                    ' The amount is not rounded here, unlike in ProcessCmdKey; for example 3 ×
                    ' 12.5 gives 37.5.
                    DataGridView1.Rows(RowIndex).Cells(7).Value = xCantidad * xCosto
                    Rs.MoveNext()
                Loop
                Rs.Close()

                'CATEGORIA
                Rs.Open("SElect *From NOM_CATE WHERE Cod_uso = '08' AND Descripcio = '" & SqlTexto(txtDescripcion.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Not Rs.EOF Then
                    If Not IsDBNull(Rs.Fields("COD_DEFI").Value) Then
                        txtCodOpcMot.Text = Rs.Fields("COD_DEFI").Value
                    End If
                End If
                Rs.Close()
                ' Disabling the grid keeps the loaded lines from being edited or re-saved; Limpiar
                ' turns it back on.
                DataGridView1.Enabled = False
                CalTotaliza()
            Else
                ' When no document is found, the form resets, which also proposes the next free
                ' document number again.
                Limpiar()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the warehouse description from NOM_CATE for the code typed in txtCodOpcMot. An unknown
    ''' code resets the whole form.
    ''' </summary>
    Public Sub BusDeposito()
        Try
            Rs.Open("SELECT *FROM NOM_CATE WHERE COD_USO = '08' AND " & " COD_DEFI = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("DESCRIPCIO").Value) Then
                    txtDescripcion.Text = Rs.Fields("DESCRIPCIO").Value
                End If
            ElseIf Rs.EOF Then
                MsgBox("No existe almacén de depósito", vbInformation)
                ' Rs is closed before Limpiar because Limpiar opens Rs on Control, and an ADO
                ' recordset cannot be opened while it is still open.
                Rs.Close()
                Limpiar()
                Exit Sub
            End If
            Rs.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the document number, branch, user, motive and warehouse code into the report form and
    ''' shows it modally, so this call blocks until the report is closed.
    ''' </summary>
    Public Sub xPrinter()
        With rpSalidasInv
            .txtDocumento.Text = txtDocumen.Text
            .txtCodSuc.Text = innCod_Suc
            .txtEmpleado.Text = innCod_Usu
            .txtsalida.Text = xCodSalida
            .txtNom_Cate.Text = txtCodOpcMot.Text
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Empties the grid, unlocks the header fields and proposes the next document number from
    ''' Control. It runs on load, after a save, on refresh and when a lookup fails.
    ''' </summary>
    Public Sub Limpiar()
        Try
            DataGridView1.Rows.Clear()
            DataGridView1.Enabled = True
            RadioButton1.Checked = False
            txtCodOpcMot.Text = Nothing
            txtDescripcion.Text = Nothing
            txtDocumen.Enabled = True
            txtCodOpcMot.Enabled = True
            txtDescripcion.Enabled = False
            lblFecha.Text = "Fecha = " & Today
            ' Reads the first row Control returns, with no branch filter.
            Rs.Open("Select *From Control", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("NRO_SAL").Value) Then
                    ' Proposes the stored last number plus one; for example NRO_SAL 41 gives 42.
                    ' After a save, btGuarda writes 42 back, so the next call gives 43.
                    txtDocumen.Text = Rs.Fields("NRO_SAL").Value + 1
                Else
                    txtDocumen.Text = 1
                End If

                If Not IsDBNull(Rs.Fields("NRO_SUC").Value) Then
                    xNro_Suc = Rs.Fields("NRO_SUC").Value
                End If
            End If
            Rs.Close()
            txtDocumen.Focus()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Sums quantity (column 3) and amount (column 7) over every grid row into the two total boxes.
    ''' Empty cells, including the new-row placeholder, convert to 0; for example rows of 2 × 10 and
    ''' 1.5 × 4 show items 3.50 and total 26.00.
    ''' </summary>
    Public Sub CalTotaliza()
        Try
            DataGridView1.Focus()
            '*******************
            Dim CurrCell As DataGridViewCell = DataGridView1.CurrentCell
            Dim ColIndex As Integer = CurrCell.ColumnIndex
            Dim RowIndex As Integer = CurrCell.RowIndex
            '*********************************************************
            Dim xCant As Double
            Dim xTotal As Double
            Dim xTotItems As Double = 0
            Dim xTotFac As Double = 0
            For Each fila As DataGridViewRow In DataGridView1.Rows
                xTotal = Convert.ToDouble(fila.Cells(7).Value)
                xCant = Convert.ToDouble(fila.Cells(3).Value)
                xTotItems = xTotItems + xCant
                xTotFac = xTotFac + xTotal
            Next
            txtTotItems.Text = FormatNumber(xTotItems, 2)
            txtTotal.Text = FormatNumber(xTotFac, 2)
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Adds a grid row, moves the current cell to column 0 of the row that was current, and opens
    ''' the product lookup form.
    ''' </summary>
    Public Sub BusInv()
        Try
            DataGridView1.Focus()
            Dim CurrCell As DataGridViewCell
            CurrCell = DataGridView1.CurrentCell
            Dim ColIndex As Integer = CurrCell.ColumnIndex
            Dim RowIndex As Integer = CurrCell.RowIndex
            DataGridView1.Rows.Add(1)
            ' FormAct is a shared value set to 37 before every lookup form this form opens.
            FormAct = 37
            CurrCell = DataGridView1.Rows(RowIndex).Cells(0)
            DataGridView1.CurrentCell = CurrCell
            DataGridView1.Focus()
            ' Show is non-modal, so this method returns at once while the lookup form stays open.
            frmconsultaInv.Show()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Escape closes the form. Delete removes the current row only if it is a committed row not
    ''' being edited, so the placeholder row and in-progress typing are left alone; totals are then
    ''' recomputed.
    ''' </summary>
    Private Sub frmEntradasInventario_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf e.KeyCode = Keys.Delete Then
            If Me.DataGridView1.CurrentRow IsNot Nothing AndAlso Not Me.DataGridView1.CurrentRow.IsNewRow AndAlso Not Me.DataGridView1.IsCurrentCellInEditMode Then
                DataGridView1.Rows.Remove(Me.DataGridView1.CurrentRow)
                CalTotaliza()
            End If
        End If
    End Sub

    Private Sub frmEntradasInventario_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ConectADO()
        Limpiar()
    End Sub

    ''' <summary>
    ''' A click in column 1 opens the product lookup through BusInv; clicks in other columns only
    ''' set FormAct.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim CurrCell As DataGridViewCell = Me.DataGridView1.CurrentCell
        Dim ColIndex As Integer = CurrCell.ColumnIndex
        Dim RowIndex As Integer = CurrCell.RowIndex
        FormAct = 37
        If ColIndex = 1 Then
            BusInv()
        End If
    End Sub

    ''' <summary>
    ''' The DataGridView reuses its editing TextBox across cells, so the casing is set every time
    ''' editing starts. Column 0 (article code) becomes uppercase and every other column goes back
    ''' to normal.
    ''' </summary>
    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim tb As TextBox = CType(e.Control, TextBox)
        If Me.DataGridView1.CurrentCellAddress.X = 0 Then
            tb.CharacterCasing = CharacterCasing.Upper
        Else
            tb.CharacterCasing = CharacterCasing.Normal
        End If
        tb = Nothing
    End Sub
    ''' <summary>
    ''' Handles Enter inside the grid to drive data entry: code in column 0, then quantity in column
    ''' 3, then column 0 of the next row. Each step checks stock in the chosen warehouse and
    ''' refreshes the line amount and totals.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim xCanArti As Double
        Dim xUsado As Double
        Dim campo As String
        Dim xCambio As Double
        Dim xExiste As Boolean
        Dim xValido As Boolean = False
        Dim xCodArti As String
        Dim xCantidad As Double
        Dim xCant As Double
        Dim xCosto As Double
        Dim xMonto As Double
        Dim xMonDcto As Double
        Dim xOpcion As String = Nothing
        Dim campo8 As String
        Dim PuntLista As String
        Try
            DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            ' When the grid is neither focused nor editing, the key is handled as usual, so Enter
            ' in the text boxes still reaches their KeyPress handlers.
            If DataGridView1.Focused = False AndAlso DataGridView1.IsCurrentCellInEditMode = False Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            ' Only Enter is handled here; every other key keeps its normal grid behaviour.
            If Not keyData = Keys.Enter Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            '*******************
            Dim CurrCell As DataGridViewCell = DataGridView1.CurrentCell
            Dim ColIndex As Integer = CurrCell.ColumnIndex
            Dim RowIndex As Integer = CurrCell.RowIndex
            '*******************
            If ColIndex = DataGridView1.Columns.Count - 1 Then
                If RowIndex = DataGridView1.Rows.Count - 1 Then
                    CurrCell = DataGridView1.Rows(0).Cells(0)
                Else
                    CurrCell = DataGridView1.Rows(RowIndex + 1).Cells(0)
                End If
            Else
                ' After an article code is entered, its DEPOSITOS row for the selected warehouse
                ' fills the description (column 2), cost (column 4) and type (column 9).
                If ColIndex = 0 Then
                    CurrCell = DataGridView1.Rows(RowIndex).Cells(ColIndex + 1)
                    DataGridView1.CurrentCell = CurrCell
                    'ACTUALIZA MONTO
                    xCodArti = Convert.ToString(DataGridView1.Rows(RowIndex).Cells(ColIndex).Value)
                    Rs.Open("Select *From DEPOSITOS Where Cod_arti = '" & SqlTexto(xCodArti) & "' AND COD_ALMACEN = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    If Not Rs.EOF Then
                        xExiste = True
                        If Not IsDBNull(Rs.Fields("COSTO").Value) Then
                            campo8 = Rs.Fields("COSTO").Value
                        Else
                            campo8 = Nothing
                        End If
                        If Not IsDBNull(Rs.Fields("CAN_EXIS").Value) Then
                            xCanArti = Rs.Fields("CAN_EXIS").Value
                        Else
                            xCanArti = 0
                        End If
                        xUsado = 0
                        If Not IsDBNull(Rs.Fields("DES_Arti").Value) Then
                            DataGridView1.Rows(RowIndex).Cells(2).Value = Rs.Fields("DES_Arti").Value
                        Else
                            DataGridView1.Rows(RowIndex).Cells(2).Value = Nothing
                        End If
                        DataGridView1.Rows(RowIndex).Cells(4).Value = campo8
                        If Not IsDBNull(Rs.Fields("TIPO_PRO").Value) Then
                            DataGridView1.Rows(RowIndex).Cells(9).Value = Rs.Fields("TIPO_PRO").Value
                        Else
                            DataGridView1.Rows(RowIndex).Cells(9).Value = Nothing
                        End If
                        ' xUsado is always 0 here, so xCambio is simply the warehouse's CAN_EXIS.
                        xCambio = xCanArti - xUsado
                    Else
                        xCambio = 0
                        campo = Nothing
                        xOpcion = Nothing
                        PuntLista = Nothing
                        xExiste = False
                    End If
                    Rs.Close()
                    ' An article that exists but has zero stock in this warehouse has its whole
                    ' row cleared, and the cursor returns to column 0.
                    If xCambio = 0 And xExiste = True Then
                        MsgBox("La cantidad es superior a la existencia...", vbInformation)
                        DataGridView1.Rows(RowIndex).Cells(0).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(2).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(3).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(4).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(5).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(6).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(7).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(8).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(9).Value = Nothing
                        CurrCell = DataGridView1.Rows(RowIndex).Cells(0)
                        xValido = False
                    ElseIf xExiste = False Then
                        MsgBox("No Existe Código de Producto en el almacén seleccionado ó el campo está en blanco...", vbInformation)
                        DataGridView1.Rows(RowIndex).Cells(0).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(2).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(3).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(4).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(5).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(6).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(7).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(8).Value = Nothing
                        DataGridView1.Rows(RowIndex).Cells(9).Value = Nothing
                        CurrCell = DataGridView1.Rows(RowIndex).Cells(0)
                        xValido = False
                    Else
                        xMonDcto = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(6).Value)
                        If xOpcion = "S" Then
                            DataGridView1.Rows(RowIndex).DefaultCellStyle.ForeColor = Color.Red
                        End If
                        ' On a valid code the cursor skips ahead three columns to the quantity in
                        ' column 3.
                        CurrCell = DataGridView1.Rows(RowIndex).Cells(ColIndex + 3)
                        xValido = True
                    End If
                ElseIf ColIndex = 3 Then
                    ' xCambio is a fresh local on each key press, so it is 0 here and the
                    ' warehouse stock is always read again before the quantity check.
                    If xCambio = 0 Then
                        xCodArti = Convert.ToString(DataGridView1.Rows(RowIndex).Cells(0).Value)
                        xCantidad = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(3).Value)
                        xMonDcto = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(6).Value)
                        Rs.Open("Select *From DEPOSITOS Where Cod_arti = '" & SqlTexto(xCodArti) & "' AND COD_ALMACEN = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                        If Not Rs.EOF Then
                            If Not IsDBNull(Rs.Fields("CAN_EXIS").Value) Then
                                xCanArti = Rs.Fields("CAN_EXIS").Value
                            Else
                                xCanArti = 0
                            End If
                            xCambio = xCanArti - xUsado
                        End If
                        Rs.Close()
                    End If
                    CurrCell = DataGridView1.Rows(RowIndex).Cells(ColIndex + 1)
                    DataGridView1.CurrentCell = CurrCell

                    xCant = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(3).Value)
                    ' The quantity must be above 0 and no more than warehouse stock. For example,
                    ' with stock 5 a quantity of 7 is blanked and the cursor stays in column 3.
                    If xCant <= 0 Then
                        MsgBox("Cantidad debe ser superior a 0...", vbInformation)
                        CurrCell = DataGridView1.Rows(RowIndex).Cells(3)
                    ElseIf xCant > xCambio Then
                        MsgBox("La cantidad es superior a la existencia...", vbInformation)
                        DataGridView1.Rows(RowIndex).Cells(3).Value = Nothing
                        CurrCell = DataGridView1.Rows(RowIndex).Cells(3)
                    Else
                        CurrCell = DataGridView1.Rows(RowIndex).Cells(ColIndex + 1)
                        ' A valid quantity sends the cursor to column 0 of the next row.
                        CurrCell = DataGridView1.Rows(RowIndex + 1).Cells(0)
                    End If
                    ' Set even when the quantity was rejected, so the amount and totals below are
                    ' recomputed either way, treating a blank quantity as 0.
                    xValido = True
                End If
                ' The cost cell of this row becomes read-only unless Enter was pressed in the cost
                ' column itself.
                If Not ColIndex = 4 Then
                    DataGridView1.Rows(RowIndex).Cells(4).ReadOnly = True
                End If
            End If
            DataGridView1.CurrentCell = CurrCell
            '****************************************************************************
            If xValido = True Then
                xCant = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(3).Value)
                xCosto = Convert.ToDouble(DataGridView1.Rows(RowIndex).Cells(4).Value)
                ' The amount is quantity × cost rounded to 2 decimals; for example 2.5 × 4.125 =
                ' 10.3125 becomes 10.31.
                xMonto = xCant * xCosto
                xMonto = Math.Round(xMonto, 2)
                DataGridView1.Rows(RowIndex).Cells(7).Value = xMonto
                CalTotaliza()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Returning True marks Enter as handled, so the grid never applies its own Enter move on
        ' top of the cell chosen above.
        Return True
    End Function

    ''' <summary>
    ''' Enter in the document box loads that document through BusSalida.
    ''' </summary>
    Private Sub txtDocumen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDocumen.KeyPress
        func.SoloNumeros(e)
        If e.KeyChar = ChrW(Keys.Enter) Then
            BusSalida()
        End If
    End Sub

    Private Sub btRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRefresh.Click
        Limpiar()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        ' The form is reset before it closes.
        Limpiar()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the grid as a new document in one transaction. For each line it writes a Salida_1
    ''' detail, an INVTRA movement and a PRODUCTO stock rise for articles flagged "I", and a
    ''' DEPOSITOS stock drop. It then writes the audit row, the Salida header and the new Control
    ''' number.
    ''' </summary>
    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Dim Ok As Boolean = True
        Dim Det As String = Nothing
        Dim Cod As String = Nothing
        Dim Ide As String = Nothing
        Dim xCantidad As Double
        Dim xPrec As Double
        Dim xCodArti As String
        Dim Tipo As Integer
        Dim EnTrans As Boolean = False
        Try

            '*****************
            Rs.Open("SELECT *FROM SALIDA WHERE NRO_DOC = '" & SqlTexto(txtDocumen.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then
                MsgBox("Proceso guardado con anterioridad", vbInformation)
                Ok = False
            End If
            Rs.Close()
            ' ValidateChildren triggers the Validated handlers that set the error icons. Both
            ' header boxes must be non-empty as well, and Or evaluates every condition.
            If ValidateChildren() = False Or txtDocumen.Text = Nothing Or txtCodOpcMot.Text = Nothing Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", vbInformation)
                Ok = False
            Else
                If Ok = True Then
                    Dim Can_Exis As Double
                    ' Ok is reset so it only becomes True if at least one row has an article code;
                    ' an empty grid writes nothing.
                    Ok = False
                    Cn.BeginTrans()
                    ' EnTrans tells the catch block whether a transaction is open and must be
                    ' rolled back.
                    EnTrans = True
                    For Each fila As DataGridViewRow In DataGridView1.Rows
                        xCodArti = Convert.ToString(fila.Cells(0).Value)
                        Det = Convert.ToString(fila.Cells(2).Value)
                        xCantidad = Convert.ToDouble(fila.Cells(3).Value)
                        xPrec = Convert.ToDouble(fila.Cells(4).Value)
                        Tipo = Convert.ToDouble(fila.Cells(9).Value)
                        ' Rows with an empty code, including the new-row placeholder, are skipped;
                        ' in VB, comparing a string with Nothing also matches "".
                        If Not xCodArti = Nothing Then
                            Rs.Open("Select *From Producto Where Cod_arti = '" & SqlTexto(xCodArti) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                            If Not Rs.EOF Then
                                If Not IsDBNull(Rs.Fields("FABRI_CASA").Value) Then
                                    Cod = Rs.Fields("FABRI_CASA").Value
                                End If
                                If Not IsDBNull(Rs.Fields("COD_ALTER").Value) Then
                                    Ide = Rs.Fields("COD_ALTER").Value
                                End If
                                ' A detail row is written only when the article exists in
                                ' PRODUCTO.
                                Cn.Execute("Insert into Salida_1 (Cod_suc,Nro_suc,Nro_doc,Cod_arti,cantidad,pvp_arti,status,fechreg,tipo_suc,nro_fac) values ('" & _
                                           innCod_Suc & "', '" & xNro_Suc & "', '" & SqlTexto(txtDocumen.Text) & "', '" & _
                                           SqlTexto(xCodArti) & "', '" & xCantidad & "', '" & _
                                           xPrec & "', '" & "D" & "', '" & Nothing & "', '" & "N" & "', '" & _
                                           Nothing & "')")
                                ' Only products whose INVENTARIO field is "I" get an INVTRA
                                ' movement and a rise in PRODUCTO.CAN_EXIS.
                                If Rs.Fields("INVENTARIO").Value = "I" Then
                                    Cn.Execute("Insert into INVTRA (Cod_Suc,Nro_Doc,Nro_Fac,Fecha,Transac,Tipo_pro,Can_Arti,Costo,Cod_Arti,Des_Arti,Motivo,Casa,Modelo,Color,Linea,Sub_Linea,Clase,Tipo_Visi,Usuario,Control) values ('" & _
                                           innCod_Suc & "', '" & SqlTexto(txtDocumen.Text) & "', '" & Nothing & "', '" & Today & "', '" & 163 & "', '" & _
                                           SqlTexto(Convert.ToString(Rs.Fields("Tipo_Pro").Value)) & "', '" & xCantidad & "', '" & _
                                           SqlTexto(Convert.ToString(Rs.Fields("COST_PROM").Value)) & "', '" & SqlTexto(xCodArti) & "', '" & SqlTexto(Det) & "', '" & Nothing & "', '" & _
                                           SqlTexto(Convert.ToString(Rs.Fields("FABRI_CASA").Value)) & "', '" & _
                                           SqlTexto(Convert.ToString(Rs.Fields("Modelo").Value)) & "', '" & SqlTexto(Convert.ToString(Rs.Fields("Color").Value)) & "', '" & _
                                           SqlTexto(Convert.ToString(Rs.Fields("Linea").Value)) & "', '" & SqlTexto(Convert.ToString(Rs.Fields("SUB_Linea").Value)) & "', '" & _
                                           SqlTexto(Convert.ToString(Rs.Fields("clase").Value)) & "', '" & SqlTexto(Convert.ToString(Rs.Fields("Tipo_Visi").Value)) & "', '" & _
                                           innCod_Usu & "', '" & Nothing & "')")

                                    ' The stock read from this same PRODUCTO row plus the line
                                    ' quantity; for example 10 + 3 stores 13.
                                    Can_Exis = Rs.Fields("CAN_EXIS").Value + xCantidad
                                    Cn.Execute("Update PRODUCTO set Can_Exis = '" & Can_Exis & "' where Cod_arti = '" & SqlTexto(xCodArti) & "'")
                                End If
                            End If
                            Rs.Close()
                            'ACTUALIZA DEPÓSITO - BODEGA
                            Rs.Open("Select *From DEPOSITOS Where Cod_arti = '" & SqlTexto(xCodArti) & "' AND COD_ALMACEN = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                            If Not Rs.EOF Then
                                ' The warehouse stock drops by the same quantity; for example 8 −
                                ' 3 stores 5. xCantidad is reused here to hold the new stock.
                                xCantidad = Rs.Fields("CAN_EXIS").Value - xCantidad
                                Cn.Execute("Update DEPOSITOS SET CAN_EXIS = '" & xCantidad & "', FEC_MOD = '" & Today & "' Where Cod_arti = '" & SqlTexto(xCodArti) & "' AND COD_ALMACEN = '" & SqlTexto(txtCodOpcMot.Text) & "'")
                            End If
                            Rs.Close()
                            ' Set for every row with a code, even one whose article was not found
                            ' in PRODUCTO.
                            Ok = True
                        End If
                    Next
                    If Ok = True Then
                        Cn.Execute("INSERT INTO AUDITORIA " & "(PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) " & "VALUES ('" & Me.Text & "','" & "REGISTRO NUEVO" & "','" & SqlTexto(Me.txtCodOpcMot.Text) & "-" & SqlTexto(Me.txtDescripcion.Text) & "','" & _
                        SqlTexto(Me.txtDocumen.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & _
                        TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & SqlTexto(Convert.ToString(innNom_Usu)) & "')")

                        ' The header is written after its details. It uses the same fixed motive
                        ' BusSalida searches for, and OBS2 holds the warehouse description that
                        ' BusSalida later uses to recover the code.
                        Cn.Execute("Insert into Salida(Cod_Suc,Nro_Suc,Nro_Doc,Motivo,Nro_ref,Fec_Doc,Fec_Anu,obs1,OBS2,clave,status,fechreg,tipo_suc,nom_clie,cod_emp) values ('" & _
                                       innCod_Suc & "', '" & xNro_Suc & "', '" & SqlTexto(txtDocumen.Text) & "', '" & 98 & "', '" & Nothing & "', '" & _
                                       Today & "', '" & Nothing & "', 'Reposición al Inventario', '" & SqlTexto(txtDescripcion.Text) & "', '" & _
                                       SqlTexto(txtCodOpcMot.Text) & "', '" & Nothing & "', '" & Nothing & "', '" & "N" & "', '" & Nothing & "', '" & innCod_Usu & "')")
                        ' Stores the saved number as the last used one for this branch, so Limpiar
                        ' proposes the next number.
                        Cn.Execute("Update Control set Nro_Sal = '" & SqlTexto(txtDocumen.Text) & "' Where Cod_Suc = '" & innCod_Suc & "'")
                        ' The commit happens before printing and clearing, and EnTrans is reset,
                        ' so an error in xPrinter or Limpiar cannot roll back the saved document.
                        Cn.CommitTrans()
                        EnTrans = False
                        xPrinter()
                        Limpiar()
                    Else
                        ' When no row had a code, nothing was written, and this commit only ends
                        ' the empty transaction.
                        Cn.CommitTrans()
                        EnTrans = False
                    End If
                End If
            End If
        Catch ex As Exception
            ' Closes Rs if an error left it open, so the next Open on the shared recordset does
            ' not fail.
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then
                Rs.Close()
            End If
            If EnTrans = True Then
                Cn.RollbackTrans()
            End If
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Shows a required-field error icon on the document box when it is empty and clears the icon
    ''' otherwise.
    ''' </summary>
    Private Sub txtDocumen_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDocumen.Validated
        Try
            Dim texto As Windows.Forms.TextBox = sender
            If texto.Text.Length > 0 Then
                Me.erroricono.SetError(sender, "")
            Else
                Me.erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Enter with an empty warehouse code opens the warehouse lookup as a modal dialog; with a
    ''' code, it looks up the description directly.
    ''' </summary>
    Private Sub txtCodOpcMot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodOpcMot.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            FormAct = 37
            If txtCodOpcMot.Text = Nothing Then
                frmConsDepositosInv.ShowDialog()
            Else
                BusDeposito()
            End If
        End If
        func.enter(e)
    End Sub

    ''' <summary>
    ''' Same required-field icon handling as for the document box, applied to the warehouse code.
    ''' </summary>
    Private Sub txtCodOpcMot_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodOpcMot.Validated
        Try
            Dim texto As Windows.Forms.TextBox = sender
            If texto.Text.Length > 0 Then
                Me.erroricono.SetError(sender, "")
            Else
                Me.erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Works as a one-shot trigger: it acts only on becoming checked, then unchecks itself. The
    ''' second CheckedChanged event this raises leaves at the first line.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = False Then Exit Sub
        BusDeposito()
        RadioButton1.Checked = False
    End Sub

    ''' <summary>
    ''' Prints with whatever values are currently in the header fields.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        xPrinter()
    End Sub

    Private Sub txtCodOpcMot_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodOpcMot.TextChanged

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal; for example
    ''' O'Neil becomes O''Neil. Nothing is returned as Nothing, which concatenates as an empty
    ''' string.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        If valor Is Nothing Then
            Return Nothing
        End If
        Return valor.Replace("'", "''")
    End Function
End Class
