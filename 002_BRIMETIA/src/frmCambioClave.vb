' Changes a user's password stored in the CLAVE table. The code typed in TextBox1 is zero-padded
' and looked up among active EMPL rows to show the name and the old-password field. On update, the
' stored CLAVE value goes through DESENCRIPTAR and is compared with the old password, the new one
' is encrypted with ENCRIPTAR and written back if both new entries match, and an AUDITORIA row is
' inserted. Each query is built by ComandoSql and opened on the recordset rs, which each handler
' closes before it returns.
Imports ADODB

Public Class frmCambioClave

  ''' <summary>
  ''' Binds each value, in order, as an input adVarWChar parameter for the matching "?" placeholder.
  ''' Nothing becomes "", and the size is at least 1, so "00042" gets size 5 and "" gets size 1.
  ''' </summary>
  Private Function ComandoSql(ByVal sql As String, ByVal ParamArray valores() As String) As ADODB.Command
    Dim comando As New ADODB.Command
    comando.ActiveConnection = Cn
    comando.CommandText = sql
    For Each valor As String In valores
      Dim texto As String = If(valor, "")
      comando.Parameters.Append(comando.CreateParameter(, DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, Math.Max(1, Len(texto)), texto))
    Next
    Return comando
  End Function

  Public Sub busLogin()
    ' Left-pads the code to five digits: "42" has length 2 and becomes "00042". Once padded, the
    ' later checks fail, so each code is padded only once, and codes of five or more characters
    ' stay unchanged.
    If Len(TextBox1.Text) = 1 Then TextBox1.Text = "0000" + TextBox1.Text
    If Len(TextBox1.Text) = 2 Then TextBox1.Text = "000" + TextBox1.Text
    If Len(TextBox1.Text) = 3 Then TextBox1.Text = "00" + TextBox1.Text
    If Len(TextBox1.Text) = 4 Then TextBox1.Text = "0" + TextBox1.Text

    Dim CMD As Recordset = rs
    CMD.Open(ComandoSql("Select *FROM EMPL Where COD_EMP = ? and STATUS = 'A'", TextBox1.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
    If Not CMD.EOF Then
      innCod_Usu = CMD.Fields("Cod_Emp").Value
      TextBox2.Text = CMD.Fields("NOMBRE").Value

      ' The old-password field is cleared and shown for every code except "00002", which leaves it
      ' as it was.
      If Not CMD.Fields("COD_EMP").Value = "00002" Then
        TextBox3.Text = Nothing
        TextBox3.Visible = True
        Label2.Visible = True
      End If
    End If
    CMD.Close()
    CMD = Nothing
  End Sub

  Sub Limpiar()
    TextBox1.Text = Nothing
    TextBox2.Text = Nothing
    TextBox3.Text = Nothing
    TextBox4.Text = Nothing
    TextBox5.Text = Nothing

    ' Refills the code with innCod_Usu. Setting RadioButton1 raises CheckedChanged, which runs
    ' busLogin for that code.
    TextBox1.Text = innCod_Usu
    RadioButton1.Checked = True
  End Sub

  ''==============================================================
  ''================== EVENTOS PRINCIPALES =======================
  ''==============================================================

  Private Sub frmCambioClave_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
    If e.KeyCode = Keys.Escape Then Me.Close()
  End Sub

  Private Sub frmCambioClave_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    ConectADO()
    Limpiar()
  End Sub

  Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
    Me.Close()
  End Sub

  Private Sub btActualizar_Click(sender As Object, e As EventArgs) Handles btActualizar.Click
    ' Blocks the update only when ValidateChildren returns True and a required field is empty. The
    ' red icons come from the Validated handlers below.
    If Me.ValidateChildren = True And (TextBox1.Text = Nothing Or TextBox3.Text = Nothing Or TextBox4.Text = Nothing Or TextBox5.Text = Nothing) Then
      MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
      Exit Sub
    End If
    Dim rst As Recordset = rs
    rst.Open(ComandoSql("Select *FROM CLAVE Where UsuARIO = ?", TextBox1.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)

    ' When CLAVE has no row for the code, nothing is updated and no message is shown.
    If Not rst.EOF Then
      ' DESENCRIPTAR leaves its result in Desencri1, which the old password must equal.
      Call DESENCRIPTAR(rst.Fields("CLAVE").Value)
      If TextBox3.Text = Desencri1 Then
        ' ENCRIPTAR puts its result in Encripta1, which the UPDATE below stores. It is only
        ' written when both new-password boxes match.
        ENCRIPTAR(TextBox5.Text)
        If TextBox4.Text = TextBox5.Text Then
          ' The update runs first, then the audit row: Me.Text as PROCESO, the employee name as
          ' TIPO, the code as NRO_TRANSACCION, the current date and time as strings, and
          ' innCod_Usu joined to innNom_Usu with "-".
          ComandoSql("UpDaTe CLAVE SET Clave = ? Where Usuario = ?", Encripta1, TextBox1.Text).Execute()
          MsgBox("Clave Actualizado satisfactoriamente", MsgBoxStyle.Information)
          'agregando monitoreso para cambio de clave a tbl audit
          ComandoSql("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA," & _
                    "MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO ACTUALIZADO'," & _
                    "?,?,null,null,null,null,null, ?, ?, ?)", Me.Text, TextBox2.Text, TextBox1.Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
        Else
          MsgBox("Verifique la Clave Ingresada", MsgBoxStyle.Information)
        End If
      Else
        MsgBox("Clave Anterior Invalida", MsgBoxStyle.Information)
      End If
    End If
    rst.Close()
    rst = Nothing

  End Sub

  Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
    func.SoloNumeros(e)
    ' Enter on an empty code opens frmConsEmpl with FormAct set to 82. Otherwise it looks up the
    ' typed code.
    If e.KeyChar = Chr(Keys.Enter) Then
      If TextBox1.Text = Nothing Then
        FormAct = 82
        frmConsEmpl.ShowDialog()
      Else
        Call busLogin()
      End If

    End If
    func.enter(e)
  End Sub

  Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton1.CheckedChanged
    Call busLogin()
    ' Clearing the check lets the next Limpiar setting it to True raise CheckedChanged again.
    RadioButton1.Checked = False
  End Sub

  Private Sub TextBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox3.KeyPress
    func.enter(e)
  End Sub

  Private Sub TextBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox4.KeyPress
    func.enter(e)
  End Sub

  Private Sub TextBox5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox5.KeyPress
    func.enter(e)
  End Sub

  ''' <summary>
  ''' An empty box gets the "required" error icon, and a filled one clears it. The update message
  ''' relies on these icons.
  ''' </summary>
  Private Sub TextBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Validated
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

  ''' <summary>
  ''' Same required-field rule for the old password.
  ''' </summary>
  Private Sub TextBox3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.Validated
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

  ''' <summary>
  ''' Same rule for the new password.
  ''' </summary>
  Private Sub TextBox4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.Validated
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

  ''' <summary>
  ''' Same rule for the new-password entry that TextBox4 must match.
  ''' </summary>
  Private Sub TextBox5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.Validated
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

End Class
