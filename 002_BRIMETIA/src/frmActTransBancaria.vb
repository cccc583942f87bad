''' <summary>
''' Records a new bank transaction for one company's account and keeps that account's closing
''' balance in step with it. Picking a company in Combo5 sets the shared company code xCod_Tit and
''' fills Combo1 with that company's accounts. Picking a type in Combo2 fills Combo3 with its
''' subtypes. Limpiar resets the form and proposes the next transaction ID. Typing an existing ID
''' and pressing Enter loads that transaction for viewing only, since btProceder saves only IDs that
''' are not yet in ITTRANS. A save inserts the transaction, adjusts SUCTA.SAL_FIN by the signed
''' amount and writes an AUDITORIA row.
''' </summary>
Public Class frmActTransBancaria
    ''' <summary>
    ''' Holds the account's closing balance, loaded when an account is picked in Combo1. Saving
    ''' does not use it: the amount is added to the balance stored at that moment.
    ''' </summary>
    Dim xMonFinCta As Double
    ''' <summary>
    ''' Set from the account's SAl_Ini whenever an account is picked in Combo1.
    ''' </summary>
    Dim xMonIniCta As Double

    ''' <summary>
    ''' Doubles every single quote so a value stays inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    Sub BusTrasac()
        Try
            ' Fills the form from the stored transaction whose Id matches Text1. If there is no
            ' match, the fields keep whatever they held.
            Rs.Open("Select *FROM ITTRANS Where Id = '" + SqlTexto(Text1.Text) + "'", Cn)
            If Not Rs.EOF Then
                DateTimePicker1.Value = CDate(Rs.Fields("Fecha").Value)
                ' Overwrites the shared company code, so the company shown here is also the one a
                ' later save would write.
                xCod_Tit = Rs.Fields("COD_EMPR").Value
                Rc.Open("Select *FROM GEMPRESA Where COD_Emp = '" + SqlTexto(xCod_Tit) + "'", Cn)
                If Not Rc.EOF Then
                    Combo5.Text = Rc.Fields("Nom_Emp").Value
                End If
                Rc.Close()
                Combo1.Text = Rs.Fields("NRO_CTA").Value
                Combo2.Text = Rs.Fields("TTRANSA").Value
                Combo3.Text = Rs.Fields("TIPO").Value
                Text2.Text = Rs.Fields("REF").Value
                Text3.Text = FormatNumber(Rs.Fields("monto").Value, 2)
            End If
            Rs.Close()


        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Sub ValidID_Carga()
        ' With the table read in descending ID order, the first row holds the highest ID. If that
        ' is 41, the proposed ID is 42, and an empty table gives 1.
        Rs.Open("Select *FROM ITTRANS order by ID DESC", Cn)
        If Rs.EOF Then
            Text1.Text = 1
        Else
            If Not Rs.EOF Then
                Text1.Text = Rs.Fields("ID").Value + 1
            End If
        End If
        Rs.Close()

    End Sub
    ''' <summary>
    ''' Resets the form to a blank entry for the current company. It is called on load, after every
    ''' save attempt and from Button3.
    ''' </summary>
    Sub Limpiar()
        Try
            Text1.Text = Nothing
            Text2.Text = Nothing
            Text3.Text = FormatNumber(0, 2)
            ' The account list is emptied here and is refilled only by the Combo5 selection
            ' handler.
            Combo1.Items.Clear()
            Combo5.Items.Clear()
            Combo2.Text = "Débitos"
            DateTimePicker1.Value = Today

            'cargar empresa Obligatorio
            If xCod_Tit = Nothing Then xCod_Tit = "00001"
            Rs.Open("Select *FROM GEMPRESA order by Cod_EMP asc", Cn)
            Do While Not Rs.EOF
                Combo5.Items.Add(Rs.Fields("Nom_Emp").Value)
                Rs.MoveNext()
            Loop
            Rs.Close()
            ' Shows the name of the current company code among the names just loaded.
            Rs.Open("SELECT *FROM GEMPRESA WHERE COD_EMP = '" & SqlTexto(xCod_Tit) & "'")
            If Not Rs.EOF Then
                Combo5.Text = Rs.Fields("NOM_EMP").Value
            End If
            Rs.Close()
            ValidID_Carga()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmActTransBancaria_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


    Private Sub frmActTransBancaria_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is opened before Limpiar, because Limpiar queries GEMPRESA and ITTRANS at
        ' once.
        ConectADO()
        Limpiar()
    End Sub

    Private Sub btProceder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btProceder.Click

        ' The empty-field checks cover the same controls that the Validated handlers below mark
        ' with ErrorIco.
        If ValidateChildren() And (Text1.Text = Nothing Or Combo1.Text = Nothing Or Combo2.Text = Nothing Or Text2.Text = Nothing Or Text3.Text = Nothing) Then
            MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Exit Sub
        End If

        Dim xMonto As Double

        Rs.Open("Select *FROM ITTRANS Where Id = '" + SqlTexto(Text1.Text) + "'", Cn)

        ' A save only ever creates a row. If the ID already exists, the else branch refuses the
        ' save and leaves the stored transaction unchanged.
        If Rs.EOF = True Then

            ' Only "Y" saves and "N" shows a refusal. Any other value of PrivINC skips both
            ' without a message.
            If PrivINC = "Y" Then

                ' The sign is taken from the transaction type. With Text3 = "150.00", Débitos
                ' gives +150 and Créditos gives -150. Any other Combo2 text leaves xMonto at 0, so
                ' the balance would not change.
                If Combo2.Text = "Débitos" Then
                    xMonto = Convert.ToDouble(Text3.Text)
                End If


                If Combo2.Text = "Créditos" Then
                    xMonto = -Convert.ToDouble(Text3.Text)
                End If

                ' MONTO stores the amount as entered, without the sign, so the direction of a
                ' stored row is known only from TTRANSA.
                Cn.Execute("Insert Into ITTRANS (ID,COD_EMPR,NRO_CTA,TTRANSA,TIPO,REF,MONTO,FECHA) Values ('" & SqlTexto(Text1.Text) & "', '" & SqlTexto(xCod_Tit) & "', '" & SqlTexto(Combo1.Text) & "', '" & SqlTexto(Combo2.Text) & "', '" & SqlTexto(Combo3.Text) & "', '" & SqlTexto(Text2.Text) & "', '" & Convert.ToDouble(Text3.Text) & "', '" & DateTimePicker1.Value & "')")
                ' Adds the signed amount to the balance as stored now, so a posting made since the
                ' account was selected is kept.
                Cn.Execute("Update SUCTA Set SAL_FIN = SAL_FIN + '" & xMonto & "' Where nro_CTA = '" & SqlTexto(Combo1.Text) & "'")

                ' The audit row takes the form caption as PROCESO, the reference Text2 as
                ' NRO_VENTA, the amount text as typed for both MONTO and TOTAL, and the user as
                ' code-name.
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Text) & "','REGISTRO NUEVO','" & SqlTexto(Combo3.Text) & "','" & SqlTexto(Text1.Text) & "','" & SqlTexto(Text2.Text) & "',null,'" & SqlTexto(Text3.Text) & "',null,'" & SqlTexto(Text3.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")

                MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
            ElseIf PrivINC = "N" Then
                MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
            End If
        Else
            If Not Rs.EOF Then
                MsgBox("Comando no permitido, registre uno nuevo", MsgBoxStyle.Information)
            End If
        End If

        ' The lookup is closed and the form reset whether the save succeeded, was denied or was
        ' refused.
        Rs.Close()
        Limpiar()

    End Sub


    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Limpiar()
    End Sub


    Private Sub Combo5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo5.SelectedIndexChanged

        Try
            ' Finds the company code by its display name. If no name matches, xCod_Tit keeps its
            ' previous value and the accounts of that company are listed.
            Rx.Open("Select *FROM GEMPRESA Where Nom_Emp = '" + SqlTexto(Combo5.Text) + "'", Cn)
            If Not Rx.EOF Then
                xCod_Tit = Rx.Fields("Cod_Emp").Value
            End If
            Rx.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

        ' The account list is loaded in its own Try, so a failed name lookup still lets the
        ' accounts of the current code load.
        Try
            Combo1.Items.Clear()

            ' Lists only accounts whose Status is null, so accounts with any status value set
            ' cannot be picked for a transaction.
            Rx.Open("Select *FROM SUCTA Where cOD_Emp = '" + SqlTexto(xCod_Tit) + "' and Status is null", Cn)
            Do While Not Rx.EOF
                Combo1.Items.Add(Rx.Fields("NRO_CTA").Value)
                Rx.MoveNext()
            Loop
            Rx.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub Combo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo2.SelectedIndexChanged
        ' Rebuilds the subtype list each time the type changes and preselects its first entry, so
        ' Combo3 never keeps a subtype from the other type.
        Combo3.Items.Clear()


        If Combo2.Text = "Débitos" Then
            Combo3.Items.Add("Transferencias")
            Combo3.Items.Add("Depósitos")
            Combo3.Items.Add("Tarjetas")
            Combo3.Items.Add("Otros Abono")
            Combo3.Text = "Transferencias"
        ElseIf Combo2.Text = "Créditos" Then
            Combo3.Items.Add("Cheque Emitido")
            Combo3.Items.Add("Cheque Devuelto")
            Combo3.Items.Add("Depósitos")
            Combo3.Items.Add("Transferencias")
            Combo3.Items.Add("Otros Pagos")
            Combo3.Text = "Cheque Emitido"
        End If

    End Sub

    ''' <summary>
    ''' Caches the account's opening and closing balances.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        Try
            Rx.Open("Select *FROM SUCTA Where Nro_CTA = '" + SqlTexto(Combo1.Text) + "'", Cn)
            If Not Rx.EOF Then
                xMonIniCta = Rx.Fields("SAl_Ini").Value
                xMonFinCta = Rx.Fields("Sal_Fin").Value
            End If
            Rx.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Combo5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo5.KeyPress
        func.enter(e)
    End Sub


    Private Sub Combo2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo2.KeyPress
        func.enter(e)
    End Sub

    Private Sub Text1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
        ' The Enter key in the ID box triggers the lookup of an existing transaction.
        If e.KeyChar = Chr(13) Then
            BusTrasac()
            Exit Sub
        End If
    End Sub

    Private Sub Combo1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo1.KeyPress
        func.enter(e)
    End Sub

    Private Sub Combo3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo3.KeyPress
        func.enter(e)
    End Sub

    Private Sub DateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        func.enter(e)
    End Sub

    Private Sub Text2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
        func.enter(e)
    End Sub

    Private Sub Text3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text3.KeyPress
        ' The amount box runs its own key filter before the shared Enter handling.
        func.soloPrecio(e)
        func.enter(e)
    End Sub


    Private Sub Text1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text1.Validated
        ' Each Validated handler clears the field's error icon when it has text and sets the
        ' "required" message when it is empty. The message shown on a failed save points the user
        ' to these icons.
        If CType(sender, TextBox).Text <> Nothing Then
            ErrorIco.SetError(sender, "")
            Exit Sub
        Else
            ErrorIco.SetError(sender, "Este datos es obligatorio")
            Exit Sub
        End If
    End Sub

    Private Sub Combo1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo1.Validated
        If CType(sender, ComboBox).Text <> Nothing Then
            ErrorIco.SetError(sender, "")
            Exit Sub
        Else
            ErrorIco.SetError(sender, "Este datos es obligatorio")
            Exit Sub
        End If
    End Sub

    Private Sub Combo2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo2.Validated
        If CType(sender, ComboBox).Text <> Nothing Then
            ErrorIco.SetError(sender, "")
            Exit Sub
        Else
            ErrorIco.SetError(sender, "Este datos es obligatorio")
            Exit Sub
        End If
    End Sub

    Private Sub Text2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text2.Validated
        If CType(sender, TextBox).Text <> Nothing Then
            ErrorIco.SetError(sender, "")
            Exit Sub
        Else
            ErrorIco.SetError(sender, "Este datos es obligatorio")
            Exit Sub
        End If
    End Sub

    Private Sub Text3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text3.Validated
        If CType(sender, TextBox).Text <> Nothing Then
            ErrorIco.SetError(sender, "")
            Exit Sub
        Else
            ErrorIco.SetError(sender, "Este datos es obligatorio")
            Exit Sub
        End If
    End Sub

    Private Sub Combo3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo3.SelectedIndexChanged
        Combo3.Text = Combo3.Text
    End Sub
End Class
