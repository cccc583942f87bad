' Maintains bank accounts and their cheque lists through SQL tables: SUCTA holds the account
' header, SUCTA_1 its cheques, SUBAN the bank and GEMPRESA the owners. Loading the form opens the
' connection and runs Limpiar, which proposes the next free code. Entering or picking a code runs
' BusCtaBanco, which fills the fields and the grid. Enter in the grid checks each new cheque in
' ProcessCmdKey, btGuarda inserts or updates according to whether the code exists, and Panel5 with
' Button1 annuls the account. Every query reuses Rs, Rc, Rx and Cn and the owner code xCod_Tit, so
' each query is closed before the next one opens on the same name.
Imports ADODB
Imports System.ComponentModel

Public Class frmActCuentasBancarias

    ''' <summary>
    ''' Loads the account whose code is in txtCodigo into the header fields, the grid and the
    ''' Anulada/Activa label. Save and annul later rely on the state this leaves: the locked code
    ''' field and Label25's text.
    ''' </summary>
    Sub BusCtaBanco()
        Try
            DataGridView1.Focus()
            Dim est As String = Nothing, Ind As Integer
            Dim MyCell As DataGridViewCell = DataGridView1.CurrentCell
            ' The grid is emptied first so reloading an account replaces its cheques instead of
            ' appending to them.
            DataGridView1.Rows.Clear()

            ' Pads the code to five characters. Each test sees the already padded text, so only
            ' one fires: "7" becomes "00007", and then its length of 5 skips the rest. Codes of
            ' five or more characters are left as they are.
            If Len(txtCodigo.Text) = 1 Then txtCodigo.Text = "0000" & txtCodigo.Text
            If Len(txtCodigo.Text) = 2 Then txtCodigo.Text = "000" & txtCodigo.Text
            If Len(txtCodigo.Text) = 3 Then txtCodigo.Text = "00" & txtCodigo.Text
            If Len(txtCodigo.Text) = 4 Then txtCodigo.Text = "0" & txtCodigo.Text

            ' Rs is closed before the cheque query reopens it further down. Lookups that run while
            ' it is still open use Rc.
            Rs.Open("Select *FROM SUCTA Where COD_CTA = '" & SqlTexto(txtCodigo.Text) & "'", Cn)
            If Not Rs.EOF Then
                ' A found code is locked so that a later save takes the update branch. An unknown
                ' code stays editable, and saving it becomes an insert.
                txtCodigo.Enabled = False
                txtCodigo.Text = Rs.Fields("COD_CTA").Value
                txtCodbanco.Text = Rs.Fields("Cod_Banc").Value
                Rc.Open("Select *FROM SUBAN Where COD_BANC = '" & SqlTexto(txtCodbanco.Text) & "'", Cn)
                If Not Rc.EOF Then txtBanco.Text = Rc.Fields("NOM_BANC").Value
                Rc.Close()
                txtCuentaBan.Text = Rs.Fields("NRO_CTA").Value
                ' The owner code kept here is what btGuarda later writes as COD_EMP.
                xCod_Tit = Rs.Fields("Cod_Emp").Value
                Rc.Open("Select *FROM GEMPRESA Where COD_EMP = '" & SqlTexto(xCod_Tit) & "'", Cn)
                If Not Rc.EOF Then
                    cmbTitular.Text = Rc.Fields("Nom_Emp").Value
                End If
                Rc.Close()
                ' Both balances are shown with two decimals, for example 1500 becomes 1,500.00,
                ' with separators taken from the regional settings.
                txtSalIni.Text = FormatNumber(Rs.Fields("SAl_Ini").Value, 2)
                txtSalFin.Text = FormatNumber(Rs.Fields("SAl_Fin").Value, 2)
                Label25.Visible = True
                ' est stays Nothing when the code is not found or Status is null, so the label
                ' below reads "Activa". Label25 is only made visible when the account exists.
                If Not IsDBNull(Rs.Fields("Status").Value) Then est = Rs.Fields("Status").Value 'Estado de la cuenta
            Else
                If Rs.EOF Then
                    txtCodigo.Enabled = True
                End If
            End If
            Rs.Close()

            ' The cheque lines are read even when no header was found. An unknown code normally
            ' yields zero rows and leaves the grid empty.
            Rs.Open("Select *FROM SUCTA_1 Where COD_CTA = '" & SqlTexto(txtCodigo.Text) & "'", Cn)
            While Not Rs.EOF
                ' Rows.Add(1) appends one row and returns its index, which the following lines
                ' fill column by column.
                Ind = DataGridView1.Rows.Add(1)
                DataGridView1.Rows.Item(Ind).Cells(0).Value = Rs.Fields("Nro_Che").Value
                DataGridView1.Rows.Item(Ind).Cells(1).Value = Rs.Fields("ESTADO").Value
                ' Null columns are skipped so those cells stay empty instead of holding DBNull.
                If Not IsDBNull(Rs.Fields("Beneficiario").Value) Then DataGridView1.Rows.Item(Ind).Cells(2).Value = Rs.Fields("Beneficiario").Value
                If Not IsDBNull(Rs.Fields("Fecha").Value) Then DataGridView1.Rows.Item(Ind).Cells(3).Value = Rs.Fields("Fecha").Value
                If Not IsDBNull(Rs.Fields("Monto").Value) Then DataGridView1.Rows.Item(Ind).Cells(4).Value = Rs.Fields("Monto").Value
                Rs.MoveNext()
            End While
            Rs.Close()

            ' Only status "A" counts as annulled. btGuarda and Button1 test Label25.Text against
            ' "Anulada" rather than rereading the database.
            If est = "A" Then
                Label25.Text = "Anulada"
            Else
                Label25.Text = "Activa"
            End If

        Catch ex As Exception
            ' Whichever of Rs or Rc is still open is closed so the next call can reopen it. Rx is
            ' not touched here.
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            If Rc.State = ObjectStateEnum.adStateOpen Then Rc.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form for a new account. It clears every field, reloads the owner list, preselects
    ''' the current owner code and proposes the next free account code. Label25 is hidden and its
    ''' text is cleared.
    ''' </summary>
    Public Sub Limpiar()

        Label25.Visible = False
        Label25.Text = Nothing
        ' Any change to RadioButton1 runs its handler, which reloads through BusCtaBanco.
        ' Unchecking it here therefore triggers a load when it was checked.
        RadioButton1.Checked = False

        txtCodigo.Enabled = True
        txtCodigo.Text = Nothing
        txtBanco.Text = Nothing
        txtCodbanco.Text = Nothing
        txtCuentaBan.Text = Nothing
        txtSalIni.Text = Nothing
        txtSalFin.Text = Nothing
        ' The owner list is cleared before being reloaded, so repeated resets do not duplicate the
        ' names.
        cmbTitular.Items.Clear()
        cmbTitular.Text = Nothing
        DataGridView1.Rows.Clear()
        txtBanco.Enabled = False
        lblNroCta.Text = Nothing
        RichTextBox1.Text = Nothing
        Panel5.Visible = False

        btRefresh.Enabled = True
        btGuarda.Enabled = True
        btBuscar.Enabled = True
        btSalir.Enabled = True
        btAnular.Enabled = True

        Try

            ' When no owner has been chosen yet, the owner code "00001" is preselected.
            If xCod_Tit = Nothing Then xCod_Tit = "00001"

            ' The combo holds names only, in code order. cmbTitular_SelectedIndexChanged recovers
            ' the code by looking the name up again.
            Rs.Open("Select *FROM GEMPRESA order by Cod_EMP asc", Cn)
            While Not Rs.EOF
                cmbTitular.Items.Add(Rs.Fields("Nom_Emp").Value)
                Rs.MoveNext()
            End While
            Rs.Close()
            Rs.Open("SELECT *FROM GEMPRESA WHERE COD_EMP = '" & SqlTexto(xCod_Tit) & "'")
            If Not Rs.EOF Then cmbTitular.Text = Rs.Fields("NOM_EMP").Value
            Rs.Close()

            'Ultimo código mas 1
            Rs.Open("Select *FROM SUCTA order by Cod_CTA DESC", Cn)
            ' An empty SUCTA table starts numbering at 1, which the padding below turns into
            ' "00001".
            If Rs.EOF Then
                txtCodigo.Text = 1
            Else
                ' Descending text order gives the highest code because codes are padded to equal
                ' width. For example "00041" converts to 41, plus 1 gives 42, padded to "00042". A
                ' non-numeric code makes Convert throw, and the catch shows the message.
                If Not Rs.EOF Then txtCodigo.Text = Convert.ToInt32(Rs.Fields("COD_CTA").Value) + 1
            End If
            Rs.Close()

            If Len(txtCodigo.Text) = 1 Then txtCodigo.Text = "0000" & txtCodigo.Text
            If Len(txtCodigo.Text) = 2 Then txtCodigo.Text = "000" & txtCodigo.Text
            If Len(txtCodigo.Text) = 3 Then txtCodigo.Text = "00" & txtCodigo.Text
            If Len(txtCodigo.Text) = 4 Then txtCodigo.Text = "0" & txtCodigo.Text

        Catch ex As Exception
            ' A failed query leaves the form cleared, without the owner list or a proposed code.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmActCuentasBancarias_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmActCuentasBancarias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is opened before Limpiar, because Limpiar queries GEMPRESA and SUCTA at
        ' once.
        ConectADO()
        Limpiar()
        ' Panel5 stays hidden at a fixed spot until btAnular shows it.
        With Panel5
            .Visible = False
            .Top = 100
            .Left = 100
        End With
    End Sub

    ''' <summary>
    ''' Handles Enter inside the grid; other keys, and any key while the grid neither has focus nor
    ''' is editing, go to the base handler. In the last column Enter jumps to column 0 of the next
    ''' row, or back to row 0 from the last row. In column 0 it checks the typed cheque number.
    ''' Returning True marks the key as handled, so the grid does not also apply its own Enter move.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        Dim con As Boolean = False
        Try
            DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect

            If DataGridView1.Focused = False AndAlso DataGridView1.IsCurrentCellInEditMode = False Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            If Not keyData = Keys.Enter Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If

            Dim MyCell As DataGridViewCell = DataGridView1.CurrentCell
            Dim actualColumnIndex As Integer = MyCell.ColumnIndex
            Dim actualRowIndex As Integer = MyCell.RowIndex

            ' With five columns the last index is 4, so Enter in the amount column moves on to the
            ' next row.
            If actualColumnIndex = (DataGridView1.Columns.Count - 1) Then
                If actualRowIndex = (DataGridView1.Rows.Count - 1) Then
                    MyCell = DataGridView1.Rows.Item(0).Cells(0)
                Else
                    MyCell = DataGridView1.Rows.Item(actualRowIndex + 1).Cells(0)
                End If
            ElseIf actualColumnIndex = 0 Then
                'determinamos la próxima columna
                MyCell = DataGridView1.Rows.Item(actualRowIndex).Cells(actualColumnIndex + 1)
                DataGridView1.CurrentCell = MyCell

                Dim cheque As String = Convert.ToString(DataGridView1.Rows.Item(actualRowIndex).Cells(actualColumnIndex).Value)

                ' The first check rejects a number already stored for this account in SUCTA_1.
                Rs.Open("Select *FROM SUCTA_1 Where COD_CTA = '" & SqlTexto(txtCodigo.Text) & "' AND NRO_CHE = '" & SqlTexto(cheque) & "'", Cn)
                If Not Rs.EOF Then
                    con = True
                Else
                    con = False
                End If
                Rs.Close()

                If con = True Then
                    MsgBox("Número de cheque registrado con anterioridad...", MsgBoxStyle.Information)
                    DataGridView1.Rows.Item(actualRowIndex).Cells(0).Value = Nothing
                    DataGridView1.Rows.Item(actualRowIndex).Cells(2).Value = Nothing
                    DataGridView1.Rows.Item(actualRowIndex).Cells(3).Value = Nothing
                    DataGridView1.Rows.Item(actualRowIndex).Cells(4).Value = Nothing
                    MyCell = DataGridView1.Rows.Item(actualRowIndex).Cells(0)
                End If
                ' The number must be exactly 8 characters, so "1234567" is rejected. Only the
                ' length is tested here.
                If Not Len(cheque) = 8 Then
                    MsgBox("Verifique número de cheque, debe ser de 8 dígitos", MsgBoxStyle.Information)
                    DataGridView1.Rows.Item(actualRowIndex).Cells(0).Value = Nothing
                    DataGridView1.Rows.Item(actualRowIndex).Cells(2).Value = Nothing
                    DataGridView1.Rows.Item(actualRowIndex).Cells(3).Value = Nothing
                    DataGridView1.Rows.Item(actualRowIndex).Cells(4).Value = Nothing
                    MyCell = DataGridView1.Rows.Item(actualRowIndex).Cells(0)
                    con = True
                End If

                Dim ChequeFila As String
                ' The row's own cell is blanked so the loop below cannot match the row against
                ' itself. The value is written back only when every check passes, so a rejected
                ' number leaves the cell empty.
                DataGridView1.Rows(actualRowIndex).Cells(0).Value = Nothing

                ' The third check rejects a number already typed in another row of the grid. The
                ' blank new-row placeholder converts to "" and only matches an empty number.
                For Each fila As DataGridViewRow In DataGridView1.Rows
                    ChequeFila = Convert.ToString(fila.Cells(0).Value)
                    If cheque = ChequeFila Then
                        MsgBox("Número de cheque ya seleccionado...", MsgBoxStyle.Information)
                        DataGridView1.Rows.Item(actualRowIndex).Cells(0).Value = Nothing
                        DataGridView1.Rows.Item(actualRowIndex).Cells(2).Value = Nothing
                        DataGridView1.Rows.Item(actualRowIndex).Cells(3).Value = Nothing
                        DataGridView1.Rows.Item(actualRowIndex).Cells(4).Value = Nothing
                        MyCell = DataGridView1.Rows.Item(actualRowIndex).Cells(0)
                        con = True
                    End If
                Next
                ' When all checks pass, the number is restored, marked PENDIENTE, and focus goes
                ' to column 0 of the next row.
                If Not con = True Then
                    DataGridView1.Rows.Item(actualRowIndex).Cells(0).Value = cheque
                    DataGridView1.Rows.Item(actualRowIndex).Cells(1).Value = "PENDIENTE"
                    'próxima fila
                    MyCell = DataGridView1.Rows.Item(actualRowIndex + 1).Cells(0)
                End If

            End If

            DataGridView1.CurrentCell = MyCell
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' True is returned even after an exception, so Enter never reaches the base handler from
        ' this path.
        Return True
    End Function

    Private Sub cmbTitular_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTitular.SelectedIndexChanged
        Try

            ' Finds the code for the chosen owner name. When several owners share a name, the
            ' first row found wins.
            Rx.Open("Select *FROM GEMPRESA Where Nom_Emp = '" & SqlTexto(cmbTitular.Text) & "'", Cn)
            If Not Rx.EOF Then xCod_Tit = Rx.Fields("Cod_Emp").Value
            Rx.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub txtCodbanco_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodbanco.KeyPress
        ' Enter with an empty bank code opens the bank lookup dialog modally. FormAct is set
        ' before the dialog opens.
        func.SoloNumeros(e)
        If e.KeyChar = Chr(13) Then
            FormAct = 61
            If txtCodbanco.Text = Nothing Then
                frmConsBancos.ShowDialog()
            End If
        End If
        func.enter(e)
    End Sub

    Private Sub txtCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress
        ' Enter with an empty code opens the account lookup dialog. Otherwise the typed code is
        ' loaded.
        If e.KeyChar = Chr(13) Then
            FormAct = 61
            If txtCodigo.Text = Nothing Then
                frmConsCuentaBanco.ShowDialog()
            Else
                BusCtaBanco()
            End If
        End If
        func.enter(e)
    End Sub

    Private Sub btBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBuscar.Click
        frmConsCuentaBanco.ShowDialog()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Unchecking the button fires this handler again, so one click loads the account twice.
        ' The second pass finds it already unchecked and raises no further event.
        BusCtaBanco()
        RadioButton1.Checked = False
    End Sub

    Private Sub btRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRefresh.Click
        Limpiar()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the account: it inserts the account when the code is new and updates it when it
    ''' exists. In both cases it stores only the cheque numbers not yet stored, writes an AUDITORIA
    ''' row, and then resets the form.
    ''' </summary>
    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Dim cheque As String, estado As String
        Try
            ' An account shown as annulled is never saved, and the form is cleared.
            If Label25.Text = "Anulada" Then
                MsgBox("No puede seleccionar ésta cuenta, ha sido anulada por el operador", MsgBoxStyle.Information)
                Limpiar()
                Exit Sub
            End If

            ' The warning appears only when ValidateChildren returns True and one of the three
            ' required fields is empty. In every other case saving goes ahead. ValidateChildren
            ' also runs the Validated handlers that set the error icons.
            If ValidateChildren() = True And (txtCodigo.Text = Nothing Or txtCodbanco.Text = Nothing Or txtCuentaBan.Text = Nothing) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Else

                If Len(txtCodigo.Text) = 1 Then txtCodigo.Text = "0000" & txtCodigo.Text
                If Len(txtCodigo.Text) = 2 Then txtCodigo.Text = "000" & txtCodigo.Text
                If Len(txtCodigo.Text) = 3 Then txtCodigo.Text = "00" & txtCodigo.Text
                If Len(txtCodigo.Text) = 4 Then txtCodigo.Text = "0" & txtCodigo.Text

                ' Empty balances are stored as 0.
                If txtSalIni.Text = Nothing Then txtSalIni.Text = 0
                If txtSalFin.Text = Nothing Then txtSalFin.Text = 0

                Rs.Open("Select *FROM SUCTA Where COD_CTA = '" & SqlTexto(txtCodigo.Text) & "'", Cn)
                If Rs.EOF Then
                    ' Inserting needs PrivINC "Y". With "N" a denial is shown, and with any other
                    ' value nothing is written. The form is cleared at the end either way.
                    If PrivINC = "Y" Then
                        Cn.Execute("Insert Into SUCTA (COD_CTA,COD_BANC,NRO_CTA,COD_EMP,SAL_INI,SAL_FIN,FECHA) Values ('" & SqlTexto(txtCodigo.Text) & "', " & "'" & SqlTexto(txtCodbanco.Text) & "', " & "'" & SqlTexto(txtCuentaBan.Text) & "', " & "'" & SqlTexto(xCod_Tit) & "', " & "'" & SqlTexto(txtSalIni.Text) & "', " & "'" & SqlTexto(txtSalFin.Text) & "', " & "'" & Today & "')")

                        'insertamos los detalles de lo cheques
                        For Each row As DataGridViewRow In DataGridView1.Rows
                            ' Rows with an empty cheque number, including the new-row placeholder,
                            ' are skipped. A number is inserted only if this account does not
                            ' already hold it.
                            cheque = Convert.ToString(row.Cells(0).Value)
                            estado = Convert.ToString(row.Cells(1).Value)
                            If Not cheque = Nothing Then
                                Rc.Open("Select *FROM SUCTA_1 Where COD_CTA = '" & SqlTexto(txtCodigo.Text) & "' AND NRO_CHE = '" & SqlTexto(cheque) & "'", Cn)
                                If Rc.EOF Then
                                    Cn.Execute("Insert Into SUCTA_1 (COD_CTA,NRO_CHE,ESTADO) Values ('" & SqlTexto(txtCodigo.Text) & "', " & "'" & SqlTexto(cheque) & "', " & "'" & SqlTexto(estado) & "')")
                                    ' On this path the bank's SUBAN.Nro_Cta is updated only when
                                    ' at least one new cheque is inserted.
                                    Cn.Execute("UPDATE Suban set Nro_Cta = '" & SqlTexto(txtCuentaBan.Text) & "' where COD_BANC = '" & SqlTexto(txtCodbanco.Text) & "'")
                                End If
                                Rc.Close()
                            End If
                        Next

                        ' The audit row records the form caption as the process and the account
                        ' number as the transaction number.
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Text) & "','" & "REGISTRO NUEVO" & "','" & "CUENTA" & "','" & SqlTexto(txtCuentaBan.Text) & "'" & ",null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                        MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
                    ElseIf PrivINC = "N" Then
                        MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                    End If
                Else
                    If Not Rs.EOF Then
                        If PrivMOD = "Y" Then
                            ' The update rewrites bank, account number and owner only. Balances
                            ' are left unchanged, and existing cheque lines are never changed or
                            ' removed; only numbers not already stored are added.
                            Cn.Execute("Update SUCTA set COD_BANC = '" & SqlTexto(txtCodbanco.Text) & "', NRO_CTA = '" & SqlTexto(txtCuentaBan.Text) & "', COD_EMP = '" & SqlTexto(xCod_Tit) & "' Where COD_CTA = '" & SqlTexto(txtCodigo.Text) & "'")
                            Cn.Execute("UPDATE Suban set Nro_Cta = '" & SqlTexto(txtCuentaBan.Text) & "' where COD_BANC = '" & SqlTexto(txtCodbanco.Text) & "'")

                            For Each row As DataGridViewRow In DataGridView1.Rows
                                cheque = Convert.ToString(row.Cells(0).Value)
                                estado = Convert.ToString(row.Cells(1).Value)
                                If Not cheque = Nothing Then
                                    Rc.Open("Select *FROM SUCTA_1 Where COD_CTA = '" & SqlTexto(txtCodigo.Text) & "' AND NRO_CHE = '" & SqlTexto(cheque) & "'", Cn)
                                    If Rc.EOF Then
                                        Cn.Execute("Insert Into SUCTA_1 (COD_CTA,NRO_CHE,ESTADO) Values ('" & SqlTexto(txtCodigo.Text) & "', " & "'" & SqlTexto(cheque) & "', " & "'" & SqlTexto(estado) & "')")
                                    End If
                                    Rc.Close()
                                End If
                            Next
                            MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
                            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Text) & "','" & "REGISTRO MODIFICADO" & "','" & "CUENTA" & "','" & SqlTexto(txtCuentaBan.Text) & "'" & ",null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                        ElseIf PrivMOD = "N" Then
                            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                        End If
                    End If
                End If
                ' Rs is closed after both branches, and Limpiar then proposes the next code.
                Rs.Close()

                Limpiar()
            End If

        Catch ex As Exception
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            If Rc.State = ObjectStateEnum.adStateOpen Then Rc.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub txtCodigo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigo.Validated
        Try
            ' Sets the error icon text: empty text gets the required-field message and any other
            ' text clears it. The next two handlers do the same for their boxes.
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub txtCodbanco_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodbanco.Validated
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

    Private Sub txtCuentaBan_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCuentaBan.Validated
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

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cancels annulment: hides Panel5 and turns back on the buttons that btAnular turned off.
        lblNroCta.Text = Nothing
        RichTextBox1.Text = Nothing
        Panel5.Visible = False

        btRefresh.Enabled = True
        btGuarda.Enabled = True
        btBuscar.Enabled = True
        btSalir.Enabled = True
        btAnular.Enabled = True
    End Sub

    Private Sub btAnular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAnular.Click
        ' Applies the same required-field test as btGuarda, then shows Panel5. All toolbar buttons
        ' are turned off so only the panel's buttons can act until it closes.
        If ValidateChildren() = True And (txtCodigo.Text = Nothing Or txtCodbanco.Text = Nothing Or txtCuentaBan.Text = Nothing) Then
            MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
        Else
            Panel5.Visible = True

            btRefresh.Enabled = False
            btGuarda.Enabled = False
            btBuscar.Enabled = False
            btSalir.Enabled = False
            btAnular.Enabled = False

            lblNroCta.Text = txtCuentaBan.Text
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Annulment needs PrivELI "Y". An account already shown as annulled only closes the panel.
        If PrivELI = "Y" Then
            If Label25.Text = "Anulada" Then
                MsgBox("No puede seleccionar ésta cuenta, ha sido anulada por el operador", MsgBoxStyle.Information)

                lblNroCta.Text = Nothing
                RichTextBox1.Text = Nothing
                Panel5.Visible = False

                btRefresh.Enabled = True
                btGuarda.Enabled = True
                btBuscar.Enabled = True
                btSalir.Enabled = True
                btAnular.Enabled = True

                Exit Sub
            End If
            Dim result As DialogResult = MessageBox.Show("Seguro de Anular la Cuenta Bancaria?", " Anulando cuenta", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = System.Windows.Forms.DialogResult.Yes Then
                ' STATUS 'A' is the value BusCtaBanco shows as "Anulada". The note from
                ' RichTextBox1 is stored in OBS.
                Cn.Execute("Update SUCTA set STATUS = 'A', OBS = '" & SqlTexto(RichTextBox1.Text) & "', FEC_ANULA = '" & Today & "' Where COD_CTA = '" & SqlTexto(txtCodigo.Text) & "'")
                ' Only cheques whose FECHA is null are marked ANULADO. Cheques that already carry
                ' a date keep their state.
                Cn.Execute("Update SUCTA_1 set ESTADO = '" & "ANULADO" & "', MOTIVO = '" & "CUENTA ANULADA" & "', FEC_ANULA = '" & Today & "' Where COD_CTA = '" & SqlTexto(txtCodigo.Text) & "' AND FECHA IS NULL")

                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Text) & "','" & "REGISTRO ANULADO" & "','" & "CUENTA" & "','" & SqlTexto(txtCuentaBan.Text) & "'" & ",null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                MsgBox("Cuenta Anulada satisfactoriamente", MsgBoxStyle.Information)
                Limpiar()
            End If
        ElseIf PrivELI = "N" Then
            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
            lblNroCta.Text = Nothing
            RichTextBox1.Text = Nothing
            Panel5.Visible = False

            btRefresh.Enabled = True
            btGuarda.Enabled = True
            btBuscar.Enabled = True
            btSalir.Enabled = True
            btAnular.Enabled = True
        End If
    End Sub

    'Duplica las comillas simples de un valor que va dentro de un literal SQL
    Private Function SqlTexto(ByVal valor As String) As String
        ' Nothing is returned unchanged, and & turns it into empty text, so the literal becomes
        ' ''. Otherwise a'b becomes a''b.
        If valor Is Nothing Then Return Nothing
        Return valor.Replace("'", "''")
    End Function
End Class
