''' <summary>
''' Dialog that collects a warehouse code, a brand code and sale and purchase tax choices, then
''' copies them into text boxes on frmCompMercancia when accepted. Lookups against TIPOPRO and
''' NOM_CATE fill the description boxes, either on Enter in a code box or when RadioButton1 or
''' RadioButton2 becomes checked. Both tax combos are filled from the IVA table on load. Their
''' change handlers set the Vtas_Loc, Comp_Loc and Impu_Loc fields that btAceptar_Click passes on.
''' Validated handlers mark empty code boxes with the error provider, and the accept check runs them
''' through ValidateChildren.
''' </summary>
Public Class frmCompSelTpoAlmacen

    ''' <summary>
    ''' The sale and purchase flags hold "S" when their combo names a taxed type and "N" for Exento.
    ''' Impu_Loc holds the IVA rate of whichever combo changed last.
    ''' </summary>
    Dim Comp_Loc As String
    Dim Vtas_Loc As String
    Dim Impu_Loc As String

    ''' <summary>
    ''' Resets the code and description boxes and rebuilds both tax combos with the same entries.
    ''' </summary>
    Sub Limpiar()
        txtCodAlmacen.Text = Nothing
        txtAlmacen.Text = Nothing
        txtCodMarca.Text = Nothing
        txtMarca.Text = Nothing

        cmbVtasImp.Items.Clear()
        cmbCompImp.Items.Clear()
        cmbCompImp.Items.Add("Exento")
        cmbVtasImp.Items.Add("Exento")

        ' Each IVA row adds one entry per recognised TIPO, so two rows with TIPO G would list
        ' Gravable twice. Other TIPO values add nothing.
        With Rs
            .Open("SELECT *FROM IVA", Cn)
            Do While Not .EOF
                If .Fields("TIPO").Value = "G" Then
                    cmbCompImp.Items.Add("Gravable")
                    cmbVtasImp.Items.Add("Gravable")
                End If
                If .Fields("TIPO").Value = "A" Then
                    cmbCompImp.Items.Add("Adicional")
                    cmbVtasImp.Items.Add("Adicional")
                End If
                If .Fields("TIPO").Value = "R" Then
                    cmbCompImp.Items.Add("Reducido")
                    cmbVtasImp.Items.Add("Reducido")
                End If
                .MoveNext()
            Loop
            .Close()
        End With

        ' Setting Text to a listed item selects it and raises SelectedIndexChanged, so the flags
        ' and rate get values before the user touches the combos.
        cmbVtasImp.Text = "Gravable"
        cmbCompImp.Text = "Gravable"
    End Sub

    Sub BusAlmacen()
        Dim ex As Exception
        Try
            With Rs
                ' Only rows with STATUS 'I' count. Single quotes in the code are doubled so that a
                ' value such as 0'1 stays inside the literal.
                .Open("SELECT *FROM dbo.TIPOPRO WHERE TIPO_PRO = '" & Replace(txtCodAlmacen.Text, "'", "''") & "' AND STATUS = 'I'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("DESCRIPCIO").Value) Then txtAlmacen.Text = .Fields("DESCRIPCIO").Value
                Else
                    If .EOF Then
                        MsgBox("No existe Almacén o pertenece a uno de servicio", MsgBoxStyle.Information)
                    End If
                End If
                .Close()
            End With
        Catch ex
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Sub BusMarca()
        Dim ex As Exception
        Try
            With Rs
                ' Brands are NOM_CATE rows with COD_USO '06', keyed by COD_DEFI. A found row with
                ' a null DESCRIPCIO leaves txtMarca unchanged.
                .Open("SELECT *FROM NOM_CATE WHERE COD_USO = '06' AND  COD_DEFI = '" & Replace(txtCodMarca.Text, "'", "''") & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("DESCRIPCIO").Value) Then txtMarca.Text = .Fields("DESCRIPCIO").Value
                Else
                    If .EOF Then
                        MsgBox("No existe marca y linea", MsgBoxStyle.Information)
                    End If
                End If
                .Close()
            End With
        Catch ex
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmCompSelTpoAlmacen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' ConectADO runs first because Limpiar queries the IVA table through Cn.
        ConectADO()
        Limpiar()
    End Sub

    Private Sub btAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btAceptar.Click
        ' And does not short-circuit, so ValidateChildren always runs and fires the Validated
        ' handlers that set the red icons. The message appears only when validation returns True
        ' but a code box is empty. When ValidateChildren returns False, the values are copied as
        ' well.
        If ValidateChildren() = True And (txtCodAlmacen.Text = Nothing Or txtCodMarca.Text = Nothing) Then
            MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
        Else
            With frmCompMercancia
                .txtTmpProd_Loc.Text = txtCodAlmacen.Text
                .txtTmpxPorc_IVA.Text = Impu_Loc
                .txtTmpVtas_Loc.Text = Vtas_Loc
                .txtTmpComp_Loc.Text = Comp_Loc
                .txtTmpCod_Marca.Text = txtCodMarca.Text
            End With
            Close()
        End If
    End Sub

    Private Sub txtCodAlmacen_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodAlmacen.KeyPress
        func.SoloNumeros(e)
        ' Enter with an empty box opens the frmConsAlmacenInv picker modally, and with a code it
        ' runs the lookup. FormAct is set to 21 beforehand.
        If e.KeyChar = Chr(13) Then
            FormAct = 21
            If txtCodAlmacen.Text = Nothing Then
                frmConsAlmacenInv.ShowDialog()
            Else
                BusAlmacen()
            End If
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If Not RadioButton1.Checked Then Exit Sub
        BusAlmacen()
        ' Clearing the check lets the hidden radio be checked again later. Clearing it also raises
        ' CheckedChanged, which returns at once while the radio is unchecked.
        RadioButton1.Checked = False
    End Sub

    Private Sub cmbVtasImp_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVtasImp.SelectedIndexChanged
        Impu_Loc = 0
        Dim operacion As String
        ' Example: "Adicional" gives Vtas_Loc "S" and operacion "A", and the IVA row with TIPO 'A'
        ' supplies Impu_Loc. With no such row, Impu_Loc stays 0.
        If cmbVtasImp.Text = "Exento" Then Vtas_Loc = "N" : operacion = "E"
        If cmbVtasImp.Text = "Gravable" Then Vtas_Loc = "S" : operacion = "G"
        If cmbVtasImp.Text = "Adicional" Then Vtas_Loc = "S" : operacion = "A"
        If cmbVtasImp.Text = "Reducido" Then Vtas_Loc = "S" : operacion = "R"

        With Rc
            .Open("SELECT *FROM IVA WHERE TIPO = '" & operacion & "'", Cn)
            If Not .EOF Then
                Impu_Loc = .Fields("IMPUESTO").Value
            End If
            .Close()
        End With
    End Sub

    ''' <summary>
    ''' Uses the same mapping as the sales combo but writes Comp_Loc, and it also overwrites the
    ''' shared Impu_Loc.
    ''' </summary>
    Private Sub cmbCompImp_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbCompImp.SelectedIndexChanged
        Impu_Loc = 0
        Dim operacion As String
        If cmbCompImp.Text = "Exento" Then Comp_Loc = "N" : operacion = "E"
        If cmbCompImp.Text = "Gravable" Then Comp_Loc = "S" : operacion = "G"
        If cmbCompImp.Text = "Adicional" Then Comp_Loc = "S" : operacion = "A"
        If cmbCompImp.Text = "Reducido" Then Comp_Loc = "S" : operacion = "R"

        With Rc
            .Open("SELECT *FROM IVA WHERE TIPO = '" & operacion & "'", Cn)
            If Not .EOF Then
                Impu_Loc = .Fields("IMPUESTO").Value
            End If
            .Close()
        End With
    End Sub

    Private Sub txtCodMarca_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodMarca.KeyPress
        If e.KeyChar = Chr(13) Then
            FormAct = 28
            If txtCodMarca.Text = Nothing Then
                frmConsMarcasInv.ShowDialog()
            Else
                BusMarca()
            End If
        End If
        ' func.enter runs for every key, after any Enter handling above.
        func.enter(e)
    End Sub
    Private Sub txtCodMarca_Validated(sender As Object, e As System.EventArgs) Handles txtCodMarca.Validated
        Try
            ' Empty text sets the required-field message, which shows the error icon, and
            ' non-empty text clears it.
            If DirectCast(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(DirectCast(sender, Control), "")
            Else
                erroricono.SetError(DirectCast(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(DirectCast(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same required-field rule as txtCodMarca_Validated.
    ''' </summary>
    Private Sub txtCodAlmacen_Validated(sender As Object, e As System.EventArgs) Handles txtCodAlmacen.Validated
        Try
            If DirectCast(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(DirectCast(sender, Control), "")
            Else
                erroricono.SetError(DirectCast(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(DirectCast(sender, Control), Err.Description)
        End Try
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Mirrors RadioButton1_CheckedChanged: it re-runs the brand lookup and unchecks the button
        ' so it can fire again.
        If Not RadioButton2.Checked Then Exit Sub
        BusMarca()
        RadioButton2.Checked = False
    End Sub
End Class
