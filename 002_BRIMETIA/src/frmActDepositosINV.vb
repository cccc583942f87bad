' Maintains the NOM_CATE rows whose COD_USO is '08' through one edit form. A code typed in
' txtCodigo is looked up and its description loaded. Save inserts or updates that row depending on
' whether the lookup finds it. Every insert, update and delete also writes a row to AUDITORIA.
' Database work goes through Cn and the recordset Rs, and each Rs.Open is followed by Rs.Close
' before the next query can reuse it. Limpiar resets the form after a failed lookup, a save, a
' delete or a refresh, and re-enables the code box that a successful lookup locks.
Imports System.IO.StreamWriter
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms



Public Class frmActDepositosINV

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a '...' SQL literal; for example a'b
    ''' becomes a''b, which the database reads back as a'b.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    Sub Limpiar()
        ' Setting Checked to False fires CheckedChanged only if it was True. The handler looks up
        ' only while the radio is checked.
        RadioButton1.Checked = False

        txtCodigo.Text = vbNullString
        txtDescripcion.Text = vbNullString


        txtCodigo.Enabled = True

        txtCodigo.Focus()

    End Sub

    Sub BusDeposito()


        Try

            ' The key is COD_USO '08' plus the typed code. On a match the description is filled in
            ' and the code box is locked, so a later save targets the same row.
            Rs.Open("SELECT *FROM NOM_CATE WHERE COD_USO = '08' AND  COD_DEFI = '" & SqlTexto(txtCodigo.Text) & "'", Cn)

            If Rs.EOF = False Then

                If IsDBNull(Rs.Fields("DESCRIPCIO").Value) = False Then txtDescripcion.Text = Rs.Fields("DESCRIPCIO").Value

                txtCodigo.Enabled = False


            ElseIf Rs.EOF = True Then
                ' With no match the user is told and the form is reset, leaving the code box
                ' editable for another try.
                MsgBox("No existe marca y linea", MsgBoxStyle.Information)
                Limpiar()
                txtCodigo.Enabled = True


            End If


            Rs.Close()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try


    End Sub


    Private Sub frmActDepositosINV_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmActDepositosINV_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub

    Private Sub txtCodigo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress

        func.SoloNumeros(e)

        ' Enter with an empty code opens frmConsDepositosInv modally; with a code it runs the
        ' lookup directly.
        If e.KeyChar = vbCr Then



            FormAct = 34
            If txtCodigo.Text = vbNullString Then
                frmConsDepositosInv.ShowDialog()
            Else

                BusDeposito()

            End If

        End If
        func.enter(e)
    End Sub

    Private Sub txtCodigo_Validated(sender As Object, e As System.EventArgs) Handles txtCodigo.Validated

        ' Marks an empty code with the error icon and clears the icon once the box has text.
        Try
            'validacion de caja de texto 
            If DirectCast(sender, System.Windows.Forms.TextBox).Text.Length > 0 Then
                Me.erroricono.SetError(sender, "")
            Else
                Me.erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub txtDescripcion_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDescripcion.KeyPress
        ' BeginInvoke runs the check after the key has been applied, so Text already includes the
        ' typed character; checked directly inside KeyPress, it would still see the old text.
        Me.BeginInvoke(New MethodInvoker(Sub()
        Try
            'validacion de caja de texto 
            If DirectCast(sender, System.Windows.Forms.TextBox).Text.Length > 0 Then
                Me.erroricono.SetError(sender, "")
            Else
                Me.erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(sender, Err.Description)
        End Try
                                         End Sub))
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Only a change to checked triggers a lookup, so the unchecking done in Limpiar fires this
        ' handler without querying.
        If RadioButton1.Checked Then BusDeposito()
    End Sub

    Private Sub btSalir_Click(sender As System.Object, e As System.EventArgs) Handles btSalir.Click
        Limpiar()
        Me.Close()
    End Sub

    Private Sub btGuarda_Click(sender As System.Object, e As System.EventArgs) Handles btGuarda.Click
        Try
            ' And and Or do not short-circuit here, so ValidateChildren always runs and refreshes
            ' the error icons. The message appears only when it returns True and either box is
            ' empty.
            If ValidateChildren = True And (txtCodigo.Text = vbNullString Or txtDescripcion.Text = vbNullString) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
                Exit Sub
            Else

                Rs.Open("SELECT *FROM NOM_CATE WHERE COD_USO = '08' AND  COD_DEFI = '" & SqlTexto(txtCodigo.Text) & "'", Cn)

                ' No row for this code leads to an insert; an existing row gets its description
                ' updated. Either way, the audit row stores the description as TIPO, the code as
                ' NRO_TRANSACCION, the current date and time, and the user as code-name.
                If Rs.EOF = True Then
                    Cn.Execute("INSERT INTO NOM_CATE (COD_USO,COD_DEFI,DESCRIPCIO) VALUES ('08','" & SqlTexto(txtCodigo.Text) & "','" & SqlTexto(txtDescripcion.Text) & "')")

                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO NUEVO','" & SqlTexto(txtDescripcion.Text) & "','" & SqlTexto(txtCodigo.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")

                ElseIf Rs.EOF = False Then

                    Cn.Execute("UPDATE NOM_CATE SET DESCRIPCIO = '" & SqlTexto(txtDescripcion.Text) & "' WHERE COD_USO = '08' AND  COD_DEFI = '" & SqlTexto(txtCodigo.Text) & "'")

                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO MODIFICADO','" & SqlTexto(txtDescripcion.Text) & "','" & SqlTexto(txtCodigo.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")


                End If

                Rs.Close()
                Limpiar()


            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
            ' Closing Rs here keeps a failed save from leaving it open, which would make the next
            ' Rs.Open fail.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
        End Try

    End Sub

    Private Sub btEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btEliminar.Click

        ' Deletion needs PrivELI "Y"; "N" shows a refusal, and any other value does nothing.
        If PrivELI = "Y" Then

            Dim Res As DialogResult


            Res = MessageBox.Show("Seguro en eliminar registro?", " eliminando producto", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Res = DialogResult.Yes Then
                ' The audit row is written before the delete, using whatever code and description
                ' are currently in the boxes.
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO ELIMINADO','" & SqlTexto(txtDescripcion.Text) & "','" & SqlTexto(txtCodigo.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")

                Cn.Execute("Delete FROM NOM_CATE WHERE COD_USO = '08' AND  COD_DEFI = '" & SqlTexto(txtCodigo.Text) & "'")
                Limpiar()
            End If

        ElseIf PrivELI = "N" Then

            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
            Limpiar()


        End If
    End Sub

    Private Sub btRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btRefresh.Click
        Limpiar()
    End Sub

    Private Sub txtCodigo_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtCodigo.TextChanged

    End Sub
End Class
