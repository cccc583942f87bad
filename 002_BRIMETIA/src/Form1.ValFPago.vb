' Val_FPago checks a payment before the document is processed, after first running Val_Dupl_Fact.
' For each payment box that holds a positive amount (txtChe, txtTar, txtDep, txtNot, txtRet), it
' adds up the DataGridView1 rows with the matching payment code. If the sum and the box differ, it
' calls the matching Ins routine and stops. A chain of guard checks on the form's controls and on
' shared fields such as Nro_Docu, Tpo_Vta, ErrFACUsa and xNotaEntre follows. Every early exit and
' the Catch hide Frame4 and re-enable btActualiza and Salir, and only a full pass sets ActProPagos
' to True.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports Microsoft.VisualBasic
Imports TfhkaNet.IF
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Sub Val_FPago()
        ' The totals are Strings that start at 0, and each addition converts to Decimal and stores
        ' the result back as text, so two code-2 rows of 100 and 50 leave MontoDoc as "150".
        Dim MontoDoc As String = 0
        Dim TarDoc As String = 0
        Dim DepDoc As String = 0
        Dim NotDoc As String = 0
        Dim RetDoc As String = 0
        Dim MontoC As String
        Dim Fpago As String
        Dim Fila As DataGridViewRow

        Try
            ' Runs before any payment check, so its effects happen even when a later check exits.
            Val_Dupl_Fact()

            If Convert.ToDouble(txtChe.Text) > 0 Then
                ' Cell 1 holds the payment code and cell 5 the amount; a row whose code doesn't
                ' match is never converted, so its amount cell can hold anything.
                For Each Fila In Me.DataGridView1.Rows
                    Fpago = Convert.ToString(Fila.Cells(1).Value)
                    MontoC = Convert.ToString(Fila.Cells(5).Value)
                    If Fpago = "2" Then
                        MontoDoc = Convert.ToDecimal(MontoDoc) + Convert.ToDecimal(MontoC)
                    End If
                Next
                ' The comparison is exact in Decimal, so a cheque box of 150 against rows summing
                ' 120 calls InsChe and leaves without setting ActProPagos.
                If Not (Convert.ToDecimal(MontoDoc) = Convert.ToDecimal(txtChe.Text)) Then
                    InsChe()
                    Frame4.Visible = False
                    btActualiza.Enabled = True
                    Salir.Enabled = True
                    Exit Sub
                End If
            End If

            ' Same check as for cheques, here for payment code "3" against txtTar.
            If Convert.ToDouble(txtTar.Text) > 0 Then
                For Each Fila In Me.DataGridView1.Rows
                    Fpago = Convert.ToString(Fila.Cells(1).Value)
                    MontoC = Convert.ToString(Fila.Cells(5).Value)
                    If Fpago = "3" Then
                        TarDoc = Convert.ToDecimal(TarDoc) + Convert.ToDecimal(MontoC)
                    End If
                Next
                If Not (Convert.ToDecimal(TarDoc) = Convert.ToDecimal(txtTar.Text)) Then
                    InsTar()
                    Frame4.Visible = False
                    btActualiza.Enabled = True
                    Salir.Enabled = True
                    Exit Sub
                End If
            End If

            ' Same check for code "6" against txtDep.
            If Convert.ToDouble(txtDep.Text) > 0 Then
                For Each Fila In Me.DataGridView1.Rows
                    Fpago = Convert.ToString(Fila.Cells(1).Value)
                    MontoC = Convert.ToString(Fila.Cells(5).Value)
                    If Fpago = "6" Then
                        DepDoc = Convert.ToDecimal(DepDoc) + Convert.ToDecimal(MontoC)
                    End If
                Next
                If Not (Convert.ToDecimal(DepDoc) = Convert.ToDecimal(txtDep.Text)) Then
                    InsDep()
                    Frame4.Visible = False
                    btActualiza.Enabled = True
                    Salir.Enabled = True
                    Exit Sub
                End If
            End If

            ' Same check for code "11" against txtNot.
            If Convert.ToDouble(txtNot.Text) > 0 Then
                For Each Fila In Me.DataGridView1.Rows
                    Fpago = Convert.ToString(Fila.Cells(1).Value)
                    MontoC = Convert.ToString(Fila.Cells(5).Value)
                    If Fpago = "11" Then
                        NotDoc = Convert.ToDecimal(NotDoc) + Convert.ToDecimal(MontoC)
                    End If
                Next
                If Not (Convert.ToDecimal(NotDoc) = Convert.ToDecimal(txtNot.Text)) Then
                    InsNot()
                    Frame4.Visible = False
                    btActualiza.Enabled = True
                    Salir.Enabled = True
                    Exit Sub
                End If
            End If

            If Convert.ToDouble(txtRet.Text) > 0 Then
                For Each Fila In Me.DataGridView1.Rows
                    Fpago = Convert.ToString(Fila.Cells(1).Value)
                    MontoC = Convert.ToString(Fila.Cells(5).Value)
                    ' Rows with code "16" and rows with code "17" both go into the one total
                    ' compared with txtRet.
                    If Fpago = "16" Or Fpago = "17" Then
                        RetDoc = Convert.ToDecimal(RetDoc) + Convert.ToDecimal(MontoC)
                    End If
                Next
                If Not (Convert.ToDecimal(RetDoc) = Convert.ToDecimal(txtRet.Text)) Then
                    InsRet()
                    Frame4.Visible = False
                    btActualiza.Enabled = True
                    Salir.Enabled = True
                    Exit Sub
                End If
            End If
            ' In Abonar or Cerrar mode, Rep_Docum also runs before the exit.
            If Convert.ToDouble(Pago.Text) > Convert.ToDouble(Saldo.Text) Then
                MsgBox("Monto del pago seleccionado no puede mayor al saldo", vbInformation)
                If Combo2.Text = "Abonar" Or Combo2.Text = "Cerrar" Then
                    Rep_Docum()
                End If
                Frame4.Visible = False
                btActualiza.Enabled = True
                Salir.Enabled = True
                Exit Sub
            End If

            ' Comparison binds tighter than Not, so this blocks when Val_CodGen is True and the
            ' mode is Facturar.
            If Not Val_CodGen = False And Combo2.Text = "Facturar" Then
                MsgBox("Documento con código genérico, favor modifique", vbInformation)
                Frame4.Visible = False
                btActualiza.Enabled = True
                Salir.Enabled = True
                Exit Sub
            End If

            If Nro_Docu = 0 Then
                MsgBox("Error en proceso interno, favor vulva ejecutar el proceso", vbInformation)
                Frame4.Visible = False
                btActualiza.Enabled = True
                Salir.Enabled = True
                Exit Sub
            End If

            ' This reads as ErrFACUsa not True, mode Facturar and xNotaEntre not True, and it
            ' records the rejection in AUDITORIA before leaving.
            If Not ErrFACUsa = True And Combo2.Text = "Facturar" And Not xNotaEntre = True Then
                MsgBox("Error..., Factura está siendo usada en otra transacción", vbInformation)
                ' The ADODB command uses positional ? placeholders, so parameters must be appended
                ' in column order.
                Dim cmdAud As New ADODB.Command
                cmdAud.ActiveConnection = ConexionesBD.Cn
                cmdAud.CommandText = "INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'Error..., Factura está siendo usada en otra transacción', ?,?,?, ?,?,?,?, ?, ?, ?)"
                ' The eleven values fill the eleven placeholders in order, because ACCION is a
                ' literal and takes no parameter. MONTO is Exento plus Gravable, and IMPUESTO is
                ' Impuesto alone.
                For Each valorAud As String In New String() {Me.Text, Err.Description, Tpo_Vta, CStr(Nro_Docu), Control.Text, CStr(Convert.ToDouble(Exento.Text) + Convert.ToDouble(Gravable.Text)), CStr(Convert.ToDouble(Impuesto.Text)), CStr(Convert.ToDouble(Total.Text)), Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu}
                    ' Math.Max keeps each parameter's declared size at least 1, and If substitutes
                    ' a blank for Nothing.
                    cmdAud.Parameters.Append(cmdAud.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(valorAud)), If(valorAud, "")))
                Next
                ' The audit insert runs on ConexionesBD.Cn before the controls are restored; a
                ' database failure here goes to the Catch.
                cmdAud.Execute()
                Frame4.Visible = False
                btActualiza.Enabled = True
                Salir.Enabled = True
                Exit Sub
            End If
            If xNotaEntre <> True Then
                ' Applies only when not an xNotaEntre document: a Tpo_Imp of "N", a Con_Doc of PP
                ' or OP, any mode but Abonar and no Control number block the document.
                If Tpo_Imp = "N" And (Con_Doc = "PP" Or Con_Doc = "OP") And Not Combo2.Text = "Abonar" And Control.Text = Nothing Then
                    MsgBox("Favor Verifique, Nro.Control de Forma Libre", vbInformation)
                    xNotaEntre = False
                    Frame4.Visible = False
                    btActualiza.Enabled = True
                    Salir.Enabled = True
                    Exit Sub
                End If
            End If

            ' Label21 is a payment difference. Any value above 2 blocks outright, while other
            ' nonzero values ask for confirmation, so 3 is rejected and 1.5 or -5 prompt the user.
            If Convert.ToDouble(Label21.Text) > 2 Then
                MsgBox("Favor verifique monto", vbCritical)
                btActualiza.Enabled = True
                Salir.Enabled = True
                Frame4.Visible = False
                Exit Sub
            End If

            If Not Convert.ToDouble(Label21.Text) = 0 Then
                Dim advertencia As MsgBoxResult =
                    MsgBox("ADVERTENCIA….!, existe diferencia en los procesos de pago, tenga en cuenta que puede verse afectado en el cuadre del día... Confirme para estar seguro…", vbYesNo + vbInformation)
                ' Answering No cancels and clears xNotaEntre; Yes continues to the remaining
                ' checks.
                If advertencia = vbNo Then
                    xNotaEntre = False
                    Frame4.Visible = False
                    btActualiza.Enabled = True
                    Salir.Enabled = True
                    Exit Sub
                End If
            End If

            ' Direct sales of type VD need a nonzero payment.
            If Tpo_Vta = "VD" And Convert.ToDouble(Pago.Text) = 0 Then
                MsgBox("Para este tipo de venta, no puedes facturar con pago en 0", vbCritical)
                Frame4.Visible = False
                btActualiza.Enabled = True
                Salir.Enabled = True
                Exit Sub
            End If

            If Convert.ToDouble(Total.Text) = 0 Then
                MsgBox("Documento no puede estar totalizado en 0", vbCritical)
                Frame4.Visible = False
                btActualiza.Enabled = True
                Salir.Enabled = True
                Exit Sub
            End If

            ' Only reached when every check passes. A Value above the bar's Maximum throws, which
            ' lands in the Catch without setting ActProPagos.
            ProgressBar1.Value = ProgressBar1.Value + 1
            ActProPagos = True
        Catch ex As Exception
            ' The Catch only reports the error and restores the controls, so ActProPagos keeps
            ' whatever value it had before.
            MessageBox.Show(Err.Description)
            Frame4.Visible = False
            btActualiza.Enabled = True
            Salir.Enabled = True
        End Try
    End Sub
End Class
