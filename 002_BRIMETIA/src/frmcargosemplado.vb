''' <summary>
''' Maintains rows of the CARGOS table from a Windows form, each row being a code, a description and
''' five percentage values. Pressing Enter in Text1 or checking the radio button calls Buscar, which
''' loads the matching row and locks Text1. btGuarda then inserts or updates depending on whether
''' the code exists, and btEliminar deletes it; each of these writes also adds an AUDITORIA row. The
''' three writes are gated by PrivINC, PrivMOD and PrivELI being "Y". Limpiar returns the form to a
''' blank entry with 0.00% values, and it runs on load and after each completed write.
''' </summary>
Public Class frmcargosemplado
    ''' <summary>
    ''' Doubles every single quote so the text can sit inside a quoted SQL literal; for example,
    ''' D'ORO becomes D''ORO.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Looks up the code in Text1. When a row is found, it fills the description and the five
    ''' percentages and disables Text1 so the key stays fixed until Limpiar. When no row matches,
    ''' the fields keep whatever they held before.
    ''' </summary>
    Public Sub Buscar()
        Try
            With Rs
                .Open("Select *FROM CARGOS Where COD_cAR = '" & SqlTexto(Text1.Text) & "'", Cn)
                If Not .EOF Then
                    Text1.Enabled = False
                    Text2.Text = .Fields("DES_CAR").Value
                    ' FormatNumber follows the current regional settings, so Atendido 5 shows as
                    ' 5.00% under a period-decimal locale; btGuarda strips the % off again before
                    ' converting.
                    Text3.Text = FormatNumber(.Fields("Atendido").Value, 2) + "%"
                    Text4.Text = FormatNumber(.Fields("Entregado").Value, 2) + "%"
                    Text6.Text = FormatNumber(.Fields("V_Directa").Value, 2) + "%"
                    Text7.Text = FormatNumber(.Fields("Examen_Opt").Value, 2) + "%"
                    Text8.Text = FormatNumber(.Fields("Gerente").Value, 2) + "%"
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Makes Text1 editable and empty and sets the percentages to 0.00%, so btGuarda's CDbl calls
    ''' always have a number to parse. Clearing RadioButton1 raises its CheckedChanged handler if it
    ''' was checked.
    ''' </summary>
    Public Sub Limpiar()
        Text1.Enabled = True
        Text1.Text = Nothing
        Text2.Text = Nothing
        Text3.Text = FormatNumber(0, 2) + "%"
        Text4.Text = FormatNumber(0, 2) + "%"
        Text6.Text = FormatNumber(0, 2) + "%"
        Text7.Text = FormatNumber(0, 2) + "%"
        Text8.Text = FormatNumber(0, 2) + "%"
        RadioButton1.Checked = False
    End Sub

    Private Sub frmcargosemplado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub

    Private Sub Text1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        func.enter(e)
        ' Enter with an empty code opens frmConsCargos as a modal dialog; Enter with a code
        ' searches and moves focus to the description.
        If e.KeyChar = Chr(13) Then
            If Text1.Text = Nothing Then
                frmConsCargos.ShowDialog()
            Else
                Call Buscar()
                Text2.Focus()
            End If
        End If
    End Sub

    Private Sub Text2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
        func.enter(e)
    End Sub

    Private Sub Text3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text3.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
    End Sub

    Private Sub Text4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text4.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
    End Sub

    Private Sub Text6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text6.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
    End Sub

    Private Sub Text7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text7.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
    End Sub

    Private Sub Text8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text8.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
    End Sub

    Private Sub btNuevo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btNuevo.Click
        Call Limpiar()
    End Sub
    Private Sub btGuarda_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btGuarda.Click
        Try
            Dim AtendidoNew As Double
            Dim EntregadoNew As Double
            Dim OptometristaNew As Double
            Dim GerenteNew As Double
            Dim ventaDirectaNew As Double
            Dim Guardado As Boolean

            ' The save stops here only when ValidateChildren returns True and either the code or
            ' the description is empty; otherwise it goes on to the conversions.
            If ValidateChildren() = True And (Text1.Text = Nothing Or Text2.Text = Nothing) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' Each percentage loses its % sign before CDbl, so 12.50% becomes 12.50. Text that
            ' CDbl cannot read raises an exception, which the Catch reports.
            AtendidoNew = CDbl(Replace(Text3.Text, "%", ""))
            EntregadoNew = CDbl(Replace(Text4.Text, "%", ""))
            ventaDirectaNew = CDbl(Replace(Text6.Text, "%", ""))
            OptometristaNew = CDbl(Replace(Text7.Text, "%", ""))
            GerenteNew = CDbl(Replace(Text8.Text, "%", ""))
            With Rs
                ' This lookup decides between insert and update: no row (EOF) means the code is
                ' new.
                .Open("Select *FROM CARGOS Where COD_cAR = '" & SqlTexto(Text1.Text) & "'", Cn)
                If .EOF Then
                    ' Only an exact "Y" or "N" leads to an action. Any other PrivINC value skips
                    ' both branches, leaving Guardado False with no message shown.
                    If PrivINC = "Y" Then
                        ' Aten_Entr is stored as the sum of Atendido and Entregado, so 10 and 5
                        ' give 15. Autor_dsct is written as 0.
                        Cn.Execute("Insert Into CARGOS (Cod_Car,Des_Car,Atendido,Entregado,Aten_Entr,V_Directa,Examen_OPT,Gerente,Autor_dsct) Values ('" & SqlTexto(Text1.Text) & "', '" & SqlTexto(Text2.Text) & "', '" & AtendidoNew & "', '" & EntregadoNew & "', '" & (AtendidoNew + EntregadoNew) & "', '" & ventaDirectaNew & "', '" & OptometristaNew & "', '" & GerenteNew & "', '" & 0 & "')")
                        ' The audit row takes the form caption as PROCESO, the description as TIPO
                        ' and the code as NRO_TRANSACCION. It also records the date, a 24-hour
                        ' time and the user as code-name.
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Text & "','REGISTRO NUEVO','" & SqlTexto(Text2.Text) & "','" & SqlTexto(Text1.Text) & "',null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                        Guardado = True

                    ElseIf PrivINC = "N" Then
                        MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                    End If

                ElseIf Not .EOF Then
                    If PrivMOD = "Y" Then
                        ' Rewrites every column, including the recomputed Aten_Entr, and resets
                        ' autor_Dsct to 0, so an updated row has the same shape as an inserted
                        ' one.
                        Cn.Execute("Update CARGOS set Des_car = '" & SqlTexto(Text2.Text) & "', Atendido = '" & AtendidoNew & "', Entregado = '" & EntregadoNew & "', Aten_Entr = '" & (AtendidoNew + EntregadoNew) & "', V_Directa = '" & ventaDirectaNew & "', Examen_opt = '" & OptometristaNew & "', Gerente = '" & GerenteNew & "', autor_Dsct = '" & 0 & "' Where Cod_Car = '" & SqlTexto(Text1.Text) & "'")
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Text & "','REGISTRO MODIFICADO','" & SqlTexto(Text2.Text) & "','" & SqlTexto(Text1.Text) & "',null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                        Guardado = True
                    ElseIf PrivMOD = "N" Then
                        MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                    End If
                End If
                .Close()
            End With

            ' The confirmation and reset happen only when a write ran; a denied or skipped action
            ' leaves the form contents in place for the user.
            If Guardado Then
                MsgBox("Registro Actualizado", MsgBoxStyle.Information)
                Call Limpiar()
            End If
        Catch ex As Exception
            ' Closing Rs here, if it is still open after a failed step, lets the next Open in
            ' Buscar or a later save proceed.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btEliminar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btEliminar.Click
        ' Deleting the code in Text1 needs PrivELI "Y" and a Yes answer. A denied user also has
        ' the form cleared.
        If PrivELI = "Y" Then
            Dim Response As DialogResult
            Response = MessageBox.Show("Seguro en eliminar registro?", " eliminando producto", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If Response = DialogResult.Yes Then
                ' The audit row is written after the delete while Text1 and Text2 still hold the
                ' code and description. Limpiar runs last so that both statements can read those
                ' fields.
                Cn.Execute("Delete FROM CARGOS Where cod_car = '" & SqlTexto(Text1.Text) & "'")
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Text & "','REGISTRO ELIMINADO','" & SqlTexto(Text2.Text) & "','" & SqlTexto(Text1.Text) & "',null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")
                Call Limpiar()
            End If
        ElseIf PrivELI = "N" Then
            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
            Limpiar()
        End If
    End Sub

    Private Sub btSalir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSalir.Click
        Close()
    End Sub
    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking. Setting Checked to False here
    ''' therefore raises this handler again, and Buscar runs a second time.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton1.CheckedChanged
        Buscar()
        RadioButton1.Checked = False
    End Sub

    ''' <summary>
    ''' An empty code shows the required-field message on the error icon, and an empty message
    ''' clears the icon. If an exception occurs, its text is shown on the icon instead.
    ''' </summary>
    Private Sub Text1_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles Text1.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(CType(sender, Control), "")
            Else
                erroricono.SetError(CType(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(CType(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same required-field rule to the description as Text1_Validated applies to the
    ''' code.
    ''' </summary>
    Private Sub Text2_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles Text2.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(CType(sender, Control), "")
            Else
                erroricono.SetError(CType(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(CType(sender, Control), Err.Description)
        End Try
    End Sub
End Class
