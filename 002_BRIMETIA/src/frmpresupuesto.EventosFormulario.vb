' Budget (presupuesto) form logic: loading sellers and currencies on startup, dispatching function
' keys to lookups and panels, adding product rows, showing the next budget number and printing the
' budget. Keyboard handling drives the other routines, for example F6 runs BusInv and Delete
' removes a row and re-totals. BusInv and the F2/F3 keys set FormAct to 1 before opening another
' form, so that form can tell this one called it. Database work runs on Rs, Rc and Cn, which must
' be open and closed in turn, and Cn must be set up by ConectADO before any query.
Imports TfhkaNet.IF.VB
Imports System.IO.Ports
Partial Public Class frmpresupuesto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends a blank product row and opens the inventory lookup, leaving column 0 of the
    ''' previously current row selected. With an empty grid and no current cell, reading
    ''' Sel.ColumnIndex throws, and the catch shows the error text.
    ''' </summary>
    Public Sub BusInv()
        Try
            'cambiar elfocus a la columna 0 para qu lo tome la seleccion de la celda
            DataGridView1.Focus()
            ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
            If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
            'desviar el programa a la grilla de productos
            Dim row As Integer
            Dim col As Integer
            ' The current position is captured before Rows.Add, so the lookup targets the row that
            ' was current, not the new one.
            Dim Sel As DataGridViewCell = Me.DataGridView1.CurrentCell
            col = Sel.ColumnIndex
            row = Sel.RowIndex
            DataGridView1.Rows.Add(1)
            'el Formact = 1  significa que la llamada proviene de este formulario
            FormAct = 1
            ' Column 0 is the product-code column that the lookup fills; see the uppercase rule in
            ' EditingControlShowing.
            Sel = Me.DataGridView1.Rows(row).Cells(0)
            Me.DataGridView1.CurrentCell = Sel
            'cambiar el focus
            DataGridView1.Focus()
            frmconsultaInv.Show()
        Catch ex As Exception
            ' Err.Description carries the same message as ex here.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the budget number, seller, currency and the totals shown on this form into the report
    ''' form and shows it modally, so the code waits until the report is closed. The tax type is
    ''' always sent as "G".
    ''' </summary>
    Public Sub PrintPresu()
        With rpPresupuesto
            .txtNroPresu.Text = xUlt_Presu
            .txtCodEmp.Text = xCodVended
            .txtCodMoneda.Text = xCodDivisa
            .txtTpo_Imp.Text = "G"
            .txtDscto.Text = txtDescuento.Text
            .txtExen.Text = txtExento.Text
            .txtGrab.Text = txtGravable.Text
            .txtImpu.Text = txtImpuesto.Text
            .txtTotal.Text = txtTotal.Text
            .txttaller.Text = sTaller
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Runs only when the current xUlt_Presu already exists in SUPRE. It then takes ULT_PRESU from
    ''' this branch's CONTROL row plus one, or 0 when that field is null, and shows it as a 12-digit
    ''' number padded with leading zeros. For example, a stored value of 44 gives 45, shown as
    ''' "000000000045".
    ''' </summary>
    Public Sub ValidUltPresu()
        Try
            With Rs
                .Open("Select *from SUPRE WHERE NRO_PRE = '" & xUlt_Presu & "'")
                If .EOF = False Then
                    With Rc
                        Dim cmdControl As New ADODB.Command
                        cmdControl.ActiveConnection = Cn
                        cmdControl.CommandText = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
                        ' A null branch code is passed as an empty string, so the query still runs
                        ' and simply matches no branch.
                        cmdControl.Parameters.Append(cmdControl.CreateParameter("COD_SUC", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, If(innCod_Suc, "")))
                        .Open(cmdControl)
                        If .EOF = False Then
                            If IsDBNull(.Fields("ULT_PRESU").Value) = False Then
                                xUlt_Presu = .Fields("ULT_PRESU").Value + 1
                            Else : xUlt_Presu = 0
                            End If
                            ' Each line handles exactly one length, so a number longer than 12
                            ' digits leaves the label unchanged.
                            If Len(CStr(xUlt_Presu)) = 12 Then lblUlt_Presu.Text = xUlt_Presu
                            If Len(CStr(xUlt_Presu)) = 11 Then lblUlt_Presu.Text = "0" & xUlt_Presu
                            If Len(CStr(xUlt_Presu)) = 10 Then lblUlt_Presu.Text = "00" & xUlt_Presu
                            If Len(CStr(xUlt_Presu)) = 9 Then lblUlt_Presu.Text = "000" & xUlt_Presu
                            If Len(CStr(xUlt_Presu)) = 8 Then lblUlt_Presu.Text = "0000" & xUlt_Presu
                            If Len(CStr(xUlt_Presu)) = 7 Then lblUlt_Presu.Text = "00000" & xUlt_Presu
                            If Len(CStr(xUlt_Presu)) = 6 Then lblUlt_Presu.Text = "000000" & xUlt_Presu
                            If Len(CStr(xUlt_Presu)) = 5 Then lblUlt_Presu.Text = "0000000" & xUlt_Presu
                            If Len(CStr(xUlt_Presu)) = 4 Then lblUlt_Presu.Text = "00000000" & xUlt_Presu
                            If Len(CStr(xUlt_Presu)) = 3 Then lblUlt_Presu.Text = "000000000" & xUlt_Presu
                            If Len(CStr(xUlt_Presu)) = 2 Then lblUlt_Presu.Text = "0000000000" & xUlt_Presu
                            If Len(CStr(xUlt_Presu)) = 1 Then lblUlt_Presu.Text = "00000000000" & xUlt_Presu
                        End If
                        ' Rc is closed inside the EOF branch so it can be reopened on the next
                        ' call; Rs is closed after it in the same order.
                        .Close()
                    End With
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmpresupuesto_FormClosed(ByVal sender As Object, _
  ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    ''' <summary>
    ''' Key dispatcher for the whole form. Each branch tests one key, so one key press triggers at
    ''' most one action. Any exception is swallowed without a message.
    ''' </summary>
    Private Sub frmpresupuesto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            Else
                If e.KeyCode = Keys.F2 Then
                    FormAct = 1
                    frmAddCliente.ShowDialog()
                Else
                    If e.KeyCode = Keys.F3 Then
                        'consulta
                        FormAct = 1
                        With frmConsultaCliente
                            .TextBox1.Focus()
                            .ShowDialog()
                        End With
                    Else
                        If e.KeyCode = Keys.F8 Then
                            'clave de seguridad
                            Panel5.Visible = True
                            ' F8 and F4 show floating panels at fixed screen coordinates and move
                            ' focus into their text box so typing starts at once.
                            Panel5.Left = 704
                            Panel5.Top = 35
                            txtClave.Focus()
                        Else
                            If e.KeyCode = Keys.F4 Then
                                ' xBusPreDB marks that the next budget search comes from the F4
                                ' panel.
                                xBusPreDB = True
                                Panel6.Visible = True
                                Panel6.Left = 336
                                Panel6.Top = 3
                                txtPresu.Focus()
                            Else
                                If e.KeyCode = Keys.F6 Then
                                    BusInv()
                                Else
                                    If e.KeyCode = Keys.F12 Then
                                        Actializa()
                                    Else
                                        ' Delete removes a row only while no cell is being edited;
                                        ' otherwise the key still edits the cell text. Totals are
                                        ' then recalculated to match the remaining rows.
                                        If e.KeyCode = Keys.Delete AndAlso Not DataGridView1.IsCurrentCellInEditMode Then
                                            DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                                            CalTotaliza()
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' ConectADO must run first because every query below goes through Cn. The form is then sized
    ''' to the whole primary screen and cleared with Limpiar.
    ''' </summary>
    Private Sub frmpresupuesto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Dim screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height
        Me.Size = New Size(screenWidth, screenHeight)
        Limpiar()

        Try
            With Rs
                ' Fills the seller list with "code-name" entries for active employees, leaving out
                ' code 00003. When the loop ends, xCodVended and xNomVended hold the last row
                ' read, and a null field becomes Nothing.
                .Open("Select *from EMPL where STATUS = 'A' and cod_emp <> '00003'", Cn)
                Do While .EOF = False
                    If IsDBNull(.Fields("COD_EMP").Value) = False Then
                        xCodVended = .Fields("COD_EMP").Value
                    Else : xCodVended = Nothing
                    End If
                    If IsDBNull(.Fields("NOMBRE").Value) = False Then
                        xNomVended = .Fields("NOMBRE").Value
                    Else : xNomVended = Nothing
                    End If
                    cmdVendedor.Items.Add(xCodVended & "-" & xNomVended)
                    .MoveNext()
                Loop
                .Close()
            End With

            cmdTpoCliente.Items.Add("Natural")
            cmdTpoCliente.Items.Add("Jurídico")

            With Rs
                ' Every currency is listed. The default is the row with non-null MONEDA_PREDO when
                ' sPVP_MonEXT is "x", and otherwise the row with non-null MONEDA_LOCAL. If several
                ' rows qualify, the last one read wins.
                .Open("Select *from SUMON", Cn)
                Do While .EOF = False
                    cmbMoneda.Items.Add(.Fields("TIP_MONEDA").Value)
                    If sPVP_MonEXT = "x" Then
                        If IsDBNull(.Fields("MONEDA_PREDO").Value) = False Then
                            cmbMoneda.Text = .Fields("TIP_MONEDA").Value
                            xCodDivisa = .Fields("CODIGO").Value
                            xSimbolo = .Fields("SIMBOLO").Value
                            ' The rate is reset to 0 in both branches before Mostrar_Tasa runs for
                            ' the chosen currency.
                            xTasaVigen = 0
                        End If
                    Else
                        If IsDBNull(.Fields("MONEDA_LOCAL").Value) = False Then
                            cmbMoneda.Text = .Fields("TIP_MONEDA").Value
                            xCodDivisa = .Fields("CODIGO").Value
                            xTipoMenda = .Fields("MONEDA_LOCAL").Value
                            xSimbolo = .Fields("SIMBOLO").Value
                            xTasaVigen = 0
                        End If
                    End If

                    .MoveNext()
                Loop
                .Close()
            End With
            Mostrar_Tasa()


        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' The grid can reuse one text editing control for several cells, so casing is set on every
    ''' edit: uppercase for column 0 codes and normal for all other columns.
    ''' </summary>
    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim txtControl As TextBox = e.Control
        If Me.DataGridView1.CurrentCellAddress.X = 0 Then
            txtControl.CharacterCasing = CharacterCasing.Upper
        Else
            txtControl.CharacterCasing = CharacterCasing.Normal
        End If
    End Sub
End Class
