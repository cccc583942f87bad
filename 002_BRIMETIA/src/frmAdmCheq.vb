' Looks up a cheque by its number and voids it against the payables and cheque tables. Buscar
' reads the first Tipo_Pago 1 payment row with that reference from CTAPAG_1 and the matching
' cheque row from SUCTA_1, fills the labels and locks the number box on a hit. btAnular_Click
' needs PrivMOD to be "Y" and a Yes answer. For each payment it finds, it writes a negated copy of
' the row, sets STATUS 'A' in CTAPAG and ACUSCOMP, and marks the cheque ANULADO. ConectADO runs on
' load before any query, and Limpiar resets the form after every void attempt.
Imports ADODB

Public Class frmAdmCheq

    Sub Buscar()
        ' A blank box becomes 0, so the next check treats blank and zero alike and stops before
        ' either query runs.
        If Text2.Text = Nothing Then Text2.Text = 0
        If Text2.Text = 0 Then MsgBox("Seleccione cheque a buscar", MsgBoxStyle.Information) : Exit Sub

        Dim rs1 As ADODB.Recordset
        rs1 = Rs
        ' Only the first matching row fills the labels, and the number box stays locked until
        ' Limpiar re-enables it.
        rs1.Open("Select *FROM CTAPAG_1 Where Tipo_Pago = '" & 1 & "' and REF_PAGO = '" & Replace(Text2.Text, "'", "''") & "'", Cn)
        If rs1.EOF = False Then
            If IsDBNull(rs1.Fields("Factura").Value) = False Then Label1.Text = "#Factura: " & rs1.Fields("Factura").Value
            If IsDBNull(rs1.Fields("Fecha").Value) = False Then Label15.Text = "Emisión :" & rs1.Fields("Fecha").Value
            If IsDBNull(rs1.Fields("ncta_banc").Value) = False Then Label23.Text = "#Cta. : " & rs1.Fields("ncta_banc").Value
            If IsDBNull(rs1.Fields("ID").Value) = False Then Label18.Text = "ID Carga: " & Convert.ToString(rs1.Fields("ID").Value)
            Text2.Enabled = False
        Else
            MsgBox("Cheque no permitido", MsgBoxStyle.Information)
        End If
        rs1.Close()
        rs1 = Nothing

        Dim rs2 As ADODB.Recordset
        rs2 = Rs
        ' This lookup runs even when the payment lookup found nothing, so cheque details can
        ' appear beside the "Cheque no permitido" message.
        rs2.Open("Select *FROM SUCTA_1 Where NRO_CHE = '" & Replace(Text2.Text, "'", "''") & "'", Cn)
        If rs2.EOF = False Then
            ' Null Beneficiario and Motivo clear their labels, while a null Monto shows
            ' "DISPONIBLE" in place of an amount.
            If IsDBNull(rs2.Fields("Beneficiario").Value) = False Then Label21.Text = "Beneficiario: " & rs2.Fields("Beneficiario").Value Else Label21.Text = Nothing
            If IsDBNull(rs2.Fields("Monto").Value) = False Then Label22.Text = "Monto :" & Convert.ToString(rs2.Fields("Monto").Value) Else Label22.Text = "DISPONIBLE"
            If IsDBNull(rs2.Fields("Motivo").Value) = False Then Label24.Text = rs2.Fields("Motivo").Value Else Label24.Text = Nothing
        End If
        rs2.Close()
        rs2 = Nothing
    End Sub

    Sub Limpiar()
        Text2.Enabled = True
        Text2.Text = Nothing
        Label1.Text = Nothing
        Label15.Text = Nothing
        Label23.Text = Nothing
        Label18.Text = Nothing
        Label21.Text = Nothing
        Label22.Text = Nothing
        Label24.Text = Nothing
    End Sub

    Private Sub frmAdmCheq_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmAdmCheq_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO() : Limpiar()
    End Sub

    Private Sub btBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBuscar.Click
        Buscar()
    End Sub

    Private Sub btAnular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAnular.Click
        ' opcn turns False only when no payment qualifies, so the success message appears only
        ' when at least one reversal was written.
        Dim opcn As Boolean = True
        Dim Act As Double
        If PrivMOD = "Y" Then
            Dim Q As System.Windows.Forms.DialogResult
            Q = MessageBox.Show("Seguro en eliminar registro?", " eliminando producto", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Q = System.Windows.Forms.DialogResult.Yes Then

                Dim dr As ADODB.Recordset
                dr = Rs
                ' Reversal rows carry a negative Pago, so this filter never picks them up as
                ' payments to reverse. Payments that already have a matching reversal row are skipped.
                dr.Open("Select *FROM CTAPAG_1 Where REF_PAGO = '" & Replace(Text2.Text, "'", "''") & "' and Tipo_Pago = '" & 1 & "' and Pago > '" & 0 & "' and not exists (Select * FROM CTAPAG_1 x Where x.ID = CTAPAG_1.ID and x.REF_PAGO = CTAPAG_1.REF_PAGO and x.Tipo_Pago = CTAPAG_1.Tipo_Pago and x.Pago = -CTAPAG_1.Pago)", Cn)
                If dr.EOF = True Then MsgBox("No puede anular cheque  ") : opcn = False
                While dr.EOF = False

                    ' The payment's ID keys both STATUS updates below, and the new reversal row
                    ' reuses it.
                    Act = (dr.Fields("ID").Value)
                    ' For a row with Pago 150, this inserts a copy dated today with Pago -150 and
                    ' the other columns unchanged. A later void attempt then finds that row
                    ' through the not-exists filter and shows "No puede anular cheque".
                    EjecutarSQL("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values " _
                             & "(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                             Act, Today, dr.Fields("Nota").Value, dr.Fields("Factura").Value, dr.Fields("Control").Value, dr.Fields("Ref_Pago").Value, _
                             dr.Fields("ncta_banc").Value, dr.Fields("cod_ctaban").Value, dr.Fields("Tipo_Pago").Value, _
                             dr.Fields("Nro_Pago").Value, dr.Fields("Monto").Value, dr.Fields("Pago").Value * (-1), dr.Fields("Saldo").Value)
                    Cn.Execute("Update CTAPAG set STATUS = 'A' WHERE ID = '" & Act & "'")
                    ' This runs once for each reversed payment row with identical values, so
                    ' repeating it leaves the cheque row the same.
                    EjecutarSQL("Update SUCTA_1 set ESTADO = 'ANULADO', MOTIVO = 'ANULADO POR BANCO', FEC_ANULA = ? WHERE NRO_CHE = ?", Today, Text2.Text)
                    Cn.Execute("Update ACUSCOMP set STATUS = 'A' Where ID = '" & Act & "'")
                    opcn = True
                    dr.MoveNext()
                End While
                dr.Close()
                dr = Nothing
                If opcn = True Then MsgBox("Anulación satisfactoria!")
            End If
        Else
            ' The denial message appears whenever the modify privilege is missing.
            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
        End If
        ' Runs after a void, a No answer or a denial, so the number box is always cleared and
        ' unlocked.
        Limpiar()
    End Sub

    ''' <summary>
    ''' Binds values in order to the ? marks, as text except dates and nulls, which keep their type. The size is at least 1 so an empty value
    ''' still gets a valid size.
    ''' </summary>
    Private Sub EjecutarSQL(ByVal sql As String, ByVal ParamArray valores() As Object)
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandText = sql
        cmd.CommandType = CommandTypeEnum.adCmdText
        ' Arguments must be passed in the same order as the ? marks, because each one is appended
        ' in sequence.
        For Each v As Object In valores
            If v Is Nothing OrElse IsDBNull(v) Then
                cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, 1, DBNull.Value))
            ElseIf TypeOf v Is Date Then
                cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adDBTimeStamp, ParameterDirectionEnum.adParamInput, 0, v))
            Else
                ' Numbers become text here, so a Pago of -150 is sent as "-150" with length 4.
                ' Today is a Date and takes the timestamp branch instead.
                Dim s As String = "" & v
                cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, Math.Max(s.Length, 1), s))
            End If
        Next
        cmd.Execute()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Close()
    End Sub

    Private Sub Text2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
        func.SoloNumeros(e)
        ' Enter (character 13) runs the same search as the Buscar button.
        If e.KeyChar = Chr(13) Then Call Buscar()
    End Sub

    Private Sub Text2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text2.TextChanged

    End Sub
End Class
