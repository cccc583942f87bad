Imports ADODB

''' <summary>
''' Day's exchange rate per currency. Each save adds a TASACAM row dated today; the rest of the
''' program takes the row with the highest ID as the rate in force.
''' </summary>
Public Class frmTasaCambiaria
    Dim xMonLocal As String

    ''' <summary>
    ''' Builds a command with positional "?" parameters, bound in the order given as varchar text.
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

    Public Sub Limpiar()
        Text1.Text = Nothing
        lblFecha.Text = Today.ToShortDateString
        Text1.Focus()
    End Sub

    ''' <summary>
    ''' Foreign currencies (SUMON rows without MONEDA_LOCAL) go to the combo as "code - name"; the
    ''' local one is the currency the rate converts to.
    ''' </summary>
    Sub Monedas()
        Try
            cmbMoneda.Items.Clear()
            xMonLocal = Nothing
            With Rs
                .Open("SELECT *FROM SUMON", Cn)
                Do While Not .EOF
                    If Convert.ToString(.Fields("MONEDA_LOCAL").Value) = "x" Then
                        xMonLocal = .Fields("CODIGO").Value
                    Else
                        cmbMoneda.Items.Add(.Fields("CODIGO").Value & " - " & .Fields("TIP_MONEDA").Value)
                        If Convert.ToString(.Fields("MONEDA_PREDO").Value) = "x" Then
                            cmbMoneda.Text = .Fields("CODIGO").Value & " - " & .Fields("TIP_MONEDA").Value
                        End If
                    End If
                    .MoveNext()
                Loop
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' The last rates entered, newest first.
    ''' </summary>
    Sub Mostrar()
        Try
            DataGridView1.Rows.Clear()
            With Rs
                .Open("SELECT *FROM TASACAM ORDER BY ID DESC", Cn)
                Do While Not .EOF And DataGridView1.Rows.Count < 20
                    DataGridView1.Rows.Add(.Fields("FEC_CAMBIO").Value, .Fields("MONEDA_DE").Value, .Fields("MONEDA_A").Value, FormatNumber(.Fields("DIVISOR").Value, 3), .Fields("COD_EMP").Value)
                    .MoveNext()
                Loop
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmTasaCambiaria_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Monedas()
        Mostrar()
        Limpiar()
    End Sub

    Private Sub frmTasaCambiaria_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Close()
        ElseIf e.KeyCode = Keys.F10 Then
            btGuarda.PerformClick()
        End If
    End Sub

    Private Sub Text1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        func.soloPrecio(e)
        func.enter(e)
    End Sub

    ''' <summary>
    ''' frmValidaTasaBCV reads the official rate for the code in its TextBox1 and writes it into
    ''' Text1 here.
    ''' </summary>
    Private Sub btBCV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBCV.Click
        If cmbMoneda.Text = Nothing Then
            MsgBox("Seleccione moneda", MsgBoxStyle.Information)
            Exit Sub
        End If
        With frmValidaTasaBCV
            .TextBox1.Text = Mid(cmbMoneda.Text, 1, 3)
            .ShowDialog()
        End With
        Text1.Focus()
    End Sub

    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Dim xTasa As Double
        If cmbMoneda.Text = Nothing Then
            MsgBox("Seleccione moneda", MsgBoxStyle.Information)
            Exit Sub
        End If
        If Text1.Text = Nothing Then
            MsgBox("Ingrese tasa de cambio del día", MsgBoxStyle.Information)
            Text1.Focus()
            Exit Sub
        End If
        Try
            xTasa = Convert.ToDouble(Text1.Text)
            If xTasa <= 0 Then
                MsgBox("Tasa de cambio debe ser mayor a cero", MsgBoxStyle.Information)
                Exit Sub
            End If
            If PrivINC = "N" Then
                MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                Exit Sub
            End If
            Comando("INSERT INTO TASACAM (MONEDA_DE,FEC_CAMBIO,MULTIPLICA,MONEDA_A,DIVISOR,COD_EMP) VALUES (?, ?, '1', ?, ?, ?)", Mid(cmbMoneda.Text, 1, 3), Today.ToShortDateString, xMonLocal, CStr(xTasa), innCod_Usu).Execute()
            '********************AUDTORIA
            Comando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO NUEVO',?,null,null,null,?,null,?, ?, ?, ?)", Text, Mid(cmbMoneda.Text, 1, 3), CStr(xTasa), CStr(xTasa), Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
            '*********************
            ' The menu re-reads the latest rate, so today's date unlocks payment at once.
            frmMenu.ConsAdic()
            MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
            Mostrar()
            Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Close()
    End Sub
End Class
