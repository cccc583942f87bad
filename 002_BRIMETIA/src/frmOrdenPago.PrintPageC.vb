' Prints a one-page bank-credit receipt for a payment order and loads a supplier's open invoices
' into MSFlexGrid1. print_PrintPageC draws the receipt from form controls, both grids and
' form-level amounts such as xMontFacPro, xImpuFac and the Print* totals. It places each line by
' moving a Y coordinate down the page. PrintComp2 attaches that handler to a new PrintDocument,
' and PrintCheq and PrintComp do the same for handlers B and A. The receipt lists only MSFlexGrid1
' rows marked "SI", and PagMulti0 is what fills that grid and marks the current invoice.
Imports System.Drawing.Printing
Imports ADODB
Partial Public Class frmOrdenPago
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the receipt with 10-point Arial. Values in the right-hand column sit at x 630, and
    ''' deductions are printed negated. Each new line adds 15 to YY2, with larger gaps before the
    ''' final table and the signature line.
    ''' </summary>
    Private Sub print_PrintPageC(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            ' Text2 is a form control, so this reset lasts after printing. The cheque line and the
            ' balance below therefore both use 0 on this receipt.
            Text2.Text = 0
            xCod_Ban = PrintBancoChe
            Text6.Text = PrintBenefChe
            ' Zeroing the three withholding amounts makes every "If xRetChkN = 0" test below
            ' recompute them from their rate and base.
            xRetChk1 = 0
            xRetChk2 = 0
            xRetChk3 = 0

            ' DoEvents lets Frame5 repaint before drawing. Frame5 is hidden again at the end of
            ' the Try and in the Catch.
            Frame5.Visible = True
            Application.DoEvents()
            Dim xFacCod As String = Nothing
            Dim xCheCod As String = Nothing
            Dim xDepCod As String = Nothing
            Dim XX2 As Double
            Dim YY2 As Double
            Dim prfont = New System.Drawing.Font("Arial", 9, FontStyle.Regular)
            prfont.Dispose()
            prfont = New System.Drawing.Font("Arial", 10, FontStyle.Regular)
            e.Graphics.DrawString("TRANSACCIONES BANCARIAS", prfont, System.Drawing.Brushes.Black, 153, 153)
            e.Graphics.DrawString("COMPROBANTE DE ABONO EN CUENTA. REF.# " & Text3.Text, prfont, System.Drawing.Brushes.Black, 173, 173)

            e.Graphics.DrawString(Empresa.Text, prfont, System.Drawing.Brushes.Black, 75, 375)
            e.Graphics.DrawString("Comprobante de Egreso Nro. " + Comprobante.Text, prfont, System.Drawing.Brushes.Black, 65, 390)
            XX2 = 65
            YY2 = 405
            Dim X As String = Nothing
            e.Graphics.DrawString("Factura Nro. ", prfont, System.Drawing.Brushes.Black, XX2, YY2)
            ' Joins column 1 of each row whose column 0 is "SI". For example, checked rows 101 and
            ' 205 give " | 101 | 205".
            For Each Row2 As DataGridViewRow In MSFlexGrid1.Rows
                If Convert.ToString(Row2.Cells(0).Value) = "SI" Then
                    X = X & " | " & Convert.ToString(Row2.Cells(1).Value)
                End If
            Next
            XX2 = XX2 + 80

            e.Graphics.DrawString(X, prfont, System.Drawing.Brushes.Black, XX2, YY2)
            Dim xFp As String = Nothing
            Dim xFc As String = Nothing
            Dim xFt As String = Nothing
            ' Column 0 codes 1, 2 and 3 route column 3 into the cheque, deposit and transfer
            ' lists.
            For Each Row2 As DataGridViewRow In MSFlexGrid2.Rows
                If Convert.ToString(Row2.Cells(0).Value) = "1" Then
                    xFp = xFp & " | " & Convert.ToString(Row2.Cells(3).Value)
                End If
                If Convert.ToString(Row2.Cells(0).Value) = "2" Then
                    xFc = xFc & " | " & Convert.ToString(Row2.Cells(3).Value)
                End If
                If Convert.ToString(Row2.Cells(0).Value) = "3" Then
                    xFt = xFt & " | " & Convert.ToString(Row2.Cells(3).Value)
                End If
            Next
            XX2 = 65
            ' In VB, comparing a string with Nothing treats Nothing as "". An empty list therefore
            ' draws no line and adds nothing to YY2.
            If xFp <> Nothing Then
                YY2 = YY2 + 15
                e.Graphics.DrawString("Cheq#. ", prfont, System.Drawing.Brushes.Black, XX2, YY2)
                XX2 = XX2 + 60
                e.Graphics.DrawString(xFp, prfont, System.Drawing.Brushes.Black, XX2, YY2)
            End If

            If xFc <> Nothing Then
                YY2 = YY2 + 15
                ' XX2 is reset here because the cheque branch may have left it at 125.
                XX2 = 65
                e.Graphics.DrawString("Dep#. ", prfont, System.Drawing.Brushes.Black, XX2, YY2)
                XX2 = XX2 + 60
                e.Graphics.DrawString(xFc, prfont, System.Drawing.Brushes.Black, XX2, YY2)
            End If
            If xFt <> Nothing Then
                YY2 = YY2 + 15
                XX2 = 65
                e.Graphics.DrawString("Tra#. ", prfont, System.Drawing.Brushes.Black, XX2, YY2)
                XX2 = XX2 + 60
                e.Graphics.DrawString(xFt, prfont, System.Drawing.Brushes.Black, XX2, YY2)
            End If

            XX2 = 65
            YY2 = YY2 + 15
            e.Graphics.DrawString("Banco. " + Combo1.Text, prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15
            e.Graphics.DrawString("Cuenta. " + Combo2.Text, prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15
            e.Graphics.DrawString("Concepto.-                                                                                                                                                 Valor ", prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 10
            ' The rule line has Combo2's text appended after it. Like the padded header above, it
            ' relies on fixed spacing in the string for its alignment.
            e.Graphics.DrawString("__________________________________________________________________________________________________________" + Combo2.Text, prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15

            e.Graphics.DrawString(Concepto.Text, prfont, System.Drawing.Brushes.Black, XX2, YY2)

            ' SUBTOTAL
            XX2 = 380
            e.Graphics.DrawString("MONTO BASE + EXENTA", prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 630
            e.Graphics.DrawString(FormatNumber(xMontFacPro, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 540
            YY2 = YY2 + 15
            e.Graphics.DrawString("IVA", prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 630
            e.Graphics.DrawString(FormatNumber(xImpuFac, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            ' This IVA label and amount share one row with SUB TOTAL, at x 210 and 250, to the
            ' left of the 380 label.
            XX2 = 210
            YY2 = YY2 + 15
            e.Graphics.DrawString("IVA", prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 250
            e.Graphics.DrawString(FormatNumber(xImpuFac, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)


            XX2 = 380
            e.Graphics.DrawString("SUB TOTAL", prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 630
            ' For example, xMontFacPro 1000 and xImpuFac 160 print 1,160.00.
            e.Graphics.DrawString(FormatNumber(xMontFacPro + xImpuFac, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            'Sustraendo
            XX2 = 65
            YY2 = YY2 + 15
            ' A zero rate prints 0.00 as the base. A positive rate prints xImpuFac as the base. A
            ' negative rate prints no label, but its amount is still drawn.
            If aImpuFac = 0 Then
                e.Graphics.DrawString("MENOS " & aImpuFac & "% RETENCION IVA SOBRE Bs. " & FormatNumber(0, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)
            End If
            If aImpuFac > 0 Then
                e.Graphics.DrawString("MENOS " & aImpuFac & "% RETENCION IVA SOBRE Bs. " & FormatNumber(xImpuFac, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)
            End If
            ' Because of the reset above, this always runs. For example, 160 * 75 / 100 = 120,
            ' printed as -120.00.
            If xRetChk1 = 0 Then xRetChk1 = xImpuFac * aImpuFac / 100

            XX2 = 630
            e.Graphics.DrawString(FormatNumber(xRetChk1 * -1, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)
            XX2 = 65
            YY2 = YY2 + 15
            If aMontFac = 0 Then
                e.Graphics.DrawString("MENOS " & aMontFac & "% RETENCION ISLR SOBRE Bs. " & FormatNumber(0, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)
            End If

            If aMontFac > 0 Then
                e.Graphics.DrawString("MENOS " & aMontFac & "% RETENCION ISLR SOBRE Bs. " & FormatNumber(xMontFac, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)
            End If
            ' The ISLR base is xMontFac, not the xMontFacPro used in the subtotal. For example,
            ' 1000 * 2 / 100 prints -20.00.
            If xRetChk2 = 0 Then xRetChk2 = xMontFac * aMontFac / 100
            XX2 = 630
            e.Graphics.DrawString(FormatNumber(xRetChk2 * -1, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15

            ' xRetChk7 and xRetChk7IVA come from elsewhere in the form. They are printed with
            ' their own sign, not negated.
            e.Graphics.DrawString("SUSTRAENDO DE ISLR SOBRE Bs. " & FormatNumber(xRetChk7, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 630
            e.Graphics.DrawString(FormatNumber(xRetChk7IVA, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15
            If aNetoFac = 0 Then
                e.Graphics.DrawString("MENOS " & aNetoFac & "% DE OTRAS RETENCION SOBRE Bs. " & FormatNumber(0, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)
            End If
            If aNetoFac > 0 Then
                e.Graphics.DrawString("MENOS " & aNetoFac & "% DE OTRAS RETENCION SOBRE Bs. " & FormatNumber(xMontFac, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)
            End If

            XX2 = 630
            ' Other withholdings are taken on xMontFac at the aNetoFac rate.
            If xRetChk3 = 0 Then xRetChk3 = xMontFac * aNetoFac / 100
            e.Graphics.DrawString(FormatNumber(xRetChk3 * -1, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15
            e.Graphics.DrawString("MENOS ABONOS ANTICIPADOS ", prfont, System.Drawing.Brushes.Black, XX2, YY2)
            XX2 = 630
            e.Graphics.DrawString(FormatNumber(aAbonFac * -1, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15
            e.Graphics.DrawString("MENOS TOTAL DEPOSITO ", prfont, System.Drawing.Brushes.Black, XX2, YY2)
            XX2 = 630
            e.Graphics.DrawString(FormatNumber(PrintMontoDep * -1, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15
            e.Graphics.DrawString("MENOS IMPORTE DEL CHEQUE", prfont, System.Drawing.Brushes.Black, XX2, YY2)
            XX2 = 630
            ' Text2 was set to 0 above, so this line prints 0.00.
            e.Graphics.DrawString(FormatNumber(Convert.ToDouble(Text2.Text) * -1, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            'Transferencia
            XX2 = 65
            YY2 = YY2 + 15
            e.Graphics.DrawString("MENOS TOTAL TRANSFERENCIA", prfont, System.Drawing.Brushes.Black, XX2, YY2)
            XX2 = 630
            e.Graphics.DrawString(FormatNumber(PrintMontoTra * -1, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15
            e.Graphics.DrawString("MENOS TOTAL EFECTIVO", prfont, System.Drawing.Brushes.Black, XX2, YY2)
            XX2 = 630
            e.Graphics.DrawString(FormatNumber(PrintMontoEfe * -1, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15
            e.Graphics.DrawString("AJUSTE AL IMPORTE", prfont, System.Drawing.Brushes.Black, XX2, YY2)
            XX2 = 630
            e.Graphics.DrawString(FormatNumber(xAjusimpo * -1, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15
            e.Graphics.DrawString("SALDO POR PAGAR", prfont, System.Drawing.Brushes.Black, XX2, YY2)
            XX2 = 630
            ' The balance subtracts only cheque, cash, deposit and transfer from Label32. It
            ' leaves out the withholdings, advances and adjustment listed above. If Label32 or
            ' Text2 cannot be parsed as a number, the Catch runs. For example, Label32 1040 with a
            ' transfer of 1040 gives 0.00.
            e.Graphics.DrawString(FormatNumber(Convert.ToDouble(Label32.Text) - Convert.ToDouble(Text2.Text) - PrintMontoEfe - PrintMontoDep - PrintMontoTra, 2), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 15
            e.Graphics.DrawString("__________________________________________________________________________________________________________" + Combo2.Text, prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 40
            e.Graphics.DrawString("#                FECHA                  BENEFICIARIO                                 MONTO TRANSFERENCIA", prfont, System.Drawing.Brushes.Black, XX2, YY2)
            XX2 = 160
            YY2 = YY2 + 40
            e.Graphics.DrawString(Format(FecComp, "dd/MM/yyyy"), prfont, System.Drawing.Brushes.Black, XX2, YY2)
            XX2 = 280
            e.Graphics.DrawString("** " & Text6.Text & " **", prfont, System.Drawing.Brushes.Black, XX2, YY2)
            XX2 = 630
            ' The Double is turned into text implicitly, without FormatNumber. It can therefore
            ' lack two fixed decimals and thousands separators.
            e.Graphics.DrawString(Convert.ToDouble(PrintMontoTra), prfont, System.Drawing.Brushes.Black, XX2, YY2)

            XX2 = 65
            YY2 = YY2 + 60
            e.Graphics.DrawString("Recibido Por:_______________________________________ Fecha:______________", prfont, System.Drawing.Brushes.Black, XX2, YY2)

            ' The receipt always fits on one page, so printing ends after this call.
            e.HasMorePages = False
            Frame5.Visible = False
            prfont.Dispose()
        Catch ex As Exception
            Frame5.Visible = False
            ' On any error, the frame is hidden, the print job is cancelled and the error text is
            ' shown. The font is not disposed on this path.
            e.Cancel = True
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Each print routine creates a new PrintDocument, attaches one page handler (B for cheques, A
    ''' and C for vouchers) and calls Print. Print runs the handler for each page before it returns.
    ''' </summary>
    Public Sub PrintCheq()
        Dim Imprimir As New PrintDocument
        AddHandler Imprimir.PrintPage, AddressOf print_PrintPageB
        Imprimir.Print()
    End Sub
    Public Sub PrintComp()
        Dim Imprimir As New PrintDocument
        AddHandler Imprimir.PrintPage, AddressOf print_PrintPageA
        Imprimir.Print()
    End Sub
    Public Sub PrintComp2()
        Dim Imprimir As New PrintDocument
        AddHandler Imprimir.PrintPage, AddressOf print_PrintPageC
        Imprimir.Print()
    End Sub
    ''' <summary>
    ''' Rebuilds MSFlexGrid1 with the active CTAPAG invoices for company xCod_Tit and supplier
    ''' xCodProvc, sorted by Factura. Each row gets the sum of its CTAPAG_1 payments, its ID, its
    ''' net amount, its remaining balance and its control number. The row that matches the form's
    ''' current invoice is pre-marked "SI".
    ''' </summary>
    Public Sub PagMulti0()
        Try
            MSFlexGrid1.Focus()
            Dim currentCell As DataGridViewCell = MSFlexGrid1.CurrentCell
            Dim cc As Integer = New Integer()
            Dim rr As Integer = New Integer()
            MSFlexGrid1.Rows.Clear()
            ' rk and rcPago point to the form's shared Rs and Rc recordsets. That is why each must
            ' be closed before it is opened again, and why the Catch closes them.
            Dim rk As Recordset = Rs
            ' Replace doubles single quotes so the codes stay inside the SQL string literals.
            rk.Open("Select *FROM CTAPAG Where COD_EMP = '" & Replace(xCod_Tit, "'", "''") & "' and COD_PRO = '" & Replace(xCodProvc, "'", "''") & "' and Status = 'A' order by Factura asc", Cn)
            While rk.EOF = False
                ' Rows.Add returns the index of the added row, and the cell writes below use that
                ' index.
                Dim contador = MSFlexGrid1.Rows.Add(1)
                MSFlexGrid1.Rows(contador).Cells(0).Value = "NO"
                MSFlexGrid1.Rows(contador).Cells(1).Value = rk.Fields("Factura").Value
                MSFlexGrid1.Rows(contador).Cells(2).Value = rk.Fields("Fecha").Value
                MSFlexGrid1.Rows(contador).Cells(3).Value = rk.Fields("Dias").Value

                Dim xMonAbon As Double = 0
                Dim xCod As Double
                xCod = rk.Fields("ID").Value
                Dim rcPago As Recordset = Rc
                ' Rc is reopened once per invoice to sum that ID's payments.
                rcPago.Open(" Select *FROM CTAPAG_1 Where ID = '" & xCod & "'", Cn)
                While rcPago.EOF = False

                    ' For example, payments of 300 and 200 on a net of 1200 put 500.00 in column 4
                    ' and 700.00 in column 10.
                    xMonAbon = xMonAbon + rcPago.Fields("Pago").Value
                    rcPago.MoveNext()
                End While
                ' Closing here lets the next invoice reopen the same Rc. Setting rcPago to Nothing
                ' only clears the local variable.
                rcPago.Close()
                rcPago = Nothing
                MSFlexGrid1.Rows(contador).Cells(4).Value = FormatNumber(xMonAbon, 2)
                MSFlexGrid1.Rows(contador).Cells(8).Value = rk.Fields("ID").Value
                MSFlexGrid1.Rows(contador).Cells(9).Value = FormatNumber(rk.Fields("Neto").Value, 2)
                MSFlexGrid1.Rows(contador).Cells(10).Value = FormatNumber(rk.Fields("Neto").Value - xMonAbon, 2)
                MSFlexGrid1.Rows(contador).Cells(11).Value = rk.Fields("Control").Value

                ' The row counts as the current invoice only when both the invoice number and the
                ' ID match the text boxes. Text5 then receives its unpaid balance, and Text8 its
                ' net amount.
                If rk.Fields("Factura").Value = Factura.Text And rk.Fields("ID").Value = Text1.Text Then
                    MSFlexGrid1.Rows(contador).Cells(0).Value = "SI"
                    Text5.Text = rk.Fields("Neto").Value - xMonAbon
                    Text8.Text = rk.Fields("Neto").Value
                End If
                rk.MoveNext()
            End While
            rk.Close()
            rk = Nothing
        Catch ex As Exception
            ' Whichever shared recordset is still open when an error occurs is closed, so that a
            ' later call can open it again.
            If Rc IsNot Nothing AndAlso Rc.State <> ObjectStateEnum.adStateClosed Then Rc.Close()
            If Rs IsNot Nothing AndAlso Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

End Class
