' Maintains rows of the TIPOPRO table from a form. Limpiar resets the fields and proposes the
' highest TIPO_PRO plus one as the next code. BusAlmacen loads a row by code and maps its Status
' and St letters onto the two combo boxes. btGuarda inserts or updates depending on whether the
' code already exists, copies type, quantity and discount onto matching PRODUCTO rows when
' updating, and writes an AUDITORIA row for each insert, update and delete. The fields TpoInvOp
' and StCorr carry the letter codes from the combo handlers and the lookup to the save, and each
' query opens Rs and closes it before another method reopens it.
Imports ADODB

Public Class frmActAlmacen
    ''' <summary>
    ''' TpoInvOp takes "I" (tangible, inventoried) or "S" (services); StCorr takes "A", "S" or "N".
    ''' The combo handlers and BusAlmacen set both, and btGuarda writes them to STATUS and ST.
    ''' </summary>
    Dim TpoInvOp, StCorr As String

    ''' <summary>
    ''' Doubles each single quote so user text can sit inside a quoted SQL literal, e.g. it's
    ''' becomes it''s.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

#Region "LIMPIAR CONTROLES"
    Sub Limpiar()
        RadioButton1.Checked = False
        txtCodAlmacen.Text = Nothing
        txtAlmacen.Text = Nothing
        cmbCorrelativo.Text = "Si"
        cmbTipoAlmacen.Text = "Mercancía tangible  (Inventariado)"
        ' FormatNumber with zero decimal places shows the zero as "0".
        txtDescuento.Text = FormatNumber(0, 0, , , )
        txtCantidad.Text = FormatNumber(0, 0, , , )
        txtCodAlmacen.Enabled = True
        txtCodAlmacen.Focus()
        Dim result As Integer
        ' The rows are read in descending TIPO_PRO order, so the first row holds the highest code.
        ' If the highest is 7, the proposed code is 8; an empty table gives 1.
        With Rs
            .Open("SELECT *FROM TIPOPRO order by tipo_pro desc", Cn)
            If Not .EOF Then
                result = Convert.ToInt32(.Fields("TIPO_PRO").Value)
            Else
                result = 0
            End If
            .Close()
        End With
        txtCodAlmacen.Text = result + 1
    End Sub
#End Region

#Region "BUSQUEDA DE ALMACEN"
    Sub BusAlmacen()
        Try
            With Rs
                ' The typed code is escaped and compared as a quoted literal.
                .Open("SELECT *FROM dbo.TIPOPRO WHERE TIPO_PRO = '" & SqlTexto(txtCodAlmacen.Text) & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("DESCRIPCIO").Value) Then
                        txtAlmacen.Text = .Fields("DESCRIPCIO").Value
                    End If
                    If Not IsDBNull(.Fields("Status").Value) Then
                        ' A row with no Status is treated as inventoried ("I").
                        TpoInvOp = .Fields("Status").Value
                    Else
                        TpoInvOp = "I"
                    End If
                    If Not IsDBNull(.Fields("Sta_Vta").Value) Then
                        txtCantidad.Text = .Fields("Sta_Vta").Value
                    Else
                        txtCantidad.Text = 0
                    End If
                    If Not IsDBNull(.Fields("PORC_DESC").Value) Then
                        txtDescuento.Text = .Fields("PORC_DESC").Value
                    Else
                        txtDescuento.Text = 0
                    End If
                    ' When St is null, StCorr keeps whatever value it had before this lookup.
                    If Not IsDBNull(.Fields("St").Value) Then
                        StCorr = .Fields("St").Value
                    End If

                    If TpoInvOp = "I" Then
                        cmbTipoAlmacen.Text = "Mercancía tangible  (Inventariado)"
                    ElseIf TpoInvOp = "S" Then
                        cmbTipoAlmacen.Text = "Mercancía intangible (Servicios)"
                    End If
                    ' Both "A" and "S" show as "Si". Picking "Si" in the combo later stores "A".
                    If StCorr = "A" Or StCorr = "S" Then
                        cmbCorrelativo.Text = "Si"
                    End If
                    If StCorr = "N" Then
                        cmbCorrelativo.Text = "No"
                    End If
                    ' The code box is locked once a row is loaded, so a save updates that same
                    ' row.
                    txtCodAlmacen.Enabled = False
                ' Rs is closed before Limpiar because Limpiar opens it again; the state check
                ' below then skips a second Close.
                ElseIf .EOF Then
                    MsgBox("No existe Almacén", MsgBoxStyle.Information)
                    txtCodAlmacen.Enabled = True
                    .Close()
                    Limpiar()
                End If
                If .State = ObjectStateEnum.adStateOpen Then .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
#End Region

#Region "PULSAR TECLA [ESCAPE]"
    Private Sub frmActAlmacen_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
#End Region

    Private Sub frmActAlmacen_Load(sender As Object, e As EventArgs) Handles Me.Load
        ConectADO()
        Limpiar()
    End Sub

    ''' <summary>
    ''' This also fires when Limpiar unchecks the button, which runs a lookup with the code present
    ''' at that moment.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        BusAlmacen()
    End Sub

    Private Sub txtCodAlmacen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodAlmacen.KeyPress
        func.SoloNumeros(e)
        ' On Enter (Chr(13)), an empty code opens the frmConsAlmacenInv dialog and a filled one
        ' runs the lookup; FormAct is set to 33 in both cases.
        If e.KeyChar = Chr(13) Then
            FormAct = 33
            If txtCodAlmacen.Text = Nothing Then
                frmConsAlmacenInv.ShowDialog()
            Else
                BusAlmacen()
            End If
        End If
    End Sub

    Private Sub txtCodAlmacen_Validated(sender As Object, e As EventArgs) Handles txtCodAlmacen.Validated
        Try
            ' A required field gets an error icon when it is empty, and the icon is cleared once
            ' it has text.
            If (CType(sender, System.Windows.Forms.TextBox).Text.Length > 0) Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub txtAlmacen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAlmacen.KeyPress
        func.enter(e)
    End Sub

    Private Sub txtAlmacen_Validated(sender As Object, e As EventArgs) Handles txtAlmacen.Validated
        Try
            If (CType(sender, System.Windows.Forms.TextBox).Text.Length > 0) Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub txtDescuento_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDescuento.KeyPress
        func.enter(e)
        func.soloPrecio(e)
    End Sub

    Private Sub txtCantidad_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress
        func.enter(e)
        func.soloPrecio(e)
    End Sub

    Private Sub btGuarda_Click(sender As Object, e As EventArgs) Handles btGuarda.Click
        Try
            ' ValidateChildren runs the Validated handlers, which set the red icons named in the
            ' message. An empty code or name stops the save.
            If Me.ValidateChildren = True And (txtCodAlmacen.Text = Nothing Or txtAlmacen.Text = Nothing) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Else
                With Rs
                    ' Whether a row with this code exists decides between insert and update.
                    .Open("SELECT *FROM TIPOPRO WHERE TIPO_PRO = '" & SqlTexto(txtCodAlmacen.Text) & "'", Cn)
                    If .EOF = True Then
                        Cn.Execute("INSERT INTO TIPOPRO (TIPO_PRO,DESCRIPCIO,STATUS,STA_VTA,PORC_DESC,ST) VALUES ('" + SqlTexto(txtCodAlmacen.Text) + "','" + SqlTexto(txtAlmacen.Text) + "','" + SqlTexto(TpoInvOp) + "','" + SqlTexto(txtCantidad.Text) + "','" + SqlTexto(txtDescuento.Text) + "','" + SqlTexto(StCorr) + "')")

                        ' The audit row records the form caption as the process, the name as TIPO
                        ' and the code as NRO_TRANSACCION. Date and time are stored as text, and
                        ' the user is stored as code-name.
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Me.Text) & "','REGISTRO NUEVO','" + SqlTexto(txtAlmacen.Text) + "','" + SqlTexto(txtCodAlmacen.Text) + "',NULL,NULL,NULL,NULL,NULL, '" + Today.ToShortDateString + "', '" + TimeOfDay.ToString("HH:mm:ss") + "', '" + SqlTexto(innCod_Usu) + "-" + SqlTexto(innNom_Usu) + "')")

                    ElseIf .EOF = False Then
                        Cn.Execute("UPDATE TIPOPRO SET DESCRIPCIO = '" + SqlTexto(txtAlmacen.Text) + "', STATUS = '" + SqlTexto(TpoInvOp) + "', STA_VTA = '" + SqlTexto(txtCantidad.Text) + "', PORC_DESC = '" + SqlTexto(txtDescuento.Text) + "', ST = '" + SqlTexto(StCorr) + "' WHERE  TIPO_PRO = '" + SqlTexto(txtCodAlmacen.Text) + "'")

                        ' Products of this type take on the new inventory flag, sale quantity and
                        ' discount, so the type and its products stay in step.
                        Cn.Execute("Update PRODUCTO set INVENTARIO =  '" + SqlTexto(TpoInvOp) + "', CAN_VTAS = '" + SqlTexto(txtCantidad.Text) + "', Descuento = '" + SqlTexto(txtDescuento.Text) + "' Where Tipo_Pro = '" + SqlTexto(txtCodAlmacen.Text) + "'")

                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Me.Text) & "','REGISTRO MODIFICADO','" + SqlTexto(txtAlmacen.Text) + "','" + SqlTexto(txtCodAlmacen.Text) + "',NULL,NULL,NULL,NULL,NULL, '" + Today.ToShortDateString + "', '" + TimeOfDay.ToString("HH:mm:ss") + "', '" + SqlTexto(innCod_Usu) + "-" + SqlTexto(innNom_Usu) + "')")
                    End If
                    ' Rs must be closed here because Limpiar reopens it to propose the next code.
                    .Close()
                End With
                Limpiar()
            End If
        Catch ex As Exception
            ' Rs is closed on failure so that the next Open on it does not meet an already-open
            ' object.
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btEliminar_Click(sender As Object, e As EventArgs) Handles btEliminar.Click
        Dim Result As DialogResult
        Dim SwEst As Boolean
        With Rs
            ' SwEst is True only when no PRODUCTO row uses this code, which is the only case in
            ' which deletion is allowed.
            .Open("SELECT *FROM PRODUCTO WHERE TIPO_PRO = '" & SqlTexto(txtCodAlmacen.Text) & "'", Cn)
            If .EOF = True Then
                SwEst = True
            ElseIf .EOF = False Then
                SwEst = False
            End If
            .Close()
        End With
        ' Deletion needs PrivELI "Y" and no linked products. The audit row is written before the
        ' DELETE.
        If PrivELI = "Y" And SwEst = True Then
            Result = MessageBox.Show("Seguro en eliminar registro?", " eliminando almacén", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Result = System.Windows.Forms.DialogResult.Yes Then
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Me.Text) & "','REGISTRO ELIMINADO','" + SqlTexto(txtAlmacen.Text) + "','" + SqlTexto(txtCodAlmacen.Text) + "',NULL,NULL,NULL,NULL,NULL, '" + Today.ToShortDateString + "', '" + TimeOfDay.ToString("HH:mm:ss") + "', '" + SqlTexto(innCod_Usu) + "-" + SqlTexto(innNom_Usu) + "')")

                Cn.Execute("Delete FROM TIPOPRO WHERE  TIPO_PRO = '" & SqlTexto(txtCodAlmacen.Text) & "'")
                Limpiar()
            End If
        ElseIf PrivELI = "Y" And SwEst = False Then
            MsgBox("Acción denegada, Tipo de Producto asociado a artículos de inventario", MsgBoxStyle.Information)
            Limpiar()
        ElseIf PrivELI = "N" Then
            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
            Limpiar()
        End If
    End Sub

    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Limpiar()
        Me.Close()
    End Sub

    Private Sub btRefresh_Click(sender As Object, e As EventArgs) Handles btRefresh.Click
        Limpiar()
    End Sub

    Private Sub cmbTipoAlmacen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTipoAlmacen.SelectedIndexChanged
        ' The texts must match the combo items exactly, including the double space after
        ' "tangible", which Limpiar and BusAlmacen also use.
        If cmbTipoAlmacen.Text = "Mercancía tangible  (Inventariado)" Then
            TpoInvOp = "I"
        ElseIf cmbTipoAlmacen.Text = "Mercancía intangible (Servicios)" Then
            TpoInvOp = "S"
        End If
    End Sub

    Private Sub cmbCorrelativo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCorrelativo.SelectedIndexChanged
        If cmbCorrelativo.Text = "Si" Then
            StCorr = "A"
        ElseIf cmbCorrelativo.Text = "No" Then
            StCorr = "N"
        End If
        ' Choosing "Si" tries to create the CODIFICA table. Any error, such as the table already
        ' existing, is swallowed by the empty Catch.
        If StCorr = "A" Then
            Try
                Cn.Execute("CREATE TABLE CODIFICA (TIPO_PRO FLOAT ,ULT_CONS float )")
            Catch ex As Exception

            End Try

        End If
    End Sub
End Class
