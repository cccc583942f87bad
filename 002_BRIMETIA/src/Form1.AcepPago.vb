' Computes an IGTF surcharge for a payment form and adds checked payment lines to DataGridView1.
' ActIGTFv reads the IGTF percentage from the IVA table. When tIGTF is "x" it also adds earlier
' payments with code '4' for the current document, then writes the surcharge to Igtf, vD_IGTF,
' mPIGTF and BaseIGTF. Acep_Pago checks the entered amount against the limit field for the current
' Cod_Pago and checks credit notes against SUNOC. It then appends one grid row and calls
' Cal_Trans. Both methods rely on form-level state such as Cod_Pago, xTipoMenda, xTasaVigen and
' mIGTF.
Imports System.Data.SqlClient
Imports ADODB
Imports System.Data.DataTableExtensions
Imports System.Drawing.Printing


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Worked example: txtDiv 100, earlier payments 50, mIGTF 3 gives (100 + 50) * 3 / 100 = 4.5.
    ''' With xTasaVigen 10 that becomes 45, shown as "Bs. 45.00". When Combo2 is "Abonar" or
    ''' "Cerrar" nothing is recalculated, so every output keeps its previous value.
    ''' </summary>
    Sub ActIGTFv()
        Dim Rs As ADODB.Recordset
        Dim Monto_5 As Double

        Try
            If (Combo2.Text = "Abonar" Or Combo2.Text = "Cerrar") Then
                Exit Sub
            End If
            ' ActIGTF is reset here so it becomes True only when the PAGOS query below returns at
            ' least one row.
            ActIGTF = False
            Rs = ConexionesBD.Rs
            ' Only the first IVA row is read. If there is no row, or IMP_IGTF is null, mIGTF keeps
            ' whatever value it already held.
            Rs.Open("Select *From IVA", Cn)
            If Not (Rs.EOF) Then
                If IsDBNull(Rs.Fields("IMP_IGTF").Value) = False Then
                    mIGTF = Rs.Fields("IMP_IGTF").Value
                End If

                '------------------ IMPUESTO A LA GRANDES TRANSACCIONES FINANCIERAS -----------
            End If
            Rs.Close()
            Rs = Nothing

            Label12.Text = "Monto Adic. IGTF " & mIGTF & "%"

            If tIGTF = "x" Then
                Dim Rs_p As ADODB.Recordset
                Rs_p = ConexionesBD.Rs
                ' Sums Mon_Pago of earlier code '4' payments for this sale type and document after
                ' a fixed cutoff in the query. Any match marks ActIGTF so the surcharge is
                ' computed even when txtDiv is zero.
                Rs_p.Open("Select *From PAGOS WHERE COD_PAGO = '4' and TIPO_VENTA = '" & Tpo_Vta & "' and NRO_DOCU  = '" & Nro_Docu & "' and FEC_PAGO >= '28/03/2022'", Cn)

                Do While Not Rs_p.EOF
                    Monto_5 = Monto_5 + Rs_p.Fields("Mon_Pago").Value
                    ActIGTF = True
                    Rs_p.MoveNext()
                Loop
                Rs_p.Close()
                Rs_p = Nothing
            End If

            ' txtDiv.Text is compared as a number through implicit conversion, so non-numeric text
            ' raises an exception that lands in the Catch. The surcharge formula is the same
            ' whatever xTipoMenda holds.
            If Me.txtDiv.Text <> 0 Or ActIGTF = True Then
                If xTipoMenda <> "x" Then
                    Igtf.Text = ((txtDiv.Text + Monto_5) * mIGTF / 100)
                Else
                    If xTipoMenda = "x" Then
                        Igtf.Text = ((txtDiv.Text + Monto_5) * mIGTF / 100)
                    End If
                End If

            Else
                ' This branch is reached only when txtDiv is zero and no earlier payments were
                ' found, so Igtf is set to 0.
                If txtDiv.Text = 0 Then
                    Igtf.Text = 0
                End If
            End If
            ' vD_IGTF keeps the surcharge before the rate is applied; the next line multiplies
            ' Igtf by xTasaVigen.
            vD_IGTF = FormatNumber(Igtf.Text, 2)
            Igtf.Text = Igtf.Text * xTasaVigen

            mPIGTF = FormatNumber(Igtf.Text, 2)
            Me.Igtf.Text = "Bs. " & FormatNumber(mPIGTF, 2)
            ' BaseIGTF is the unconverted base (current plus earlier foreign-currency amounts) on
            ' which the percentage was applied.
            BaseIGTF = txtDiv.Text + Monto_5
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Each check that fails shows a message or silently exits before Rows.Add, so a rejected
    ''' payment leaves the grid unchanged.
    ''' </summary>
    Sub Acep_Pago() 'Boton Procesar(+) de Pago
        Dim Rs As ADODB.Recordset
        Dim Nro_Nota As String
        Dim Tipodoc1 As String
        Dim Nro_Doc As Long
        Dim Mon_Disp As Double
        Dim Row, Col As Integer
        Dim Cod_Col, ColNam_Col As String
        Dim Monto As Double
        Dim Selecc As Double
        Dim Mon_Tot As Double
        Dim Lim_Mov As Double
        Dim TMov As Double


        Try
            Tipodoc1 = Nothing
            Nro_Nota = Nothing
            DataGridView1.Focus()
            ' Row and Col come from the current cell, but Row is overwritten later by the index
            ' Rows.Add returns.
            With DataGridView1.CurrentCellAddress 'uso de selección
                Col = .X
                Row = .Y
            End With
            ' An empty amount becomes 0, which the zero checks below then reject.
            If txtmonto.Text = vbNullString Then
                txtmonto.Text = 0
            End If
            ' Converts the amounts by the rate. Code 4 with xTipoMenda "x" multiplies: 100 at rate
            ' 10 gives 1000. Code 11 with an empty xTipoMenda is tested before the general case,
            ' so it stays unconverted. Other codes with an empty xTipoMenda divide: 100 at rate 10
            ' gives 10.
            If Cod_Pago = "4" And xTipoMenda = "x" Then
                Selecc = FormatNumber(Me.Label41.Text, 8) * xTasaVigen
                Monto = FormatNumber(Me.txtmonto.Text, 8) * xTasaVigen
            Else
                If Cod_Pago = "11" And xTipoMenda = "" Then
                    Selecc = FormatNumber(Me.Pago.Text, 8)
                    Monto = FormatNumber(Me.txtmonto.Text, 8)
                Else
                    If Cod_Pago <> "4" And xTipoMenda = "" Then
                        Selecc = FormatNumber(Me.Label41.Text, 8) / xTasaVigen
                        Monto = FormatNumber(Me.txtmonto.Text, 8) / xTasaVigen
                    Else
                        Selecc = FormatNumber(Me.Pago.Text, 8)
                        Monto = FormatNumber(Me.txtmonto.Text, 8)
                    End If
                End If
            End If
            ' Every code needs a non-zero amount; codes other than 4 also need Combo3 and
            ' txtdoc_finan filled.
            If Cod_Pago <> "4" Then
                If Combo3.Text = vbNullString Or txtdoc_finan.Text = vbNullString Or Convert.ToDouble(txtmonto.Text) = 0 Then
                    Exit Sub
                End If
            Else
                If Convert.ToDouble(txtmonto.Text) = 0 Then
                    Exit Sub
                End If
            End If
            ' Mon_Tot adds the new amount to Label24 and must not exceed the limit field for the
            ' code. For example, 30 + 80 = 110 against txtChe 100 is rejected. Codes without a
            ' Case skip this check.
            Mon_Tot = FormatNumber(Convert.ToDouble(txtmonto.Text) + Convert.ToDouble(Me.Label24.Text), 2)
            Select Case Cod_Pago
                Case "2"
                    Lim_Mov = FormatNumber(Convert.ToDouble(txtChe.Text), 2)
                    If Mon_Tot > Lim_Mov Then
                        MsgBox("Monto de cheques no puede ser mayor al seleccionado", vbInformation)
                        Exit Sub
                    End If
                Case "3"
                    Lim_Mov = FormatNumber(Convert.ToDouble(txtTar.Text), 2)
                    If Mon_Tot > Lim_Mov Then
                        MsgBox("Monto de tarjetas no puede ser mayor al seleccionado", vbInformation)
                        Exit Sub
                    End If
                Case "4"
                    Lim_Mov = FormatNumber(Convert.ToDouble(txtDiv.Text), 2)
                    If Mon_Tot > Lim_Mov Then
                        MsgBox("Monto de divisa no puede ser mayor al seleccionado", vbInformation)
                        Exit Sub
                    End If
                Case "6"
                    Lim_Mov = FormatNumber(Convert.ToDouble(txtDep.Text), 2)
                    If Mon_Tot > Lim_Mov Then
                        MsgBox("Monto de transacción bancaria no puede ser mayor al seleccionado", vbInformation)
                        Exit Sub
                    End If
                Case "11"
                    Lim_Mov = FormatNumber(Convert.ToDouble(txtNot.Text), 2)
                    If Mon_Tot > Lim_Mov Then
                        MsgBox("Monto de notas de crédito no puede ser mayor al seleccionado", vbInformation)
                        Exit Sub
                    End If
                    Rs = ConexionesBD.Rs
                    ' Looks up the credit note by number, doubling quotes in the text. If no row
                    ' matches, the variables keep their initial values for the identity check
                    ' below.
                    Rs.Open("Select Nro_Nota, Tipodoc, Nro_Doc, Mon_Disp From SUNOC" & " Where Nro_Nota = '" & Replace(txtdoc_finan.Text, "'", "''") & "'")
                    If Not Rs.EOF Then
                        Nro_Nota = Rs.Fields("Nro_Nota").Value
                        Tipodoc1 = Rs.Fields("Tipodoc").Value
                        Nro_Doc = Rs.Fields("NRO_DOC").Value
                        Mon_Disp = Rs.Fields("Mon_Disp").Value
                    End If
                    Rs.Close()
                    Rs = Nothing

                    ' When any grid row already holds this payment code, Label24 is added once to
                    ' Monto before it is compared with the note's available balance.
                    For Each row1 As DataGridViewRow In DataGridView1.Rows
                        ' Column 1 holds the payment code written by earlier calls to this method.
                        Cod_Col = Convert.ToString(row1.Cells(1).Value)
                        ColNam_Col = Convert.ToString(row1.Cells(5).Value)
                        If Cod_Col = Cod_Pago Then
                            Monto += Convert.ToDouble(Me.Label24.Text)
                            Exit For
                        End If
                    Next

                    ' Blank fields only produce a message here; the identity check below still
                    ' decides whether to continue.
                    If txtdoc_finan.Text = vbNullString Or Combo3.Text = vbNullString Or txtcod_valid.Text = vbNullString Then
                        MsgBox("No puede dejar campos en blanco para la nota de crédito", vbInformation)
                    End If
                    ' The note must match T_DOC1, its number and its document number, compared
                    ' numerically. Non-numeric txtdoc_finan or txtcod_valid text throws into the
                    ' Catch.
                    If T_DOC1 <> Tipodoc1 Or Convert.ToDouble(Nro_Nota) <> Convert.ToDouble(txtdoc_finan.Text) Or Nro_Doc <> Convert.ToDouble(txtcod_valid.Text) Then
                        MsgBox("Nota de Credito no Existe", vbInformation)
                        Exit Sub
                    End If
                    ' Mon_Disp is compared with the converted Monto, not with Mon_Tot.
                    If Mon_Disp < Monto Then
                        MsgBox("El Monto del Crédito es inferior al Pago", vbInformation)
                        Exit Sub
                    End If
                Case "16"
                    Lim_Mov = FormatNumber(Convert.ToDouble(txtRet.Text), 2)
                    If Mon_Tot > Lim_Mov Then
                        MsgBox("Monto de retención no puede ser mayor al seleccionado", vbInformation)
                        Exit Sub
                    End If
                Case "17"
                    Lim_Mov = FormatNumber(Convert.ToDouble(txtRet.Text), 2)
                    If Mon_Tot > Lim_Mov Then
                        MsgBox("Monto de retención no puede ser mayor al seleccionado", vbInformation)
                        Exit Sub
                    End If
            End Select

            ' The column layout is: 1 code, 2 description, 3 document, 4 validation code, 5
            ' amount, 6 remaining balance, 7 Cod_Desc.
            Row = DataGridView1.Rows.Add(1)
            DataGridView1.Rows(Row).Cells(1).Value = Cod_Pago
            DataGridView1.Rows(Row).Cells(2).Value = EtiqPago + " " + Combo3.Text
            ' TMov is the limit field minus the entered amount: txtDiv 100 and txtmonto 40 leave
            ' 60. Codes not listed leave TMov at 0.
            If Cod_Pago = "2" Then 'Cheques
                TMov = FormatNumber(Convert.ToDouble(txtChe.Text), 2) - FormatNumber(Convert.ToDouble(txtmonto.Text), 2)
            Else
                If Cod_Pago = "3" Then 'Tarjeta
                    DataGridView1.Rows(Row).Cells(2).Value = Combo3.Text
                    TMov = FormatNumber(Convert.ToDouble(txtTar.Text), 2) - FormatNumber(Convert.ToDouble(txtmonto.Text), 2)
                Else
                    If Cod_Pago = "4" Then
                        DataGridView1.Rows(Row).Cells(2).Value = EtiqPago + " " + Combo10.Text + " a " & xTasaVigen & " " + Combo3.Text
                        TMov = FormatNumber(Convert.ToDouble(txtDiv.Text) - Convert.ToDouble(txtmonto.Text), 2)
                    Else
                        If Cod_Pago = "6" Then ' Transacc. Bancarias
                            TMov = FormatNumber(Convert.ToDouble(txtDep.Text) - Convert.ToDouble(txtmonto.Text), 2)
                        Else
                            If Cod_Pago = "11" Then ' Crédito
                                TMov = FormatNumber(Convert.ToDouble(txtNot.Text) - Convert.ToDouble(txtmonto.Text), 2)
                            Else
                                If Cod_Pago = "16" Then ' Retencion
                                    TMov = FormatNumber(Convert.ToDouble(txtRet.Text) - Convert.ToDouble(txtmonto.Text), 2)
                                Else
                                    If Cod_Pago = "17" Then
                                        TMov = FormatNumber(Convert.ToDouble(txtRet.Text) - Convert.ToDouble(txtmonto.Text), 2)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            DataGridView1.Rows(Row).Cells(3).Value = txtdoc_finan.Text
            DataGridView1.Rows(Row).Cells(4).Value = txtcod_valid.Text
            DataGridView1.Rows(Row).Cells(5).Value = FormatNumber(txtmonto.Text, 2)
            DataGridView1.Rows(Row).Cells(6).Value = FormatNumber(TMov, 2)
            DataGridView1.Rows(Row).Cells(7).Value = Cod_Desc

            ' The inputs are cleared only after the row is written, and Cal_Trans runs once the
            ' new row is in the grid.
            Combo3.Text = vbNullString
            txtdoc_finan.Text = vbNullString
            txtcod_valid.Text = vbNullString
            Cal_Trans()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub


End Class
