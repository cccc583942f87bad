' Prints the closing document for the current sale. Depending on form fields and shared Form1
' state, it produces a payment receipt, a work-order invoice, a delivery-note report or a raw
' ticket. Rep_Docum first works out the local-currency amounts from txtDiv and the current rate.
' It then branches on the print type Tpo_Imp, the action in Combo2, the sale type Tpo_Vta and the
' delivery-note flag xNotaEntre. Each report is filled through its text boxes and shown modally,
' so the method waits until it closes. Afterwards it advances ProgressBar1 and re-enables the
' update and exit controls, whichever branch ran.
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbParameter

Imports TfhkaNet.IF
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports DevExpress.XtraPrinting.Drawing
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every branch copies the same identity fields into the report before showing it: client ID,
    ''' document number, sale type, today's date, employee and currency code. Only the amount fields
    ''' and the branch-code value differ between reports.
    ''' </summary>
    Sub Rep_Docum()
        Dim xDolar As Double, xDIVISA As Double
        xDIVISA = Convert.ToDouble(txtDiv.Text)
        ' When xTipoMenda is "x", both the foreign-currency payment and the shared field vD_IGTF
        ' are multiplied by xTasaVigen, and vD_IGTF keeps the converted value after this method
        ' returns. Example: txtDiv 10, rate 36.5 and vD_IGTF 2 give xDIVISA 365 and vD_IGTF 73.
        If xTipoMenda = "x" Then
            vD_IGTF = vD_IGTF * xTasaVigen
            xDIVISA = xDIVISA * xTasaVigen
        End If
        ' xDolar is converted whatever xTipoMenda holds. With rate 36.5 and txtDiv 10 it is 365,
        ' even when xDIVISA stays at 10.
        xDolar = (Convert.ToDouble(txtDiv.Text) * xTasaVigen)

        ' "F" and "N" share the same branches, except that only "F" handles "CERRAR VENTA". Any
        ' other Tpo_Imp value prints nothing but still runs the closing steps at the end.
        If Tpo_Imp = "F" Then

            ' Abonar and Cerrar both print the payment receipt rpAbonos, which receives only
            ' identifying fields and no amounts.
            If Combo2.Text = "Abonar" Or Combo2.Text = "Cerrar" Then
                With rpAbonos
                    .txtCodSuc.Text = innCod_Suc
                    .txtCedula.Text = Cedu_cli
                    .txtOrden.Text = Nro_Docu
                    .txtTpoVta.Text = Tpo_Vta
                    .txtFecPago.Text = Today
                    .txtEmpleado.Text = Bus_Ent
                    .txtCodMoneda.Text = xPrintCodDisa
                    .ShowDialog()
                End With

            ElseIf Combo2.Text = "CERRAR VENTA" Then
                ' For "CERRAR VENTA", an OP document prints the invoice only when the sale type is
                ' OT, and an OP with any other sale type prints nothing. Documents other than OP
                ' get the payment receipt instead.
                If Con_Doc = "OP" Then
                    If Tpo_Vta = "OT" Then ' tipo de orden de Trabajo
                        With rpFactura_SerieOT
                            ' Payment amounts are shown with two decimals and the rate with three.
                            ' The remaining totals are reformatted from this form's own text
                            ' boxes, so those must also hold numeric text or FormatNumber throws.
                            .txtPagoIGTF.Text = FormatNumber(xDolar, 2)
                            .txtPagoIGTFDolar.Text = FormatNumber(xDIVISA, 2)
                            .txtTasa.Text = FormatNumber(xTasaVigen, 3)
                            .txtDscto.Text = FormatNumber(txtDscto.Text, 2)
                            .txtExen.Text = FormatNumber(txtExen.Text, 2)
                            .txtGrab.Text = FormatNumber(txtGrab.Text, 2)
                            .txtImpu.Text = FormatNumber(txtImpu.Text, 2)
                            .txtTotal.Text = FormatNumber(txtTotal.Text, 2)
                            ' Without a digits argument, FormatNumber uses the regional default
                            ' number of decimals rather than the fixed two used for the other
                            ' amounts.
                            .txtIGTF.Text = FormatNumber(mPIGTF)
                            .txtIGTFDolar.Text = FormatNumber(vD_IGTF, 2)

                            ' The invoice receives no branch code, unlike rpAbonos and
                            ' rpNotaEntrega, which both get innCod_Suc.
                            .txtCodSuc.Text = Nothing
                            .txtCedula.Text = Cedu_cli
                            .txtOrden.Text = Nro_Docu
                            .txtTpoVta.Text = Tpo_Vta
                            .txtFecPago.Text = Today
                            .txtEmpleado.Text = Bus_Ent
                            .txtCodMoneda.Text = xPrintCodDisa

                            ' txtTpo_Imp is set to "G" on the invoice and delivery-note reports
                            ' regardless of the Tpo_Imp value that chose this branch.
                            .txtTpo_Imp.Text = "G"
                            .ShowDialog()
                        End With
                    End If
                Else
                    If Con_Doc <> "OP" Then

                        With rpAbonos
                            .txtCodSuc.Text = innCod_Suc
                            .txtCedula.Text = Cedu_cli
                            .txtOrden.Text = Nro_Docu
                            .txtTpoVta.Text = Tpo_Vta
                            .txtFecPago.Text = Today
                            .txtEmpleado.Text = Bus_Ent
                            .txtCodMoneda.Text = xPrintCodDisa

                            .ShowDialog()
                        End With

                    End If
                End If
            ElseIf Combo2.Text = "Facturar" And Tpo_Vta = "OT" And xNotaEntre = False Then
                With rpFactura_SerieOT
                    .txtPagoIGTF.Text = FormatNumber(xDolar, 2)
                    .txtPagoIGTFDolar.Text = FormatNumber(xDIVISA, 2)
                    .txtTasa.Text = FormatNumber(xTasaVigen, 3)
                    .txtDscto.Text = FormatNumber(txtDscto.Text, 2)
                    .txtExen.Text = FormatNumber(txtExen.Text, 2)
                    .txtGrab.Text = FormatNumber(txtGrab.Text, 2)
                    .txtImpu.Text = FormatNumber(txtImpu.Text, 2)
                    .txtTotal.Text = FormatNumber(txtTotal.Text, 2)
                    .txtIGTF.Text = FormatNumber(mPIGTF)
                    .txtIGTFDolar.Text = FormatNumber(vD_IGTF, 2)

                    .txtCodSuc.Text = Nothing
                    .txtCedula.Text = Cedu_cli
                    .txtOrden.Text = Nro_Docu
                    .txtTpoVta.Text = Tpo_Vta
                    .txtFecPago.Text = Today
                    .txtEmpleado.Text = Bus_Ent
                    .txtCodMoneda.Text = xPrintCodDisa

                    .txtTpo_Imp.Text = "G"
                    .ShowDialog()
                End With

            Else
                ' With a delivery note, the ticket width xConfTick picks the output. When it is
                ' Nothing, the rpNotaEntrega report is shown. The values "57", "75" and "80" send
                ' a ticket straight to the default printer, and any other value prints nothing.
                If Combo2.Text = "Facturar" And Tpo_Vta = "OT" And xNotaEntre = True Then
                    If xConfTick = Nothing Then
                        ' rpNotaEntrega gets the totals but no IGTF or rate fields; those are set
                        ' only on the invoice.
                        With rpNotaEntrega
                            .txtDscto.Text = FormatNumber(txtDscto.Text, 2)
                            .txtExen.Text = FormatNumber(txtExen.Text, 2)
                            .txtGrab.Text = FormatNumber(txtGrab.Text, 2)
                            .txtImpu.Text = FormatNumber(txtImpu.Text, 2)
                            .txtTotal.Text = FormatNumber(txtTotal.Text, 2)

                            .txtCodSuc.Text = innCod_Suc
                            .txtCedula.Text = Cedu_cli
                            .txtOrden.Text = Nro_Docu
                            .txtTpoVta.Text = Tpo_Vta
                            .txtFecPago.Text = Today
                            .txtEmpleado.Text = Bus_Ent
                            .txtCodMoneda.Text = xPrintCodDisa


                            .txtTpo_Imp.Text = "G"
                            .ShowDialog()
                        End With
                    Else
                        ' Each width creates a fresh PrintDocument and attaches a page handler,
                        ' and Print raises PrintPage, where the handler draws the ticket. Widths
                        ' 75 and 80 both use nTicket80, while 57 uses nTicket57.
                        If xConfTick = "57" Then
                            Dim PrintDocument2 As New PrintDocument
                            AddHandler PrintDocument2.PrintPage, AddressOf nTicket57
                            PrintDocument2.Print()

                        ElseIf xConfTick = "75" Then
                            Dim PrintDocument2 As New PrintDocument
                            AddHandler PrintDocument2.PrintPage, AddressOf nTicket80
                            PrintDocument2.Print()

                        ElseIf xConfTick = "80" Then
                            Dim PrintDocument2 As New PrintDocument
                            AddHandler PrintDocument2.PrintPage, AddressOf nTicket80
                            PrintDocument2.Print()


                        End If
                    End If


                End If
            End If

        Else
            ' The "N" branch repeats the "F" handling for Abonar/Cerrar, Facturar and the delivery
            ' note. It has no CERRAR VENTA case, so that action prints nothing here.
            If Tpo_Imp = "N" Then
                If Combo2.Text = "Abonar" Or Combo2.Text = "Cerrar" Then
                    With rpAbonos
                        .txtCodSuc.Text = innCod_Suc
                        .txtCedula.Text = Cedu_cli
                        .txtOrden.Text = Nro_Docu
                        .txtTpoVta.Text = Tpo_Vta
                        .txtFecPago.Text = Today
                        .txtEmpleado.Text = Bus_Ent
                        .txtCodMoneda.Text = xPrintCodDisa
                        .ShowDialog()
                    End With

                ElseIf Combo2.Text = "Facturar" And Tpo_Vta = "OT" And xNotaEntre = False Then
                    With rpFactura_SerieOT
                        .txtPagoIGTF.Text = FormatNumber(xDolar, 2)
                        .txtPagoIGTFDolar.Text = FormatNumber(xDIVISA, 2)
                        .txtTasa.Text = FormatNumber(xTasaVigen, 3)
                        .txtDscto.Text = FormatNumber(txtDscto.Text, 2)
                        .txtExen.Text = FormatNumber(txtExen.Text, 2)
                        .txtGrab.Text = FormatNumber(txtGrab.Text, 2)
                        .txtImpu.Text = FormatNumber(txtImpu.Text, 2)
                        .txtTotal.Text = FormatNumber(txtTotal.Text, 2)
                        .txtIGTF.Text = FormatNumber(mPIGTF)
                        .txtIGTFDolar.Text = FormatNumber(vD_IGTF, 2)

                        .txtCodSuc.Text = Nothing
                        .txtCedula.Text = Cedu_cli
                        .txtOrden.Text = Nro_Docu
                        .txtTpoVta.Text = Tpo_Vta
                        .txtFecPago.Text = Today
                        .txtEmpleado.Text = Bus_Ent
                        .txtCodMoneda.Text = xPrintCodDisa

                        .txtTpo_Imp.Text = "G"
                        .ShowDialog()
                    End With

                Else
                    ' The delivery-note choice matches the "F" branch: the report when no width is
                    ' set, and a direct ticket for 57, 75 or 80.
                    If Combo2.Text = "Facturar" And Tpo_Vta = "OT" And xNotaEntre = True Then
                        If xConfTick = Nothing Then
                            With rpNotaEntrega
                                .txtDscto.Text = FormatNumber(txtDscto.Text, 2)
                                .txtExen.Text = FormatNumber(txtExen.Text, 2)
                                .txtGrab.Text = FormatNumber(txtGrab.Text, 2)
                                .txtImpu.Text = FormatNumber(txtImpu.Text, 2)
                                .txtTotal.Text = FormatNumber(txtTotal.Text, 2)

                                .txtCodSuc.Text = innCod_Suc
                                .txtCedula.Text = Cedu_cli
                                .txtOrden.Text = Nro_Docu
                                .txtTpoVta.Text = Tpo_Vta
                                .txtFecPago.Text = Today
                                .txtEmpleado.Text = Bus_Ent
                                .txtCodMoneda.Text = xPrintCodDisa

                                .txtTpo_Imp.Text = "G"
                                .ShowDialog()
                            End With
                        Else
                            If xConfTick = "57" Then
                                Dim PrintDocument2 As New PrintDocument
                                AddHandler PrintDocument2.PrintPage, AddressOf nTicket57
                                PrintDocument2.Print()

                            ElseIf xConfTick = "75" Then
                                Dim PrintDocument2 As New PrintDocument
                                AddHandler PrintDocument2.PrintPage, AddressOf nTicket80
                                PrintDocument2.Print()

                            ElseIf xConfTick = "80" Then
                                Dim PrintDocument2 As New PrintDocument
                                AddHandler PrintDocument2.PrintPage, AddressOf nTicket80
                                PrintDocument2.Print()

                            End If
                        End If


                    End If
                End If

            End If
        End If
        ' This runs only after any modal report has closed or any ticket has been sent. Setting
        ' ProgressBar1.Value past the bar's Maximum throws, so the bar must have room for this
        ' step.
        ProgressBar1.Value = ProgressBar1.Value + 1
        ' Frame4 is hidden and btActualiza and Salir are enabled again whichever document was
        ' printed, including when no branch matched.
        Frame4.Visible = False
        btActualiza.Enabled = True
        Salir.Enabled = True
    End Sub

End Class
