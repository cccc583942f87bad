' A Windows form for creating, looking up and editing employee rows in the EMPL table, using the
' ADODB connection Cn and the recordsets Rs and Rx. On load it fills the position and status
' lists, then calls Nuevo to propose the next free code. Pressing Enter in the code box runs
' Buscar, which loads an existing row. Guarda inserts or updates the row and writes a matching
' AUDITORIA entry. The fields xCod_Cargo and xStatus carry the position code and the one-letter
' status between the combo handlers, Buscar, Nuevo and Guarda.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports ADODB

Public Class frmEmpleado

    ''' <summary>
    ''' COD_CAR of the chosen position. Set by cmbCargo_SelectedIndexChanged or Buscar, cleared by
    ''' Nuevo and written by Guarda.
    ''' </summary>
    Private xCod_Cargo As String
    ''' <summary>
    ''' One-letter status, "A" for Activo or "E" for Egresado, taken from the status combo's text.
    ''' </summary>
    Private xStatus As String

    ''' <summary>
    ''' Doubles single quotes so text stays inside a quoted SQL literal, e.g. a'b becomes a''b.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Keyboard shortcuts: Esc closes the form, F3 opens the employee search, F2 starts a new
    ''' record and F10 saves.
    ''' </summary>
    Private Sub frmEmpleado_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf e.KeyCode = Keys.F3 Then
            frmConsEmpl.ShowDialog()
            txtCod_Users.Focus()
        ElseIf e.KeyCode = Keys.F2 Then
            Call Nuevo()
        ElseIf e.KeyCode = Keys.F10 Then
            Call Guarda()
        End If

    End Sub

    Private Sub frmEmpleado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ConectADO()

        Try
            With Rs
                ' The position combo holds only descriptions. cmbCargo_SelectedIndexChanged maps
                ' the chosen text back to COD_CAR.
                .Open("Select *from CARGOS", Cn)
                Do While Not .EOF
                    cmbCargo.Items.Add(.Fields!DES_CAR.Value)
                    .MoveNext()
                Loop
                .Close()
            End With

            cmbStatus.Items.Add("Activo")
            cmbStatus.Items.Add("Egresado")

            ' Runs last, so the form opens with a proposed code and status Activo.
            Nuevo()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' If no row matches the code, the fields keep their previous values, and xCod_Cargo is left as
    ''' it was for the position lookup.
    ''' </summary>
    Sub Buscar()
        Try
            With Rs
                .Open("Select *from EMPL where COD_EMP = '" & SqlTexto(txtCod_Users.Text) & "'", Cn)
                If Not .EOF Then
                    txtNom_Users.Text = .Fields!NOMBRE.Value
                    xCod_Cargo = .Fields!COD_CAR.Value
                    xStatus = .Fields!STATUS.Value
                    DateTimePicker1.Value = .Fields!FEC_ING.Value

                    ' FEC_DESACT can be null. In that case the picker keeps whatever value it
                    ' already had.
                    If Not IsDBNull(.Fields!FEC_DESACT.Value) Then
                        DateTimePicker2.Value = .Fields!FEC_DESACT.Value
                    End If

                End If
                .Close()
            End With

            With Rs
                ' Runs only after the first query is closed, because both queries reuse Rs.
                .Open("Select *from CARGOS where COD_CAR = '" & SqlTexto(xCod_Cargo) & "'", Cn)
                If Not .EOF Then
                    cmbCargo.Text = .Fields!DES_CAR.Value
                End If
                .Close()
            End With

            If xStatus = "A" Then cmbStatus.Text = "Activo"

            If xStatus = "E" Then
                ' Setting the combo to "Egresado" raises cmbStatus_SelectedIndexChanged, which
                ' resets DateTimePicker2 to Today. Saving and restoring the value keeps the date
                ' loaded from the row.
                Dim xFecDesact As Date = DateTimePicker2.Value
                cmbStatus.Text = "Egresado"
                DateTimePicker2.Value = xFecDesact


                ' A discharged employee is shown read-only. Only Nuevo enables these controls
                ' again.
                txtCod_Users.Enabled = False
                txtNom_Users.Enabled = False
                cmbCargo.Enabled = False
                cmbStatus.Enabled = False
                DateTimePicker1.Enabled = False
                DateTimePicker2.Enabled = False
            End If

            ' Codes 00001 and 00003 cannot have their status changed here.
            If txtCod_Users.Text = "00001" Or txtCod_Users.Text = "00003" Then
                cmbStatus.Enabled = False
            End If


        Catch ex As Exception
            MessageBox.Show(Err.Description)
            If Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Proposes the next code as the top COD_EMP plus one. Zero-padded codes sort correctly in
    ''' descending order, so a top row "00041" gives 42. An empty table gives 1.
    ''' </summary>
    Sub Nuevo()
        Try
            Dim xCod As Integer
            With Rs
                .Open("SELECT *FROM EMPL ORDER BY COD_EMP DESC", Cn)
                If Not .EOF Then
                    xCod = .Fields("COD_EMP").Value + 1
                Else
                    xCod = 1
                End If
                .Close()
            End With

            ' Left-pads to five digits, e.g. 42 becomes "00042". Codes of five or more digits are
            ' left unchanged.
            txtCod_Users.Text = xCod
            If Len(txtCod_Users.Text) = 1 Then txtCod_Users.Text = "0000" & xCod
            If Len(txtCod_Users.Text) = 2 Then txtCod_Users.Text = "000" & xCod
            If Len(txtCod_Users.Text) = 3 Then txtCod_Users.Text = "00" & xCod
            If Len(txtCod_Users.Text) = 4 Then txtCod_Users.Text = "0" & xCod

            txtNom_Users.Text = vbNullString
            cmbCargo.Text = vbNullString
            xCod_Cargo = vbNullString

            xStatus = "A"

            ' Setting the status text can fire cmbStatus_SelectedIndexChanged. The explicit hiding
            ' below leaves the discharge date hidden either way.
            cmbStatus.Text = "Activo"
            DateTimePicker1.Value = Today
            DateTimePicker2.Value = Today
            Label7.Visible = False
            DateTimePicker2.Visible = False

            txtCod_Users.Enabled = True
            txtNom_Users.Enabled = True
            cmbCargo.Enabled = True
            cmbStatus.Enabled = True
            DateTimePicker1.Enabled = True
            DateTimePicker2.Enabled = True

            txtNom_Users.Focus()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Code 00001 is refused. For any other code, a missing row is inserted, while an existing row
    ''' has its name and position updated. Each branch writes an AUDITORIA row with the form
    ''' caption, the action, name, code, date, time and current user.
    ''' </summary>
    Sub Guarda()
        Try
            If Not txtCod_Users.Text = "00001" Then
                With Rs
                    .Open("SELECT *FROM EMPL Where COD_EMP = '" & SqlTexto(txtCod_Users.Text) & "'", Cn)
                    If .EOF Then
                        ' A new row gets STATUS and FEC_ING but no FEC_DESACT. Dates are
                        ' concatenated in their default string form.
                        Cn.Execute("INSERT INTO EMPL (COD_EMP,NOMBRE,COD_CAR,FEC_ING,STATUS) VALUES ('" & SqlTexto(txtCod_Users.Text) & "','" & SqlTexto(txtNom_Users.Text) & "','" & SqlTexto(xCod_Cargo) & "','" & DateTimePicker1.Value & "','" & xStatus & "')")
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO NUEVO','" & SqlTexto(txtNom_Users.Text) & "','" & SqlTexto(txtCod_Users.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu & "-" & innNom_Usu) & "')")

                    ElseIf Not .EOF Then
                        Cn.Execute("UPDATE EMPL SET NOMBRE = '" & SqlTexto(txtNom_Users.Text) & "', COD_CAR = '" & SqlTexto(xCod_Cargo) & "' Where COD_EMP = '" & SqlTexto(txtCod_Users.Text) & "'")
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO MODIFICADO','" & SqlTexto(txtNom_Users.Text) & "','" & SqlTexto(txtCod_Users.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu & "-" & innNom_Usu) & "')")


                        ' Status and discharge date are written only when the status becomes "E".
                        ' The update never writes "A" back.
                        If xStatus = "E" Then
                            Cn.Execute("UPDATE EMPL SET STATUS = '" & xStatus & "', FEC_DESACT = '" & DateTimePicker2.Value & "' Where COD_EMP = '" & SqlTexto(txtCod_Users.Text) & "'")
                        End If
                    End If
                    .Close()
                End With

                ' Shown after either the insert or the update.
                MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
            Else
                MsgBox("Registro no actualizado, no se puede modificar el súper usuario", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
            If Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
        End Try
    End Sub
    Private Sub btConsUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btConsUsers.Click
        ' Sets FormAct to 2 before opening the search dialog; the F3 shortcut does not set it.
        FormAct = 2
        frmConsEmpl.ShowDialog()
        txtCod_Users.Focus()
    End Sub

    Private Sub txtCod_Users_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCod_Users.KeyPress

        ' func.SoloNumeros gets the key first. Enter (Chr(13)) then looks up the typed code and
        ' moves on to the name.
        func.SoloNumeros(e)
        If e.KeyChar = Chr(13) Then
            Call Buscar()
            txtNom_Users.Focus()
        End If
    End Sub
    Private Sub cmbCargo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbCargo.KeyPress
        If e.KeyChar = Chr(13) Then
            cmbStatus.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Uses Rx, not Rs, to map the chosen description to COD_CAR. If no row matches, xCod_Cargo
    ''' keeps its earlier value.
    ''' </summary>
    Private Sub cmbCargo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCargo.SelectedIndexChanged
        Try
            With Rx
                .Open("Select *from CARGOS WHERE DES_CAR = '" & SqlTexto(cmbCargo.Text) & "'", Cn)
                If Not .EOF Then
                    xCod_Cargo = .Fields!COD_CAR.Value
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNuevo.Click
        Call Nuevo()
    End Sub
    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Call Guarda()
    End Sub
    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub
    Private Sub txtNom_Users_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNom_Users.KeyPress
        If e.KeyChar = Chr(13) Then
            cmbCargo.Focus()
        End If
    End Sub

    Private Sub cmbStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatus.SelectedIndexChanged
        ' Takes the first letter, so "Activo" gives "A" and "Egresado" gives "E". Choosing
        ' Egresado shows the discharge date and resets it to Today.
        xStatus = Mid(cmbStatus.Text, 1, 1)

        If xStatus = "A" Then
            Label7.Visible = False
            DateTimePicker2.Visible = False
        ElseIf xStatus = "E" Then
            Label7.Visible = True
            DateTimePicker2.Value = Today
            DateTimePicker2.Visible = True
        End If
    End Sub

    Private Sub txtCod_Users_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCod_Users.TextChanged

    End Sub
End Class
