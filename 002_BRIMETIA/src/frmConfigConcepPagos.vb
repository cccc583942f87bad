''' <summary>
''' Maintains the payment concepts stored in table SUPAG for the process code held in txtProceso,
''' through a grid and three edit fields. Limpiar is the hub: it clears the fields, proposes the
''' next code and refills the grid, and it runs on load, after each save or delete and from btNuevo.
''' Clicking a grid row loads that record into the fields, and btGuarda either inserts or updates it
''' depending on whether code plus process already exists. Every method opens and closes the same
''' recordset Rs in turn over connection Cn, and each insert, update or delete also writes an
''' AUDITORIA row.
''' </summary>
Public Class frmConfigConcepPagos
    ''' <summary>
    ''' Structure code saved in COD_STRUC: 1 for "Costo Fijo", 2 for "Costo Variable"; set from the
    ''' combo or from a loaded record, and 0 until either happens.
    ''' </summary>
    Dim xCodStrc As Integer

    ''' <summary>
    ''' Resets the form to a blank new record, then refills the grid; callers rely on it running
    ''' after each write to show the current table contents.
    ''' </summary>
    Sub Limpiar()
        Try
            Dim estado As DataGridViewCell
            DataGridView1.Focus()
            estado = DataGridView1.CurrentCell
            DataGridView1.Rows.Clear()

            txtCodigo.Text = Nothing
            txtDescripcion.Text = Nothing
            cmbStructura.Text = "Costo Fijo"

            With Rs
                ' Descending order puts the highest existing code in the first row; this query is
                ' not filtered by COD_DEFI, so the next code is proposed across all processes.
                .Open("Select *FROM SUPAG order by Cod_PAGO DESC", Cn)
                If .EOF Then
                    ' Empty table: the first code becomes "1", which the padding below turns into
                    ' "00001".
                    txtCodigo.Text = 1
                Else
                    If Not .EOF Then
                        If Not IsDBNull("COD_PAGO") Then
                            ' The stored code is read as a number and incremented, e.g. "00007"
                            ' gives 7 + 1 = 8, so the text becomes "8".
                            txtCodigo.Text = Convert.ToDouble(.Fields("COD_PAGO").Value) + 1
                        End If
                    End If
                End If
                .Close()
            End With

            ' Left-pads to five characters, e.g. "8" becomes "00008" and "123" becomes "00123";
            ' codes already five or more digits long are left as they are.
            If Len(txtCodigo.Text) = 1 Then txtCodigo.Text = "0000" & txtCodigo.Text
            If Len(txtCodigo.Text) = 2 Then txtCodigo.Text = "000" & txtCodigo.Text
            If Len(txtCodigo.Text) = 3 Then txtCodigo.Text = "00" & txtCodigo.Text
            If Len(txtCodigo.Text) = 4 Then txtCodigo.Text = "0" & txtCodigo.Text

            Dim xNroFila As Integer

            With Rs
                ' Only the concepts of the current process are listed, ordered by code; column 0
                ' holds the code that the cell-click handler reads back.
                .Open("Select *From SUPAG WHERE COD_DEFI = '" & Replace(txtProceso.Text, "'", "''") & "' order by COD_PAGO asc", Cn)
                Do While Not .EOF
                    ' Rows.Add returns the index of the new row, which is used to fill its cells.
                    xNroFila = DataGridView1.Rows.Add(1)
                    DataGridView1.Rows.Item(xNroFila).Cells(0).Value = .Fields("COD_PAGO").Value
                    DataGridView1.Rows.Item(xNroFila).Cells(1).Value = .Fields("NOM_PAGO").Value
                    .MoveNext()
                Loop
                .Close()
            End With

            ' This check runs only after both queries, so with no process code the grid is simply
            ' left empty before the form closes.
            If txtProceso.Text = Nothing Then
                MsgBox("Ups..! Algo salió mal, intente más tarde", MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            End If
        Catch ex As Exception
            ' Closing Rs here keeps the next Open on this recordset from failing because it is
            ' still open.
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmConfigConcepPagos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmConfigConcepPagos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ConectADO is called first, ahead of the queries Limpiar runs on Cn.
        ConectADO()
        Limpiar()
    End Sub

    Private Sub cmbStructura_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStructura.SelectedIndexChanged
        ' Any other combo text leaves xCodStrc unchanged.
        If cmbStructura.Text = "Costo Fijo" Then xCodStrc = 1
        If cmbStructura.Text = "Costo Variable" Then xCodStrc = 2
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Limpiar()
        Me.Close()
    End Sub

    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Try
            ' Blocks the save when code or description is empty; the error icons set by the
            ' Validated handlers below mark which field.
            If ValidateChildren() And (txtCodigo.Text = Nothing Or txtDescripcion.Text = Nothing) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
                Exit Sub
            End If

            With Rs
                ' Code plus process identify a record; no match means insert, a match means
                ' update.
                .Open("Select *FROM SUPAG Where COD_PAGO = '" & Replace(txtCodigo.Text, "'", "''") & "' AND COD_DEFI = '" & Replace(txtProceso.Text, "'", "''") & "'", Cn)
                If .EOF Then
                    ' Insert needs PrivINC "Y"; with any value other than "Y" or "N" nothing
                    ' happens and no message appears.
                    If PrivINC = "Y" Then
                        Cn.Execute("Insert Into SUPAG (COD_PAGO,NOM_PAGO,COD_DEFI,COD_STRUC) Values ('" & Replace(txtCodigo.Text, "'", "''") & "', '" &
                                   Replace(txtDescripcion.Text, "'", "''") & "', '" & Replace(txtProceso.Text, "'", "''") & "', '" & xCodStrc & "')")

                        ' Audit row records form caption, action, the code as transaction number,
                        ' date, time and "user code-user name".
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA," &
                                   "MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) " &
                                   "VALUES ('" & Me.Text & "','REGISTRO NUEVO',null,'" & Replace(txtCodigo.Text, "'", "''") & "',null,null,null,NULL,null, '" &
                                   Date.Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & Replace(innNom_Usu, "'", "''") & "')")

                        MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
                    ElseIf PrivINC = "N" Then
                        MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                    End If
                ' Update changes only the description and structure; the code and process stay as
                ' the key.
                ElseIf .EOF = False Then
                    If PrivMOD = "Y" Then
                        Cn.Execute("Update SUPAG set NOM_PAGO = '" & Replace(txtDescripcion.Text, "'", "''") & "', COD_STRUC = '" & xCodStrc & "' Where COD_PAGO = '" & Replace(txtCodigo.Text, "'", "''") &
                                   "' AND COD_DEFI = '" & Replace(txtProceso.Text, "'", "''") & "'")

                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA," &
                                   "MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) " &
                                   "VALUES ('" & Me.Text & "','REGISTRO MODIFICADO',null,'" & Replace(txtCodigo.Text, "'", "''") & "',null,null,null,NULL,null, '" &
                                   Date.Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & Replace(innNom_Usu, "'", "''") & "')")

                        MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
                    ElseIf PrivMOD = "N" Then
                        MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                    End If
                End If
                .Close()
            End With

            ' Runs after both branches, so the form returns to a new blank record with a fresh
            ' proposed code.
            Limpiar()
        Catch ex As Exception
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEliminar.Click
        Try
            Dim result As DialogResult

            ' Deletion needs PrivELI "Y" and a Yes to the confirmation; Limpiar runs afterwards in
            ' every case.
            If PrivELI = "Y" Then
                result = MessageBox.Show("Realmente desea eliminar el registro?", " Eliminando registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = Windows.Forms.DialogResult.Yes Then
                    ' The audit row is written before the delete, using the code in txtCodigo.
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA," &
                               "MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) " &
                               "VALUES ('" & Me.Text & "','REGISTRO ELIMINADO',null,'" & Replace(txtCodigo.Text, "'", "''") & "',null,null,null,NULL,null, '" &
                               Date.Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & Replace(innNom_Usu, "'", "''") & "')")

                    Cn.Execute("Delete FROM SUPAG Where COD_PAGO = '" & Replace(txtCodigo.Text, "'", "''") & "' AND COD_DEFI = '" & Replace(txtProceso.Text, "'", "''") & "'")
                End If
            ElseIf PrivELI = "N" Then
                MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
            End If
            Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub txtCodigo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigo.Validated
        ' Clears the error icon when text is present, otherwise sets the message that the save
        ' warning refers to.
        If CType(sender, TextBox).Text <> Nothing Then
            Me.ErrorIco.SetError(sender, "")
        Else
            Me.ErrorIco.SetError(sender, "Ingrese código, este datos es obligatorio")
        End If
    End Sub

    Private Sub txtDescripcion_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescripcion.Validated
        If CType(sender, TextBox).Text <> Nothing Then
            Me.ErrorIco.SetError(sender, "")
        Else
            Me.ErrorIco.SetError(sender, "Ingrese descripción, este datos es obligatorio")
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            Dim xCod As String

            ' Takes the code from column 0 of the clicked row and reloads the full record from
            ' SUPAG for the current process.
            xCod = Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value)

            With Rs
                .Open("SELECT *FROM SUPAG WHERE COD_PAGO = '" & Replace(xCod, "'", "''") & "' AND COD_DEFI = '" & Replace(txtProceso.Text, "'", "''") & "'", Cn)
                If Not .EOF Then
                    txtCodigo.Text = .Fields("COD_PAGO").Value
                    txtDescripcion.Text = .Fields("NOM_PAGO").Value
                    ' The stored structure code sets both xCodStrc and the combo, so a save right
                    ' after keeps the same structure unless the combo is changed.
                    xCodStrc = .Fields("COD_STRUC").Value
                    If xCodStrc = 1 Then cmbStructura.Text = "Costo Fijo"
                    If xCodStrc = 2 Then cmbStructura.Text = "Costo Variable"
                End If
                .Close()
            End With
        Catch ex As Exception
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNuevo.Click
        Limpiar()
    End Sub

    Private Sub txtCodigo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigo.TextChanged

    End Sub
End Class
