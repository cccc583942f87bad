' Maintains card records in the SUTAR table through a Windows form, looking a card up by its name
' and saving, updating or deleting it. Every query goes through Comando, which binds the form's
' text values as positional parameters on the connection Cn. BusTarjetas fills the form from SUTAR
' and then fetches the bank code from SUBAN using the bank name just loaded. Saving and deleting
' also write a row to AUDITORIA, and Limpiar resets the form after each finished action.
' BusTarjetas and btGuarda_Click open the recordset Rs, and BusTarjetas also opens Rc, so each
' must be closed before it can be reused.
Imports ADODB

Public Class frmActTarjetas
    ''' <summary>
    ''' Builds a command whose ? placeholders are filled in the order the values are passed. Every
    ''' value is sent as adVarChar, and Nothing becomes "". The size is the text length but at least
    ''' 1, so "12.5" gets size 4 and "" gets size 1.
    ''' </summary>
    Private Function Comando(ByVal sql As String, ByVal ParamArray valores() As String) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandText = sql
        For Each valor As String In valores
            Dim texto As String = If(valor, "")
            cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(texto.Length, 1), texto))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Unchecking RadioButton1 here raises its CheckedChanged event if it was checked, which runs
    ''' BusTarjetas with the code box already empty.
    ''' </summary>
    Public Sub Limpiar()
        RadioButton1.Checked = False
        txtCodigo.Text = Nothing
        txtCodbanco.Text = Nothing
        txtBanco.Text = Nothing
        txtReten.Text = Nothing
        txtImpu.Text = Nothing
        txtBanco.Enabled = False
        txtCodigo.Enabled = True
        txtCodigo.Focus()
    End Sub

    ''' <summary>
    ''' The key is whatever is typed in txtCodigo. A database null leaves that box's previous text
    ''' in place, because nothing is cleared before the lookup.
    ''' </summary>
    Public Sub BusTarjetas()
        Try
            With Rs
                .Open(Comando("SELECT *FROM SUTAR WHERE NOM_TARJ = ?", txtCodigo.Text))

                If Not .EOF Then
                    If Not IsDBNull(.Fields("NOM_BANCO").Value) Then
                        txtBanco.Text = .Fields("NOM_BANCO").Value
                    End If
                    If Not IsDBNull(.Fields("POR_RETENC").Value) Then
                        txtReten.Text = .Fields("POR_RETENC").Value
                    End If
                    If Not IsDBNull(.Fields("POR_IMPUES").Value) Then
                        txtImpu.Text = .Fields("POR_IMPUES").Value
                    End If
                    ' The bank code lookup uses the bank name just loaded, so it only finds a
                    ' match when NOM_BANCO is filled in and equals a NOM_BANC in SUBAN.
                    Rc.Open(Comando("SELECT *FROM SUBAN WHERE NOM_BANC = ?", txtBanco.Text))
                    If Not Rc.EOF Then
                        txtCodbanco.Text = Rc.Fields("COD_BANC").Value
                    End If
                    Rc.Close()
                    ' Locks the key after a hit, so the save that follows updates this same card
                    ' instead of inserting a new one.
                    txtCodigo.Enabled = False
                End If
                .Close()
            End With
        Catch ex As Exception
            ' Closes whichever recordset is still open, so the next Open on Rs or Rc does not fail
            ' on an already-open object.
            If Rc.State = ObjectStateEnum.adStateOpen Then Rc.Close()
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    Private Sub frmActTarjetas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub frmActTarjetas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ConectADO()
        Limpiar()
    End Sub

    Private Sub txtCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress
        ' Enter with an empty code opens the card search dialog. Enter with a code runs the
        ' lookup. Every key press is then passed to func.enter.
        If e.KeyChar = vbCr Then
            If txtCodigo.Text = Nothing Then
                frmConsTarjeta.ShowDialog()
            Else
                BusTarjetas()
            End If
        End If
        func.enter(e)
    End Sub

    Private Sub txtCodigo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigo.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "") ' elimina el error
            Else
                erroricono.SetError(sender, "Este datos es obligatorio") ' se establece
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub txtCodbanco_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodbanco.KeyPress
        If (e.KeyChar = vbCr) Then
            ' FormAct is set on every Enter, even when the code box is filled and no dialog opens.
            FormAct = 62
            If txtCodbanco.Text = Nothing Then
                frmConsBancos.ShowDialog()
            End If
        End If
        func.enter(e)
    End Sub

    Private Sub txtBanco_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBanco.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "") ' elimina el error
            Else
                erroricono.SetError(sender, "Este datos es obligatorio") ' se establece
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        BusTarjetas()
    End Sub

    Private Sub btSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Limpiar()
        Close()
    End Sub


    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Try
            If ValidateChildren = True And (txtCodigo.Text = Nothing Or txtBanco.Text = Nothing) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
                Exit Sub
            End If

            If txtReten.Text = Nothing Then
                txtReten.Text = 0
            End If

            If txtImpu.Text = Nothing Then
                txtImpu.Text = 0
            End If

            With Rs
                ' Works as an upsert. A missing NOM_TARJ leads to an INSERT with COD_SUC from
                ' innCod_Suc and TIPO_SUC fixed to 'N'. An existing one leads to an UPDATE of the
                ' bank and the two percentages.
                .Open(Comando("SELECT *FROM SUTAR WHERE NOM_TARJ = ?", txtCodigo.Text))
                If .EOF = True Then
                    Comando("INSERT INTO SUTAR (NOM_TARJ,NOM_BANCO,POR_RETENC,POR_IMPUES,COD_SUC,TIPO_SUC) VALUES (?,?,?,?,?,'N')", txtCodigo.Text, txtBanco.Text, CStr(Convert.ToDouble(txtReten.Text)), CStr(Convert.ToDouble(txtImpu.Text)), innCod_Suc).Execute()
                    '********************AUDTORIA
                    Comando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO NUEVO',?,?,null,null,null,null,null, ?, ?, ?)", Text, txtCodigo.Text, txtBanco.Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
                    '*********************

                ElseIf .EOF = False Then
                    Comando("UPDATE SUTAR SET NOM_BANCO = ?, POR_RETENC = ?, POR_IMPUES = ? WHERE NOM_TARJ = ?", txtBanco.Text, CStr(Convert.ToDouble(txtReten.Text)), CStr(Convert.ToDouble(txtImpu.Text)), txtCodigo.Text).Execute()
                    '********************AUDTORIA
                    Comando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO MODIFICADO',?,?,null,null,null,null,null, ?, ?, ?)", Me.Text, txtCodigo.Text, txtBanco.Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
                    '*********************
                End If

                .Close()
            End With
            ' Reached only when both commands ran without an exception, so the form is cleared
            ' only after a successful save.
            Limpiar()
        Catch ex As Exception
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btEliminar.Click
        Dim dr As DialogResult
        Try
            ' "Y" asks for confirmation before deleting, and "N" refuses and clears the form. Any
            ' other PrivELI value does nothing.
            If PrivELI = "Y" Then
                dr = MessageBox.Show("Seguro en eliminar registro?", " eliminando producto", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If dr = Windows.Forms.DialogResult.Yes Then
                    '********************AUDTORIA
                    Comando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO ELIMINADO',?,?,null,null,null,null,null, ?, ?, ?)", Me.Text, txtCodigo.Text, txtBanco.Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
                    '*********************
                    Comando("Delete FROM SUTAR WHERE NOM_TARJ = ?", txtCodigo.Text).Execute()
                    Limpiar()
                End If
            ElseIf PrivELI = "N" Then
                MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                Limpiar()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRefresh.Click
        Limpiar()
    End Sub

    Private Sub txtReten_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtReten.KeyPress
        ' The same two helpers run on every key press in both percentage boxes.
        func.soloPrecio(e)
        func.enter(e)

    End Sub

    Private Sub txtImpu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtImpu.KeyPress
        func.soloPrecio(e)
        func.enter(e)

    End Sub

    Private Sub txtCodbanco_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodbanco.TextChanged

    End Sub

    Private Sub txtReten_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReten.TextChanged

    End Sub

End Class
