' Maintains brand records kept in NOM_CATE under usage code '06'. The user can look up a code,
' edit its description, save it as a new or updated row, or delete it. All data access goes
' through the shared ADO connection Cn and recordset Rs, which the Load handler connects via
' ConectADO. Each handler closes Rs before it finishes so the next one can reopen it. Every save
' or delete also writes an AUDITORIA row, and Limpiar resets the form after each save, delete,
' refresh or exit.
Imports ADODB
Public Class frmActMarcas

    ''' <summary>
    ''' Unchecks RadioButton1 first; if it was checked, that raises its CheckedChanged handler and
    ''' so runs BusMarca with the code still in the box.
    ''' </summary>
    Public Sub Limpiar()
        RadioButton1.Checked = False
        txtCodigo.Text = vbNullString
        txtDescripcion.Text = vbNullString
        txtCodigo.Enabled = True
        txtCodigo.Focus()
    End Sub

    ''' <summary>
    ''' On a match, fills the description and disables the code box, so the save that follows
    ''' targets that same row; on no match, shows a message and clears the form.
    ''' </summary>
    Public Sub BusMarca()
        Try
            With Rs
                ' SqlTexto doubles single quotes, so a code typed as O'N is sent as O''N and stays
                ' inside its SQL literal.
                .Open("SELECT *FROM NOM_CATE WHERE COD_USO = '06' AND  COD_DEFI = '" & SqlTexto(txtCodigo.Text) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not (.EOF) Then
                    If Not IsDBNull(.Fields!DESCRIPCIO.Value) Then txtDescripcion.Text = .Fields!DESCRIPCIO.Value
                    txtCodigo.Enabled = False
                ElseIf .EOF Then
                    ' Rs is closed before Limpiar runs, because Limpiar can call back into
                    ' BusMarca through RadioButton1, which opens Rs again.
                    .Close()
                    MsgBox("No existe marca y linea", MsgBoxStyle.Information)
                    Limpiar()
                    txtCodigo.Enabled = True
                End If
                ' Only the match path still has Rs open here; the state check keeps the no-match
                ' path from closing it a second time.
                If .State <> ObjectStateEnum.adStateClosed Then .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmActMarcas_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    Private Sub frmActMarcas_Load(sender As Object, e As EventArgs) Handles Me.Load
        ConexionesBD.ConectADO()
        Limpiar()
    End Sub

    Private Sub txtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigo.KeyPress
        ' Enter on an empty code opens the lookup dialog; otherwise it searches for the typed
        ' code.
        If e.KeyChar = Chr(Keys.Enter) Then
            FormAct = 33
            If txtCodigo.Text = vbNullString Then
                frmConsMarcasInv.ShowDialog()
            Else
                BusMarca()
            End If
        End If
        ' Runs for every key press, not only Enter.
        func.enter(e)
    End Sub

    Private Sub txtCodigo_Validated(sender As Object, e As EventArgs) Handles txtCodigo.Validated
        Try
            ' An empty box gets the required-field icon, and any text clears it; btGuarda triggers
            ' these handlers through ValidateChildren.
            If (CType(sender, TextBox).Text.Length > 0) Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If

        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub txtDescripcion_Validated(sender As Object, e As EventArgs) Handles txtDescripcion.Validated
        Try
            If (CType(sender, TextBox).Text.Length > 0) Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If

        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        BusMarca()
    End Sub


    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Limpiar()
        Me.Close()
    End Sub

    Private Sub btGuarda_Click(sender As Object, e As EventArgs) Handles btGuarda.Click
        Try
            ' Saving stops only when validation returns True and a field is empty; for example,
            ' code A1 with a blank description shows the message and writes nothing.
            If ValidateChildren = True And (txtCodigo.Text = vbNullString Or txtDescripcion.Text = vbNullString) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
                Exit Sub
            Else
                With Rs
                    .Open("SELECT *FROM NOM_CATE WHERE COD_USO = '06' AND  COD_DEFI = '" & SqlTexto(txtCodigo.Text) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    ' Whether the code already exists decides between insert and update; both
                    ' paths write the current description.
                    If .EOF = True Then
                        Cn.Execute("INSERT INTO NOM_CATE (COD_USO,COD_DEFI,DESCRIPCIO) VALUES ('06','" & SqlTexto(txtCodigo.Text) & "','" & SqlTexto(txtDescripcion.Text) & "')")
                        ' The audit row puts the description in TIPO and the code in
                        ' NRO_TRANSACCION, with the short date in the current culture format and
                        ' the time in 24-hour form.
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Me.Text) & "','REGISTRO NUEVO','" & SqlTexto(txtDescripcion.Text) & "','" & SqlTexto(txtCodigo.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                    ElseIf .EOF = False Then
                        Cn.Execute("UPDATE NOM_CATE SET DESCRIPCIO = '" & SqlTexto(txtDescripcion.Text) & "' WHERE COD_USO = '06' AND  COD_DEFI = '" & SqlTexto(txtCodigo.Text) & "'")
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Me.Text) & "','REGISTRO MODIFICADO','" & SqlTexto(txtDescripcion.Text) & "','" & SqlTexto(txtCodigo.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                    End If
                    .Close()
                End With
                Limpiar()
            End If
        Catch ex As Exception
            ' Closes the shared recordset if the failure left it open, so later lookups can reopen
            ' it.
            If Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btEliminar_Click(sender As Object, e As EventArgs) Handles btEliminar.Click
        ' Only Y deletes and only N shows the denial; any other value does nothing.
        If PrivELI = "Y" Then
            Dim kill As DialogResult
            kill = MessageBox.Show("Seguro en eliminar registro?", " eliminando producto", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If kill = DialogResult.Yes Then
                ' The audit row is written before the delete, so it exists even when the delete
                ' matches no row.
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Me.Text) & "','REGISTRO ELIMINADO','" & SqlTexto(txtDescripcion.Text) & "','" & SqlTexto(txtCodigo.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                Cn.Execute("Delete FROM NOM_CATE WHERE COD_USO = '06' AND  COD_DEFI = '" & SqlTexto(txtCodigo.Text) & "'")
                Limpiar()
            End If
        ElseIf PrivELI = "N" Then
            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
            Limpiar()
            Exit Sub
        End If
    End Sub

    Private Sub btRefresh_Click(sender As Object, e As EventArgs) Handles btRefresh.Click
        Limpiar()
    End Sub

    Private Sub txtCodigo_TextChanged(sender As Object, e As EventArgs) Handles txtCodigo.TextChanged

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can be placed inside a quoted SQL literal.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function
End Class
