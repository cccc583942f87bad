' Prints one voucher page that starts with a cheque. The cheque face is drawn with positions and
' font sizes read from the PARCHEQ row for the bank in PrintBancoChe. Below it comes a 10-point
' voucher with the company name, the voucher number, the invoices marked in MSFlexGrid1, the
' payment references from MSFlexGrid2 and a column of amounts, withholdings and the balance due.
' The handler reads form state and module values that must be filled before printing, such as
' PrintMontoChe, PrintBenefChe, FecCheq, FecComp, the tax rates and the payment totals. It copies
' some of them into Text2, Text6 and xCod_Ban, and later steps read those controls. Frame5 is
' shown while the page is drawn and is hidden on both the normal and the error path.
Partial Public Class frmOrdenPago
    Inherits System.Windows.Forms.Form

    Private Sub print_PrintPageA(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Try

            ' The rest of the handler reads the amount from Text2 and the payee from Text6, not
            ' from the Print* values, so these copies must come first.
            Text2.Text = PrintMontoChe
            xCod_Ban = PrintBancoChe
            Text6.Text = PrintBenefChe
            ' All three withholdings are zeroed, so the "If xRetChk = 0" blocks further down
            ' always recompute them for this page.
            xRetChk1 = 0
            xRetChk2 = 0
            xRetChk3 = 0

            Me.Frame5.Visible = True
            ' DoEvents lets Frame5 repaint before the slower database and drawing work starts.
            System.Windows.Forms.Application.DoEvents()

            Dim K As Long
            Dim i, k1, k2 As String
            i = Nothing
            k1 = Nothing
            k2 = Nothing

            'Funcion para convertir el monto a letras
            Text2.Text = Math.Round(Convert.ToDouble(Text2.Text), 2)
            ' The date ", dd de MMMM de yyyy" from FecComp is appended to whatever FecCheq holds
            ' on entry. FecCheq is not cleared here, and the month name follows the current
            ' culture.
            FecCheq = FecCheq & ", " & Format(FecComp, " dd") & " de " & Format(FecComp, "MMMM") & " de " & Format(FecComp, "yyyy")
            Dim CAdu, NoEnd As String
            Dim MonC As Integer

            ' The "caduca" and "no endosable" legends are drawn only when their check boxes are
            ' ticked; otherwise the string passed to DrawString is Nothing.
            If Check4.Checked = True Then
                CAdu = "CADUCA A LOS 90 DIAS"
            Else
                CAdu = Nothing
            End If

            If Check5.Checked = True Then
                NoEnd = "NO ENDOSABLE"
            Else
                NoEnd = Nothing
            End If

            ' The amount, already rounded to two decimals, is turned into words by
            ' cNum2Text.Letras.
            i = cNum2Text.Letras(Text2.Text)
            ' Long amounts in words are split over two lines. MonC is the length minus 15. k1
            ' keeps the first MonC-1 characters and k2 the characters from MonC on. For a
            ' 100-character text that is characters 1-84 and 85-100.
            If Len(i) >= 85 Then

                MonC = Len(i) - 15

                ' Each pass with K below MonC overwrites k1 with a longer prefix. Each later pass
                ' appends one character to k2, which starts as Nothing and so concatenates as
                ' empty.
                For K = 1 To Len(i)
                    If K < MonC Then
                        k1 = Mid(i, 1, K)
                    ElseIf K >= MonC Then
                        k2 = k2 + Mid(i, K, 1)
                    End If
                Next
            Else
                ' Texts of 84 characters or fewer fit on one line, and k2 stays Nothing, so the
                ' second amount line is blank.
                k1 = i
                k2 = Nothing
            End If

            ' Font objects are replaced many times below; each old font is disposed before the
            ' next one is created.
            Dim miFuente As Font = New Font("Arial", 9, FontStyle.Regular)

            ' Rp1 refers to the shared Rx recordset, so the Catch block can close it through Rx if
            ' drawing fails while it is open.
            Dim Rp1 As ADODB.Recordset = Rx
            ' Single quotes in the bank code are doubled, so the code stays inside the SQL string
            ' literal.
            Rp1.Open("Select *From PARCHEQ Where Cod_Banco = '" & Replace(xCod_Ban, "'", "''") & "'", Cn)
            ' With no PARCHEQ row for the bank, the whole cheque face is skipped, but the voucher
            ' part below still prints.
            If Rp1.EOF = False Then
                ' These fixed marks at the top left pair with the "|" and "-----" drawn at 734,333
                ' and 717,336 at the end of this block.
                e.Graphics.DrawString("-----", miFuente, Brushes.Black, 37, 18)
                e.Graphics.DrawString("|", miFuente, Brushes.Black, 37, 23)

                miFuente.Dispose()
                ' Each cheque field has its own font size column (FontZ_*) and X/Y columns (COR_*)
                ' in PARCHEQ.
                miFuente = New Font("Arial", CSng(Rp1.Fields("FontZ_Mon").Value), FontStyle.Regular)
                e.Graphics.DrawString("## " & FormatNumber(Text2.Text) & " ##", miFuente, Brushes.Black, Rp1.Fields("COR_MON_X").Value, Rp1.Fields("COR_MON_Y").Value)

                miFuente.Dispose()
                miFuente = New Font("Arial", CSng(Rp1.Fields("FontZ_Ben").Value), FontStyle.Regular)
                e.Graphics.DrawString("** " & Text6.Text & " **", miFuente, Brushes.Black, Rp1.Fields("COR_BEN_X").Value, Rp1.Fields("COR_BEN_Y").Value)

                miFuente.Dispose()
                miFuente = New Font("Arial", CSng(Rp1.Fields("FontZ_Cif").Value), FontStyle.Regular)
                e.Graphics.DrawString(k1, miFuente, Brushes.Black, Rp1.Fields("COR_CAN_X").Value, Rp1.Fields("COR_CAN_Y").Value)
                ' The second line of the amount in words is drawn 50 units left of the first line
                ' and 20 units below it.
                e.Graphics.DrawString(k2, miFuente, Brushes.Black, Rp1.Fields("COR_CAN_X").Value - 50, Rp1.Fields("COR_CAN_Y").Value + 20)

                miFuente.Dispose()
                miFuente = New Font("Arial", CSng(Rp1.Fields("FontZ_Fec").Value), FontStyle.Regular)
                e.Graphics.DrawString(FecCheq, miFuente, Brushes.Black, Rp1.Fields("COR_FEC_X").Value, Rp1.Fields("COR_FEC_Y").Value)

                miFuente.Dispose()
                miFuente = New Font("Arial", CSng(Rp1.Fields("FontZ_Cad").Value), FontStyle.Regular)
                e.Graphics.DrawString(CAdu, miFuente, Brushes.Black, Rp1.Fields("COR_CAD_X").Value, Rp1.Fields("COR_CAD_Y").Value)

                miFuente.Dispose()
                miFuente = New Font("Arial", CSng(Rp1.Fields("FontZ_End").Value), FontStyle.Regular)
                e.Graphics.DrawString(NoEnd, miFuente, Brushes.Black, Rp1.Fields("COR_END_X").Value, Rp1.Fields("COR_END_Y").Value)

                'Cheques
                miFuente.Dispose()
                miFuente = New Font("Arial", 9, FontStyle.Regular)
                e.Graphics.DrawString("|", miFuente, Brushes.Black, 734, 333)
                e.Graphics.DrawString("-----", miFuente, Brushes.Black, 717, 336)

            End If

            ' The recordset is closed whether or not a row was found.
            Rp1.Close()
            Rp1 = Nothing

            miFuente.Dispose()
            miFuente = New Font("Arial", 10, FontStyle.Regular)

            e.Graphics.DrawString(Empresa.Text, miFuente, Brushes.Black, 75, 375)
            e.Graphics.DrawString("Comprobante de Egreso Nro. " & Comprobante.Text, miFuente, Brushes.Black, 65, 390)

            ' desplazarX and desplazarY act as a drawing cursor. Most rows below move Y down by 15
            ' and reset X to the left margin of 65.
            Dim desplazarX As Double = 65
            Dim desplazarY As Double = 405

            Dim NumFac As String = Nothing
            e.Graphics.DrawString("Factura Nro. ", miFuente, Brushes.Black, desplazarX, desplazarY)
            ' Only rows whose first cell is "SI" are listed. Each invoice number gets a " | " in
            ' front, so rows 101 and 102 give " | 101 | 102".
            For Each row As DataGridViewRow In MSFlexGrid1.Rows
                If Convert.ToString(row.Cells(0).Value) = "SI" Then
                    NumFac = NumFac & " | " & Convert.ToString(row.Cells(1).Value)
                End If
            Next
            desplazarX = desplazarX + 80
            e.Graphics.DrawString(NumFac, miFuente, Brushes.Black, desplazarX, desplazarY)

            Dim Chq As String = Nothing
            Dim Dep As String = Nothing
            Dim Tra As String = Nothing

            ' The first cell holds a payment type code: "1" rows go to the cheque list, "2" rows
            ' to deposits and "3" rows to transfers. Each list takes its number from the fourth
            ' cell.
            For Each row As DataGridViewRow In MSFlexGrid2.Rows
                If Convert.ToString(row.Cells(0).Value) = "1" Then
                    Chq = Chq & " | " & Convert.ToString(row.Cells(3).Value)
                End If
                If Convert.ToString(row.Cells(0).Value) = "2" Then
                    Dep = Dep & " | " & Convert.ToString(row.Cells(3).Value)
                End If
                If Convert.ToString(row.Cells(0).Value) = "3" Then
                    Tra = Tra & " | " & Convert.ToString(row.Cells(3).Value)
                End If
            Next

            desplazarX = 65
            ' VB treats a string equal to Nothing as empty, so a reference line is drawn, and Y
            ' moves down, only when its list has at least one entry.
            If Not Chq = Nothing Then
                desplazarY = desplazarY + 15
                e.Graphics.DrawString("Cheq#. ", miFuente, Brushes.Black, desplazarX, desplazarY)
                desplazarX = desplazarX + 60
                e.Graphics.DrawString(Chq, miFuente, Brushes.Black, desplazarX, desplazarY)
            End If

            If Not Dep = Nothing Then
                desplazarX = 65
                desplazarY = desplazarY + 15
                e.Graphics.DrawString("Dep#. ", miFuente, Brushes.Black, desplazarX, desplazarY)
                desplazarX = desplazarX + 60
                e.Graphics.DrawString(Dep, miFuente, Brushes.Black, desplazarX, desplazarY)
            End If

            If Not Tra = Nothing Then
                desplazarX = 65
                desplazarY = desplazarY + 15
                e.Graphics.DrawString("Tra#. ", miFuente, Brushes.Black, desplazarX, desplazarY)
                desplazarX = desplazarX + 60
                e.Graphics.DrawString(Tra, miFuente, Brushes.Black, desplazarX, desplazarY)
            End If

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("Banco. " & Combo1.Text, miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("Cuenta. " & Combo2.Text, miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("Concepto.-                                                                                                                                                 Valor ", miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 10
            e.Graphics.DrawString("__________________________________________________________________________________________________________" & Combo2.Text, miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString(Concepto.Text, miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 380
            e.Graphics.DrawString("MONTO BASE + EXENTA", miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(xMontFacPro, 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 540
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("IVA", miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(xImpuFac, 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            ' On the SUB TOTAL row the IVA amount is repeated near the left margin, beside the
            ' subtotal on the right.
            desplazarX = 210
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("IVA", miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 250
            e.Graphics.DrawString(FormatNumber(xImpuFac, 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 380
            e.Graphics.DrawString("SUB TOTAL", miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(xMontFacPro + xImpuFac, 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            ' At a 0% rate the base prints as 0.00; above 0% the base shown is xImpuFac. A
            ' negative rate prints no label, but the amount line below still prints.
            If aImpuFac = 0 Then e.Graphics.DrawString("MENOS " & aImpuFac & "% RETENCION IVA SOBRE Bs. " & FormatNumber(0, 2), miFuente, Brushes.Black, desplazarX, desplazarY)
            If aImpuFac > 0 Then e.Graphics.DrawString("MENOS " & aImpuFac & "% RETENCION IVA SOBRE Bs. " & FormatNumber(xImpuFac, 2), miFuente, Brushes.Black, desplazarX, desplazarY)
            ' Because of the reset at the top, this always runs. For example, xImpuFac 160 at
            ' aImpuFac 75 gives 120, printed as -120.00.
            If xRetChk1 = 0 Then
                xRetChk1 = ((xImpuFac * aImpuFac) / 100)
            End If
            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(xRetChk1 * (-1), 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            If aMontFac = 0 Then e.Graphics.DrawString("MENOS " & aMontFac & "% RETENCION ISLR SOBRE Bs. " & FormatNumber(0, 2), miFuente, Brushes.Black, desplazarX, desplazarY)
            If aMontFac > 0 Then e.Graphics.DrawString("MENOS " & aMontFac & "% RETENCION ISLR SOBRE Bs. " & FormatNumber(xMontFac, 2), miFuente, Brushes.Black, desplazarX, desplazarY)
            If xRetChk2 = 0 Then
                ' The ISLR withholding uses xMontFac as its base. For example, 1000 at 2% gives
                ' 20, shown as -20.00.
                xRetChk2 = ((xMontFac * aMontFac) / 100)
            End If
            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(xRetChk2 * (-1), 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            ' The ISLR sustraendo prints xRetChk7 in the label and xRetChk7IVA in the amount
            ' column as they are; neither is computed or reset in this handler.
            e.Graphics.DrawString("SUSTRAENDO DE ISLR SOBRE Bs. " & FormatNumber(xRetChk7, 2), miFuente, Brushes.Black, desplazarX, desplazarY)
            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(xRetChk7IVA, 2), miFuente, Brushes.Black, desplazarX, desplazarY)


            desplazarX = 65
            desplazarY = desplazarY + 15
            If aNetoFac = 0 Then e.Graphics.DrawString("MENOS " & aNetoFac & "% DE OTRAS RETENCION SOBRE Bs. " & FormatNumber(0, 2), miFuente, Brushes.Black, desplazarX, desplazarY)
            If aNetoFac > 0 Then e.Graphics.DrawString("MENOS " & aNetoFac & "% DE OTRAS RETENCION SOBRE Bs. " & FormatNumber(xMontFac, 2), miFuente, Brushes.Black, desplazarX, desplazarY)
            If xRetChk3 = 0 Then
                ' Other withholdings use the same xMontFac base with the aNetoFac rate.
                xRetChk3 = ((xMontFac * aNetoFac) / 100)
            End If
            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(xRetChk3 * (-1), 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("MENOS ABONOS ANTICIPADOS ", miFuente, Brushes.Black, desplazarX, desplazarY)
            desplazarX = 630
            ' Deductions are stored as positive values and negated only for display, so they print
            ' as negative amounts.
            e.Graphics.DrawString(FormatNumber(aAbonFac * (-1), 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("MENOS TOTAL DEPOSITO ", miFuente, Brushes.Black, desplazarX, desplazarY)
            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(PrintMontoDep * (-1), 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("MENOS IMPORTE DEL CHEQUE", miFuente, Brushes.Black, desplazarX, desplazarY)
            desplazarX = 630
            ' This line reads the cheque amount from Text2, after its rounding to two decimals,
            ' not from PrintMontoChe.
            e.Graphics.DrawString(FormatNumber(Convert.ToDouble(Text2.Text) * (-1), 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("MENOS TOTAL TRANSFERENCIA", miFuente, Brushes.Black, desplazarX, desplazarY)
            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(PrintMontoTra * (-1), 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("MENOS TOTAL EFECTIVO", miFuente, Brushes.Black, desplazarX, desplazarY)
            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(PrintMontoEfe * (-1), 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("AJUSTE AL IMPORTE", miFuente, Brushes.Black, desplazarX, desplazarY)
            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(xAjusimpo * (-1), 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("SALDO POR PAGAR", miFuente, Brushes.Black, desplazarX, desplazarY)
            desplazarX = 630
            e.Graphics.DrawString(FormatNumber(Convert.ToDouble(Label32.Text) - Convert.ToDouble(Text2.Text) - PrintMontoEfe - PrintMontoDep - PrintMontoTra, 2), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 15
            e.Graphics.DrawString("__________________________________________________________________________________________________________" & Combo2.Text, miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 40
            e.Graphics.DrawString("#CHEQUE                FECHA                  BENEFICIARIO                                 MONTO CHEQUE", miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 20
            ' The cheque column reuses the Chq list, so it starts with the " | " separator and can
            ' hold several numbers.
            e.Graphics.DrawString(Chq, miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 160
            e.Graphics.DrawString(Format(FecComp, "dd/MM/yyyy"), miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 280
            e.Graphics.DrawString("** " & Text6.Text & " **", miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 630
            ' The cheque amount in this table is PrintMontoChe as it is, without FormatNumber.
            e.Graphics.DrawString(PrintMontoChe, miFuente, Brushes.Black, desplazarX, desplazarY)

            desplazarX = 65
            desplazarY = desplazarY + 60
            e.Graphics.DrawString("Recibido Por:_______________________________________ Fecha:______________", miFuente, Brushes.Black, desplazarX, desplazarY)

            ' Each call prints exactly one page.
            e.HasMorePages = False
            Me.Frame5.Visible = False
            miFuente.Dispose()

        Catch ex As System.Exception
            ' In a VB Catch block, Err is filled from the caught exception, so this shows the same
            ' error text.
            MessageBox.Show(Err.Description)
            ' Close is called only when the open bit is set in State, so a recordset that is
            ' already closed is left alone.
            If Rx IsNot Nothing AndAlso (Rx.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then Rx.Close()
            ' Setting Cancel stops the whole print job instead of sending a partly drawn page.
            e.Cancel = True
            Me.Frame5.Visible = False
        End Try

    End Sub

End Class
