' Edits the cheque print layout that PARCHEQ stores for each bank. Choosing a bank looks up its
' COD_BANC in SUBAN and puts it in xCodBanco. The eighteen boxes are then filled from that bank's
' PARCHEQ row, or from the Sugerido defaults when the bank has no row. Saving requires a bank and
' all eighteen boxes, inserts or updates the row, and then writes an AUDITORIA entry. The shared
' recordset Rs is opened and closed around each query because other code reuses it.
Imports ADODB

''' <summary>
''' Cheque print layout per bank (PARCHEQ): position X/Y and font size of each field that
''' frmOrdenPago draws on the cheque. A bank without a row here cannot pay by cheque.
''' </summary>
Public Class frmCheque
    ''' <summary>
    ''' COD_BANC of the chosen bank. It is Nothing until a bank is chosen, and Limpiar resets it,
    ''' which blocks saving until a bank is chosen again.
    ''' </summary>
    Dim xCodBanco As String

    ''' <summary>
    ''' Binds each value as an input text parameter, in the order of the ? marks. A Nothing value is
    ''' bound as an empty string.
    ''' </summary>
    Private Function Comando(ByVal sql As String, ByVal ParamArray valores() As String) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandText = sql
        For Each valor As String In valores
            Dim texto As String = If(valor, "")
            ' The size is at least 1, so an empty value still gets a nonzero length.
            cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(texto.Length, 1), texto))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' The 18 boxes in PARCHEQ column order: X, Y and size for amount, payee, amount in words,
    ''' date, expiry note and "no endosable".
    ''' </summary>
    Private Function Campos() As TextBox()
        Return New TextBox() {txtMonX, txtMonY, txtBenX, txtBenY, txtCanX, txtCanY, txtFecX, txtFecY, txtCadX, txtCadY, txtEndX, txtEndY,
                              txtMonF, txtBenF, txtCanF, txtFecF, txtEndF, txtCadF}
    End Function

    ''' <summary>
    ''' Campos, Columnas and Sugerido are read by the same index, and btGuarda_Click builds both its
    ''' INSERT column list and its UPDATE SET list from Columnas.
    ''' </summary>
    Private Shared ReadOnly Columnas() As String = {"COR_MON_X", "COR_MON_Y", "COR_BEN_X", "COR_BEN_Y", "COR_CAN_X", "COR_CAN_Y", "COR_FEC_X", "COR_FEC_Y", "COR_CAD_X", "COR_CAD_Y", "COR_END_X", "COR_END_Y",
                                                    "FontZ_Mon", "FontZ_Ben", "FontZ_Cif", "FontZ_Fec", "FontZ_End", "FontZ_Cad"}

    ' A new bank starts from this layout (same order as Columnas), to be adjusted to its cheque.
    Private Shared ReadOnly Sugerido() As String = {"560", "40", "110", "85", "110", "110", "60", "150", "450", "165", "450", "185",
                                                    "10", "10", "9", "10", "8", "8"}

    Sub Limpiar()
        cmbBanco.Text = Nothing
        xCodBanco = Nothing
        For Each t As TextBox In Campos()
            t.Text = Nothing
        Next
        cmbBanco.Focus()
    End Sub

    Sub Bancos()
        Try
            cmbBanco.Items.Clear()
            With Rs
                .Open("SELECT *FROM SUBAN ORDER BY NOM_BANC", Cn)
                Do While Not .EOF
                    cmbBanco.Items.Add(.Fields("NOM_BANC").Value)
                    .MoveNext()
                Loop
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmCheque_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Bancos()
        Limpiar()
    End Sub

    Private Sub frmCheque_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Close()
        ElseIf e.KeyCode = Keys.F10 Then
            ' Saving goes through the button, so F10 runs the same checks as a click.
            btGuarda.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Loads the bank's saved layout, or the suggested one when it has none yet.
    ''' </summary>
    Private Sub cmbBanco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBanco.SelectedIndexChanged
        Dim t() As TextBox = Campos()
        Try
            With Rs
                .Open(Comando("SELECT *FROM SUBAN WHERE NOM_BANC = ?", cmbBanco.Text))
                ' When no SUBAN row matches the text, xCodBanco keeps its previous value.
                If Not .EOF Then xCodBanco = .Fields("COD_BANC").Value
                .Close()
            End With
            With Rs
                .Open(Comando("SELECT *FROM PARCHEQ WHERE COD_BANCO = ?", xCodBanco))
                For i As Integer = 0 To Columnas.Length - 1
                    ' With no PARCHEQ row, every box takes its default, e.g. txtMonX gets 560 and
                    ' txtCanF gets 9.
                    If .EOF Then
                        t(i).Text = Sugerido(i)
                    Else
                        t(i).Text = Convert.ToString(.Fields(Columnas(i)).Value)
                    End If
                Next
                lblEstado.Text = If(.EOF, "Formato nuevo", "Formato guardado")
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Campo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMonX.KeyPress, txtMonY.KeyPress, txtBenX.KeyPress, txtBenY.KeyPress, txtCanX.KeyPress, txtCanY.KeyPress, txtFecX.KeyPress, txtFecY.KeyPress, txtCadX.KeyPress, txtCadY.KeyPress, txtEndX.KeyPress, txtEndY.KeyPress, txtMonF.KeyPress, txtBenF.KeyPress, txtCanF.KeyPress, txtFecF.KeyPress, txtEndF.KeyPress, txtCadF.KeyPress
        func.soloPrecio(e)
        func.enter(e)
    End Sub

    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Dim t() As TextBox = Campos()
        ' There are Columnas.Length + 1 = 19 slots: 18 layout values and then COD_BANCO. This
        ' matches the 19 marks in the INSERT and the 18 SET marks plus the WHERE mark in the
        ' UPDATE.
        Dim valores(Columnas.Length) As String
        If xCodBanco = Nothing Then
            MsgBox("Seleccione banco", MsgBoxStyle.Information)
            cmbBanco.Focus()
            Exit Sub
        End If
        For i As Integer = 0 To Columnas.Length - 1
            If t(i).Text = Nothing Then
                MsgBox("Existen errores de carga, complete posición y tamaño de cada campo", MsgBoxStyle.Information)
                t(i).Focus()
                Exit Sub
            End If
            valores(i) = CStr(Convert.ToDouble(t(i).Text))
        Next
        valores(Columnas.Length) = xCodBanco
        Try
            With Rs
                .Open(Comando("SELECT *FROM PARCHEQ WHERE COD_BANCO = ?", xCodBanco))
                ' EOF decides between inserting a new layout and updating the existing one.
                If .EOF Then
                    Comando("INSERT INTO PARCHEQ (" & String.Join(",", Columnas) & ",COD_BANCO) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", valores).Execute()
                Else
                    Comando("UPDATE PARCHEQ SET " & String.Join(" = ?, ", Columnas) & " = ? WHERE COD_BANCO = ?", valores).Execute()
                End If
                .Close()
            End With
            '********************AUDTORIA
            Comando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO MODIFICADO',?,?,null,null,null,null,null, ?, ?, ?)", Text, xCodBanco, cmbBanco.Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
            '*********************
            MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
            ' Clearing after a successful save also resets xCodBanco, so the next save needs a new
            ' bank choice.
            Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Close()
    End Sub
End Class
