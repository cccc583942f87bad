''' <summary>
''' Maintains bank entries in the SUBAN table, keyed by code and holding a name. Pressing Enter in
''' the code box either opens the bank search dialog or calls BusBancos, which fills the name and
''' locks the code once a row is found. Saving inserts or updates depending on whether that code
''' already exists, and deleting needs the PrivELI privilege and a confirmation. Every insert,
''' update or delete first writes a matching AUDITORIA row. Limpiar returns the form to its starting
''' state after each action, and Load connects before clearing.
''' </summary>
Public Class frmActbancos
    ''' <summary>
    ''' Unlocking and focusing the code box here undoes the lock that BusBancos sets, so a new code
    ''' can be typed.
    ''' </summary>
    Public Sub Limpiar()
        RadioButton1.Checked = False
        txtCodigo.Text = Nothing
        txtDescripcion.Text = Nothing
        txtCodigo.Enabled = True
        txtCodigo.Focus()

    End Sub

    ''' <summary>
    ''' Doubles every single quote so that text with an apostrophe stays inside the quoted SQL
    ''' literal, for example O'Hara becomes O''Hara.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    Public Sub BusBancos()
        Try
            '//carga en el la medida la busqueda del elemento
            With Rs
                .Open("SELECT *FROM SUBAN WHERE COD_BANC = '" & SqlTexto(txtCodigo.Text) & "'", Cn)
                If .EOF = False Then
                    ' A null name leaves the description box as it was instead of assigning DBNull
                    ' to Text.
                    If (IsDBNull(.Fields("NOM_BANC").Value) = False) Then txtDescripcion.Text = .Fields("NOM_BANC").Value
                    ' Locking the code makes a later save or delete act on the row just loaded.
                    ' When nothing is found, the code stays editable and the row counts as new.
                    txtCodigo.Enabled = False
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub frmActbancos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmActbancos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ConectADO()
        Call Limpiar()
    End Sub

    Private Sub txtCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress
        ' Only Enter (character 13) triggers the search. An empty code opens the search dialog,
        ' otherwise the typed code is looked up directly.
        If e.KeyChar = Chr(13) Then
            FormAct = 60
            If txtCodigo.Text = Nothing Then
                frmConsBancos.ShowDialog()
            Else
                Call BusBancos()
            End If
        End If
        func.enter(e)
    End Sub

    Private Sub txtCodigo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigo.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                ' An empty message clears the red icon, so the icon shows only while the box is
                ' empty.
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try

    End Sub

    Private Sub txtDescripcion_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescripcion.Validated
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

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' This also fires on unchecking, including when Limpiar clears a checked button, so the
        ' lookup can run again.
        Call BusBancos()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Call Limpiar()
        Me.Close()
    End Sub

    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Try
            ' Because And evaluates both sides, ValidateChildren always runs and refreshes the
            ' icons. The save is refused when it reports success and either box is empty.
            If ValidateChildren() = True And (txtCodigo.Text = Nothing Or txtDescripcion.Text = Nothing) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Else
                With Rs
                    .Open("SELECT *FROM SUBAN WHERE COD_BANC = '" & SqlTexto(txtCodigo.Text) & "'", Cn)
                    ' No matching row means a new bank: for example, code B01 absent gives a
                    ' 'REGISTRO NUEVO' audit and an INSERT, while B01 present gives 'REGISTRO
                    ' MODIFICADO' and an UPDATE of the name only.
                    If .EOF = True Then
                        ' The audit row stores the form caption as the process, the name in TIPO,
                        ' the code in NRO_TRANSACCION, the date and time, and the user as
                        ' code-name.
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO NUEVO','" & SqlTexto(txtDescripcion.Text) & "','" & SqlTexto(txtCodigo.Text) & "',null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                        Cn.Execute("INSERT INTO SUBAN (COD_BANC,NOM_BANC) VALUES ('" & SqlTexto(txtCodigo.Text) & "','" & SqlTexto(txtDescripcion.Text) & "')")
                    ElseIf .EOF = False Then
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO MODIFICADO','" & SqlTexto(txtDescripcion.Text) & "','" & SqlTexto(txtCodigo.Text) & "',null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                        Cn.Execute("UPDATE SUBAN SET NOM_BANC = '" & SqlTexto(txtDescripcion.Text) & "' WHERE COD_BANC = '" & SqlTexto(txtCodigo.Text) & "'")
                    End If
                    .Close()
                End With
                Call Limpiar()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            ' An exception between Open and Close would leave the query open, and the next Open
            ' here or in BusBancos would fail.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
        End Try

    End Sub

    Private Sub btEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEliminar.Click
        Dim iDialogo As System.Windows.Forms.DialogResult
        ' Only "Y" allows deletion and "N" refuses it. Any other value does nothing.
        If PrivELI = "Y" Then
            iDialogo = MessageBox.Show("Seguro en eliminar registro?", " eliminando producto", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If iDialogo = Windows.Forms.DialogResult.Yes Then


                ' The audit row is written before the DELETE, while the code and name are still on
                ' screen.
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO ELIMINADO','" & SqlTexto(txtDescripcion.Text) & "','" & SqlTexto(txtCodigo.Text) & "',null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                Cn.Execute("Delete FROM SUBAN WHERE COD_BANC = '" & SqlTexto(txtCodigo.Text) & "'")
                Call Limpiar()

            End If
        ElseIf PrivELI = "N" Then
            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
            Call Limpiar()
        End If
    End Sub

    Private Sub btRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRefresh.Click
        Call Limpiar()
    End Sub

    Private Sub txtCodigo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodigo.TextChanged

    End Sub
End Class
