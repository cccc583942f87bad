' Loads a saved workshop quote into the header controls and item grid, opens the inventory lookup
' for new items, passes the shown totals to the print report, refreshes the next quote number and
' maps function keys to these actions. Each query opens the shared ADODB recordset Rs on
' connection Cn and closes it before the next Open, because a recordset cannot be reopened while
' it is still open. BusPresu and the Load handler write shared variables such as xUlt_Presu,
' xCodVended and xCodDivisa, which PrintPresu later reads. Grid columns are fixed by position: 0
' code, 2 description, 3 quantity, 4 price, 5 tax flag, 6 discount, 7 net price, 8 tax rate, 9
' product type.
Imports ADODB

Partial Public Class frmpresupuestoTaller
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs three queries in order: the SUPRE header for the number typed in txtPresu, then its
    ''' SUPRE_1 lines, then the salesperson in Empl for the COD_EMP read from the header, with
    ''' totals recalculated between the last two. The lines are added after any rows already in the
    ''' grid.
    ''' </summary>
    Public Sub BusPresu()

        DataGridView1.Focus()
        ' Selects the first cell when the grid has rows but no current cell.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
        Dim vCELL As DataGridViewCell = DataGridView1.CurrentCell
        Dim colI As Integer = vCELL.ColumnIndex
        Dim rowI As Integer = vCELL.RowIndex
        Try
            With Rs
                ' Doubling apostrophes keeps the typed quote number inside the SQL string literal.
                .Open("SELECT *FROM SUPRE WHERE NRO_PRE = '" & Replace(txtPresu.Text, "'", "''") & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("NRO_PRE").Value) Then xUlt_Presu = .Fields("NRO_PRE").Value
                    ' A null field sets the variable to Nothing so a value from a previously
                    ' loaded quote does not stay behind.
                    If Not IsDBNull(.Fields("T_CLIENTE").Value) Then xTpoClie = .Fields("T_CLIENTE").Value Else xTpoClie = Nothing
                    If Not IsDBNull(.Fields("CEDULA").Value) Then xRifClie = .Fields("CEDULA").Value Else xRifClie = Nothing
                    If Not IsDBNull(.Fields("COD_EMP").Value) Then xCodVended = .Fields("COD_EMP").Value Else xCodVended = Nothing
                    If Not IsDBNull(.Fields("TALLER").Value) Then txtCodPlaca.Text = .Fields("TALLER").Value Else txtCodPlaca.Text = Nothing

                    ' Only the codes N and J change the combo; any other code leaves its text as
                    ' it was.
                    If xTpoClie = "N" Then cmdTpoCliente.Text = "Natural" Else If xTpoClie = "J" Then cmdTpoCliente.Text = "Jurídico"
                    If Not IsDBNull(.Fields("NOM_CLIE").Value) Then lblCliente.Text = xRifClie & " " & .Fields("NOM_CLIE").Value
                    If Not IsDBNull(.Fields("DIRECCION").Value) Then txtDireccion.Text = .Fields("DIRECCION").Value
                    If Not IsDBNull(.Fields("TELEFONO").Value) Then txtTelefono.Text = .Fields("TELEFONO").Value

                    ' Left-pads the number with zeros to 12 characters, e.g. "457" has length 3
                    ' and becomes "000000000457"; a length of 0 or above 12 leaves the label
                    ' unchanged.
                    If Len(xUlt_Presu) = 12 Then lblUlt_Presu.Text = xUlt_Presu
                    If Len(xUlt_Presu) = 11 Then lblUlt_Presu.Text = "0" & xUlt_Presu
                    If Len(xUlt_Presu) = 10 Then lblUlt_Presu.Text = "00" & xUlt_Presu
                    If Len(xUlt_Presu) = 9 Then lblUlt_Presu.Text = "000" & xUlt_Presu
                    If Len(xUlt_Presu) = 8 Then lblUlt_Presu.Text = "0000" & xUlt_Presu
                    If Len(xUlt_Presu) = 7 Then lblUlt_Presu.Text = "00000" & xUlt_Presu
                    If Len(xUlt_Presu) = 6 Then lblUlt_Presu.Text = "000000" & xUlt_Presu
                    If Len(xUlt_Presu) = 5 Then lblUlt_Presu.Text = "0000000" & xUlt_Presu
                    If Len(xUlt_Presu) = 4 Then lblUlt_Presu.Text = "00000000" & xUlt_Presu
                    If Len(xUlt_Presu) = 3 Then lblUlt_Presu.Text = "000000000" & xUlt_Presu
                    If Len(xUlt_Presu) = 2 Then lblUlt_Presu.Text = "0000000000" & xUlt_Presu
                    If Len(xUlt_Presu) = 1 Then lblUlt_Presu.Text = "00000000000" & xUlt_Presu
                Else
                    ' When the header is not found, the customer type falls back to N and the line
                    ' and salesperson queries still run.
                    If .EOF Then
                        MsgBox("Presupuesto no existe", MsgBoxStyle.Information)
                        xTpoClie = "N"
                    End If
                End If
                .Close()
            End With
            With Rs
                .Open("SELECT *FROM SUPRE_1 WHERE NRO_PRE = '" & Replace(txtPresu.Text, "'", "''") & "'", Cn)
                Dim nw As Integer
                While .EOF = False
                    ' Rows.Add(1) appends one row and returns its index, which the following lines
                    ' use to fill that row.
                    nw = DataGridView1.Rows.Add(1)
                    If Not IsDBNull(.Fields("COD_ARTI").Value) Then DataGridView1.Rows(nw).Cells(0).Value = .Fields("COD_ARTI").Value Else DataGridView1.Rows(nw).Cells(0).Value = Nothing
                    If Not IsDBNull(.Fields("DES_ARTI").Value) Then DataGridView1.Rows(nw).Cells(2).Value = .Fields("DES_ARTI").Value Else DataGridView1.Rows(nw).Cells(2).Value = Nothing
                    If Not IsDBNull(.Fields("CAN_ARTI").Value) Then DataGridView1.Rows(nw).Cells(3).Value = .Fields("CAN_ARTI").Value Else DataGridView1.Rows(nw).Cells(3).Value = Nothing
                    If Not IsDBNull(.Fields("PRE_ARTI").Value) Then DataGridView1.Rows(nw).Cells(4).Value = .Fields("PRE_ARTI").Value Else DataGridView1.Rows(nw).Cells(4).Value = Nothing
                    ' Column 5 is "E" when P_IMPUESTO is null or 0 and column 8 stays empty;
                    ' otherwise the next line sets "G" and copies the rate, e.g. 16 gives "G" with
                    ' 16 in column 8.
                    If IsDBNull(.Fields("P_IMPUESTO").Value) OrElse .Fields("P_IMPUESTO").Value = 0 Then DataGridView1.Rows(nw).Cells(5).Value = "E"
                    If Not IsDBNull(.Fields("P_IMPUESTO").Value) AndAlso Not .Fields("P_IMPUESTO").Value = 0 Then DataGridView1.Rows(nw).Cells(5).Value = "G" : DataGridView1.Rows(nw).Cells(8).Value = .Fields("P_IMPUESTO").Value
                    If Not IsDBNull(.Fields("P_DESC").Value) Then DataGridView1.Rows(nw).Cells(6).Value = .Fields("P_DESC").Value Else DataGridView1.Rows(nw).Cells(6).Value = Nothing
                    If Not IsDBNull(.Fields("PVP_NETO").Value) Then DataGridView1.Rows(nw).Cells(7).Value = .Fields("PVP_NETO").Value Else DataGridView1.Rows(nw).Cells(7).Value = Nothing
                    If Not IsDBNull(.Fields("TIPO_PRO").Value) Then DataGridView1.Rows(nw).Cells(9).Value = .Fields("TIPO_PRO").Value Else DataGridView1.Rows(nw).Cells(9).Value = Nothing
                    .MoveNext()
                End While
                .Close()
            End With
            ' Runs after every line is in the grid so the totals include all of them.
            CalTotaliza()
            With Rs
                .Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodVended, "'", "''") & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("COD_EMP").Value) Then xCodVended = .Fields("COD_EMP").Value Else xCodVended = Nothing
                    If Not IsDBNull(.Fields("NOMBRE").Value) Then xNomVended = .Fields("NOMBRE").Value Else xNomVended = Nothing
                    ' Uses the same "code-name" text as the items the Load handler puts in this
                    ' combo.
                    cmdVendedor.Text = xCodVended & "-" & xNomVended
                End If
                .Close()
            End With
        Catch ex As Exception
            ' Closes Rs if the error left it open, so the next Open on the shared recordset does
            ' not fail.
            If Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Appends a blank row to the grid, moves focus back to column 0 of the row that was current,
    ''' sets FormAct to 1 and opens frmconsultaInv without waiting for it to close.
    ''' </summary>
    Public Sub BusInv()


        Try
            DataGridView1.Focus()
            Dim vGrid As DataGridViewCell = DataGridView1.CurrentCell
            Dim colI As Integer = vGrid.ColumnIndex
            Dim rowI As Integer = vGrid.RowIndex
            ' rowI still holds the row that was current before this row was added.
            DataGridView1.Rows.Add(1)

            FormAct = 1


            vGrid = DataGridView1.Rows(rowI).Cells(0)
            DataGridView1.CurrentCell = vGrid
            DataGridView1.Focus()
            frmconsultaInv.Show()


        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the quote number, salesperson, currency and the totals exactly as shown in the text
    ''' boxes into rpPresupuesto, then shows it modally; the tax type is always sent as "G".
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
            .txtPlaca.Text = txtCodPlaca.Text

            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' If the number in xUlt_Presu already exists in SUPRE, replaces it with the branch's ULT_PRESU
    ''' from CONTROL plus one and shows it padded to 12 digits, e.g. 41 becomes 42 and
    ''' "000000000042". A null ULT_PRESU gives 0. If the number is not in SUPRE, nothing changes.
    ''' </summary>
    Public Sub ValidUltPresu()

        Try
            With Rs
                .Open("Select *from SUPRE WHERE NRO_PRE = '" & xUlt_Presu & "'")

                If Not .EOF Then


                    ' A second recordset, Rc, is needed because Rs is still open at this point.
                    With Rc
                        .Open("SELECT *FROM CONTROL WHERE COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'", Cn)
                        If Not .EOF Then

                            If Not IsDBNull(.Fields("ULT_PRESU").Value) Then

                                xUlt_Presu = .Fields("ULT_PRESU").Value + 1
                            Else
                                xUlt_Presu = 0
                            End If

                            If Len(xUlt_Presu) = 12 Then lblUlt_Presu.Text = xUlt_Presu
                            If Len(xUlt_Presu) = 11 Then lblUlt_Presu.Text = "0" & xUlt_Presu
                            If Len(xUlt_Presu) = 10 Then lblUlt_Presu.Text = "00" & xUlt_Presu
                            If Len(xUlt_Presu) = 9 Then lblUlt_Presu.Text = "000" & xUlt_Presu
                            If Len(xUlt_Presu) = 8 Then lblUlt_Presu.Text = "0000" & xUlt_Presu
                            If Len(xUlt_Presu) = 7 Then lblUlt_Presu.Text = "00000" & xUlt_Presu
                            If Len(xUlt_Presu) = 6 Then lblUlt_Presu.Text = "000000" & xUlt_Presu
                            If Len(xUlt_Presu) = 5 Then lblUlt_Presu.Text = "0000000" & xUlt_Presu
                            If Len(xUlt_Presu) = 4 Then lblUlt_Presu.Text = "00000000" & xUlt_Presu
                            If Len(xUlt_Presu) = 3 Then lblUlt_Presu.Text = "000000000" & xUlt_Presu
                            If Len(xUlt_Presu) = 2 Then lblUlt_Presu.Text = "0000000000" & xUlt_Presu
                            If Len(xUlt_Presu) = 1 Then lblUlt_Presu.Text = "00000000000" & xUlt_Presu

                        End If
                        .Close()
                    End With
                End If

                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub frmpresupuesto_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    ''' <summary>
    ''' Dispatches keys: Escape closes the form, F2 and F3 open the customer dialogs, F8 and F4 show
    ''' the name-search and quote-search panels, F6 adds an item, F12 refreshes, and Delete removes
    ''' a row. Any exception is caught and ignored without a message.
    ''' </summary>
    Private Sub frmpresupuesto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Try
            If e.KeyCode = Keys.Escape Then 'salir


                Me.Close()

            ElseIf e.KeyCode = Keys.F2 Then 'ADD CLIENTE
                ' FormAct is set to 1 before each dialog opens here and in BusInv.
                FormAct = 1

                frmAddCliente.ShowDialog()

            ElseIf e.KeyCode = Keys.F3 Then 'SELECT CLIENTE
                FormAct = 1
                With frmConsultaCliente
                    .TextBox1.Focus()
                    .ShowDialog()

                End With

            ElseIf e.KeyCode = Keys.F8 Then ' BUSCAR CLIENTE POR NOMBRE
                Panel5.Visible = True
                Panel5.Left = 704
                Panel5.Top = 35
                txtClave.Focus()
            ElseIf e.KeyCode = Keys.F4 Then 'BUSCAR PRESU
                ' xBusPreDB is set before the quote-search panel is shown.
                xBusPreDB = True
                Panel6.Visible = True
                Panel6.Left = 336
                Panel6.Top = 3
                txtPresu.Focus()
            ElseIf e.KeyCode = Keys.F6 Then 'ADD ITEMS 
                BusInv()
            ElseIf e.KeyCode = Keys.F12 Then 'ACTUALIZA GRID
                Actializa()

            ElseIf e.KeyCode = Keys.Delete AndAlso Not DataGridView1.IsCurrentCellInEditMode Then

                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                CalTotaliza()

            End If


        Catch ex As Exception

        End Try


    End Sub

    Private Sub frmpresupuestoTaller_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection must exist before the queries below open Rs on Cn.
        ConectADO()

        Dim Width, Height As Integer
        Width = Screen.PrimaryScreen.Bounds.Width
        Height = Screen.PrimaryScreen.Bounds.Height
        Me.Size = New System.Drawing.Size(Width, Height)
        Limpiar()
        Try

            With Rs
                ' Fills the salesperson combo with active employees except code '00003'; after the
                ' loop xCodVended and xNomVended hold the last employee read.
                .Open("Select *from EMPL where STATUS = 'A' and cod_emp <> '00003'", Cn)
                While .EOF = False
                    'Extraemos los datos del Recordset y se los asignamos a las variables
                    'asociando el nombre de los campos de la tabla con el nombre del campo en el VB
                    If Not IsDBNull(.Fields("COD_EMP").Value) Then xCodVended = .Fields("COD_EMP").Value Else xCodVended = Nothing

                    If Not IsDBNull(.Fields("NOMBRE").Value) Then xNomVended = .Fields("NOMBRE").Value Else xNomVended = Nothing

                    cmdVendedor.Items.Add(xCodVended & "-" & xNomVended)
                    .MoveNext()
                End While
                .Close()
            End With

            cmdTpoCliente.Items.Add("Natural")
            cmdTpoCliente.Items.Add("Jurídico")

            With Rs
                .Open("Select *from SUMON", Cn)
                While .EOF = False
                    cmbMoneda.Items.Add(.Fields("TIP_MONEDA").Value)

                    ' When sPVP_MonEXT is "x", the currency whose MONEDA_PREDO is not null is
                    ' selected; otherwise the currency whose MONEDA_LOCAL is not null. If several
                    ' rows qualify, the last one read wins. xTasaVigen is reset to 0 before
                    ' Mostrar_Tasa runs after the loop.
                    If sPVP_MonEXT = "x" Then 'precio en moneda EXTRANGERA
                        If Not IsDBNull(.Fields("MONEDA_PREDO").Value) Then

                            cmbMoneda.Text = .Fields("TIP_MONEDA").Value
                            xCodDivisa = .Fields("CODIGO").Value : xSimbolo = .Fields("SIMBOLO").Value
                            xTasaVigen = 0
                        End If
                    Else
                        If Not IsDBNull(.Fields("MONEDA_LOCAL").Value) Then
                            cmbMoneda.Text = .Fields("TIP_MONEDA").Value
                            xCodDivisa = .Fields("CODIGO").Value : xTipoMenda = .Fields("MONEDA_LOCAL").Value : xSimbolo = .Fields("SIMBOLO").Value
                            xTasaVigen = 0
                        End If
                    End If
                    .MoveNext()
                End While
                .Close()
            End With
            Mostrar_Tasa()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Column 0, the item code, is edited in upper case. The grid reuses its editing control
    ''' between cells, so the Else branch must reset the casing to Normal for the other columns. The
    ''' cast requires the editing control to be a TextBox.
    ''' </summary>
    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing

        Dim auto As TextBox = CType(e.Control, TextBox)
        If DataGridView1.CurrentCellAddress.X = 0 Then
            auto.CharacterCasing = CharacterCasing.Upper
        Else
            auto.CharacterCasing = CharacterCasing.Normal
        End If
        auto = Nothing
    End Sub


End Class
