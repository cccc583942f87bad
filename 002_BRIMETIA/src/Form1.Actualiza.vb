' Posts the sale open on the form as an invoice, a payment on account or a delivery note, and
' advances the branch counters kept in CONTROL. Actualiza and zcmdNotaEntr work the same way: they
' lock the buttons, take the next reference number from CONTROL.Ult_Fact, and call Val_FPago. Each
' continues only if Val_FPago sets ActProPagos to True. Both share the form-level recordset Rs and
' connection Cn with the routines they call, so Rs must be closed before it is opened again.
' Counters are written after the document routines have run.
#Region "Imports"
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports TfhkaNet.IF.VE
Imports System.IO.Ports
#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Drives the update button. The payment mode in Combo2 chooses between Act_Abon and one of the
    ''' invoice routines, and Tpo_Imp plus the printer model in CONFIG_IMP chooses which invoice
    ''' routine. CONTROL is then updated, and Pag_NC runs for any OT or VD sale.
    ''' </summary>
    Public Sub Actualiza()
        Try
            btActualiza.Enabled = False
            Salir.Enabled = False
            Frame4.Visible = True
            ProgressBar1.Value = 0
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 5

            ' A number already held in Nro_Ref_Fac is kept, so the counter is read only when none
            ' is set. When ActContrFac is False the number stays 0.
            If Nro_Ref_Fac = 0 Then
                Rs.Open("Select *FROM CONTROL Where COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'", Cn)
                If Rs.EOF = False Then


                    If ActContrFac = True Then

                        If IsDBNull(Rs.Fields("Ult_Fact").Value) = False Then
                            ' The next number is the last one stored plus one, so Ult_Fact = 41
                            ' gives 42; an empty counter starts at 1.
                            Nro_Ref_Fac = Rs.Fields("Ult_Fact").Value + 1

                        Else
                            Nro_Ref_Fac = 1
                        End If
                    End If
                End If

                Rs.Close()
            End If

            ' Both flags are cleared before validation, so a failed check leaves ActProPagos False
            ' and no note mode left over from a previous call.
            ActProPagos = False
            xNotaEntre = False

            Call Val_FPago()

            ' Validation failed, so the buttons come back and nothing below runs.
            If ActProPagos = False Then
                btActualiza.Enabled = True
                Salir.Enabled = True
            End If

            If ActProPagos = True Then
                If Combo2.Text = "Abonar" Or Combo2.Text = "Cerrar" Then

                    Call Act_Abon()

                    ' ULT_ABON is written only after Act_Abon has stored the payment under
                    ' Nro_Ref_Abo.
                    Cn.Execute("Update CONTROL set ULT_ABON = '" & Nro_Ref_Abo & "' where Cod_Suc = '" & Replace(innCod_Suc, "'", "''") & "'")
                ElseIf Combo2.Text = "Facturar" Then
                    If Tpo_Imp = "N" Then

                        Call Act_Fac_Serie()
                    End If
                    If Tpo_Imp = "F" And OfLinePrintFiscal = True Then
                        If CONFIG_IMP = "PF220" Or CONFIG_IMP = "PF300" Then
                            Call Act_Fac_Fisc()
                        End If
                        ' These models all go through Act_Fac_Fisc0; a model listed in neither
                        ' test prints nothing here but still reaches the counter updates.
                        If CONFIG_IMP = "PP1F3" Or CONFIG_IMP = "PFPP9" Or CONFIG_IMP = "PF280" Or CONFIG_IMP = "PF350" Or CONFIG_IMP = "PF812" Or CONFIG_IMP = "M1120" Or CONFIG_IMP = "H7000" Or CONFIG_IMP = "HKA80" Or
                                CONFIG_IMP = "HK112" Or CONFIG_IMP = "DT230" Or CONFIG_IMP = "D1125" Or CONFIG_IMP = "D1140" Or CONFIG_IMP = "P3100" Then

                            Call Act_Fac_Fisc0()
                        End If

                    ElseIf Tpo_Imp = "F" And OfLinePrintFiscal = False Then
                        MsgBox("Favor verifique maquina fiscal", MsgBoxStyle.Information)
                        Frame4.Visible = False
                        btActualiza.Enabled = True
                        Salir.Enabled = True
                        Exit Sub
                    End If
                    ' A print that failed cleared OfLinePrintFiscal: no invoice number is taken then.
                    If Tpo_Imp = "F" And OfLinePrintFiscal = False Then Exit Sub
                    If Tpo_Vta = "OT" Then
                        ' Only order sales (OT) advance ULT_FACT. Both OT and VD save the contents
                        ' of the Control box in ULT_CREABO, but VD converts it to a number first,
                        ' so non-numeric text raises and is reported by the handler.
                        Cn.Execute("Update CONTROL set ULT_FACT = '" & Nro_Ref_Fac & "', ULT_CREABO = '" & Replace(Control.Text, "'", "''") & "' where Cod_Suc = '" & Replace(innCod_Suc, "'", "''") & "'")
                    End If
                    If Tpo_Vta = "VD" Then
                        Cn.Execute("Update CONTROL set ULT_CREABO = '" & CDbl(Control.Text) & "' where Cod_Suc = '" & Replace(innCod_Suc, "'", "''") & "'")
                    End If
                End If

                ' Pag_NC depends on the sale type alone, so it also runs after a payment on
                ' account.
                If Tpo_Vta = "VD" Or Tpo_Vta = "OT" Then
                    Call Pag_NC()
                End If
            End If
        Catch ex As Exception

            ' Errors from any step, including the called routines, end here as a message box.
            ' Writes already executed are not undone.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' [F8] Nota: closes an order being invoiced with a delivery note instead of an invoice. The
    ''' note takes the next reference number (CONTROL.ULT_FACT) as an invoice would, so the VENCOM
    ''' rows Act_Comi marks with P_RETE = 1 share their number with no invoice. With xNotaEntre set,
    ''' Val_FPago skips the invoice checks and Rep_Docum prints the note. No VENHIS row is written,
    ''' and CON_PAGO = 1 marks the order as delivered by note.
    ''' </summary>
    Sub zcmdNotaEntr()
        Try
            ' Only an order (OT) being invoiced can be closed with a note; any other call returns
            ' before changing the form.
            If Not (Combo2.Text = "Facturar" And Tpo_Vta = "OT") Then Exit Sub
            Cal_Dif()
            btActualiza.Enabled = False
            Salir.Enabled = False
            Frame4.Visible = True
            ProgressBar1.Value = 0
            ProgressBar1.Maximum = 5

            Rs.Open(CrearComando("Select *FROM CONTROL Where COD_SUC = ?", innCod_Suc))
            If Rs.EOF = False Then
                If IsDBNull(Rs.Fields("Ult_Fact").Value) = False Then Nro_Ref_Not = Rs.Fields("Ult_Fact").Value + 1 Else Nro_Ref_Not = 1
            End If
            Rs.Close()
            ' Nro_Ref_Fac gets the same number so routines that read it, such as Act_Comi, tag
            ' their rows with the note number.
            Nro_Ref_Fac = Nro_Ref_Not

            ActProPagos = False
            xNotaEntre = True
            Call Val_FPago()
            If ActProPagos = False Then
                ' The note flag is cleared on a failed check so a later Actualiza call does not
                ' see it set.
                xNotaEntre = False
                btActualiza.Enabled = True
                Salir.Enabled = True
                Exit Sub
            End If

            Call Act_Pagos()
            ' This is the balance left after this payment, rounded to two places. For example,
            ' Saldo 100.00 and Pago 60.00 leave 40.00, so the order stays open ('A' with an empty
            ' STATUS). A payment of 100.00 or more gives 0 or less, which marks it 'C' and
            ' ENTREGADO.
            Dim xSaldo As Double = FormatNumber(Saldo.Text - Pago.Text, 2)
            ' SUORD is updated before Act_Inv runs, so Act_Inv already sees the new status and
            ' balance.
            CrearComando("Update SUORD set Control = ?, STATUS_VTAS = ?, STATUS = ?, fec_fact = ?, hor_fec = ?, Nro_Fact = ?, COD_EMP2 = ?, saldo = ?, CON_PAGO = 1 where Nro_Orden = ?", Nro_Ref_Not, If(xSaldo <= 0, "C", "A"), If(xSaldo <= 0, "ENTREGADO", ""), Today, TimeOfDay.ToString("HH:mm:ss"), Nro_Ref_Not, Bus_Ent, xSaldo, Nro_Docu).Execute()
            CrearComando("Update CONTROL set ULT_FACT = ? where Cod_Suc = ?", Nro_Ref_Not, innCod_Suc).Execute()
            Saldo.Text = xSaldo
            ' Act_Inv moves the stock of a closed order and runs Act_Comi.
            Call Act_Inv()
            Call Rep_Docum()
            Call Pag_NC()
            ' The form is cleared and closed once the note is posted.
            limpiar()
            Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Records a payment on account against order Nro_Docu, prints it with Rep_Docum and updates
    ''' stock through Act_Inv.
    ''' </summary>
    Public Sub Act_Abon()
        Try
            Dim Val_Abo5 As Double
            Dim Sald As Double

            Call Act_Pagos()

            ' When Val_Print is True the SUORD payment slots are not written.
            If Val_Print = False Then

                Rs.Open("Select Nro_Orden, Nro_Abo1, Nro_Abo2, Nro_Abo3, Nro_Abo4, Nro_Abo5, Abo_Ven5 From SUORD Where Nro_Orden = '" & Nro_Docu & "'", Cn)
                If Rs.EOF = False Then
                    Sald = FormatNumber((CDbl(Saldo.Text) - CDbl(Pago.Text)), 2)

                    Sald = CDbl(Saldo.Text) - CDbl(Pago.Text)

                    ' An order has five payment slots; each payment fills the first one whose
                    ' number is still empty.
                    If IsDBNull(Rs.Fields("Nro_Abo1").Value) = True Then
                        Cn.Execute("Update SUORD set Abo_Ven1 = '" & CDbl(Pago.Text) & "', Saldo = '" & Sald & "', NRO_ABO1 = '" & Nro_Ref_Abo & "' Where Nro_Orden = '" & Nro_Docu & "'")

                    ElseIf IsDBNull(Rs.Fields("Nro_Abo2").Value) = True Then
                        Cn.Execute("Update SUORD set Abo_Ven2 = '" & CDbl(Pago.Text) & "', Saldo = '" & Sald & "', NRO_ABO2 = '" & Nro_Ref_Abo & "' Where Nro_Orden = '" & Nro_Docu & "'")

                    ElseIf IsDBNull(Rs.Fields("Nro_Abo3").Value) = True Then
                        Cn.Execute("Update SUORD set Abo_Ven3 = '" & CDbl(Pago.Text) & "', Saldo = '" & Sald & "', NRO_ABO3 = '" & Nro_Ref_Abo & "' Where Nro_Orden = '" & Nro_Docu & "'")

                    ElseIf IsDBNull(Rs.Fields("Nro_Abo4").Value) = True Then
                        Cn.Execute("Update SUORD set Abo_Ven4 = '" & CDbl(Pago.Text) & "', Saldo = '" & Sald & "', NRO_ABO4 = '" & Nro_Ref_Abo & "' Where Nro_Orden = '" & Nro_Docu & "'")

                    ElseIf IsDBNull(Rs.Fields("Nro_Abo5").Value) = True Then
                        Cn.Execute("Update SUORD set Abo_Ven5 = '" & CDbl(Pago.Text) & "', Saldo = '" & Sald & "', NRO_ABO5 = '" & Nro_Ref_Abo & "' Where Nro_Orden = '" & Nro_Docu & "'")

                    Else
                        ' With all five slots used, the amount is added to slot 5 and its number
                        ' is replaced. For example, Abo_Ven5 = 30 and Pago = 20 store 50 under the
                        ' latest Nro_Ref_Abo. This line raises if Abo_Ven5 is null.
                        Val_Abo5 = Rs.Fields("Abo_Ven5").Value
                        Cn.Execute("Update SUORD set Abo_Ven5 = '" & Val_Abo5 + CDbl(Pago.Text) & "', Saldo = '" & Sald & "', NRO_ABO5 = '" & Nro_Ref_Abo & "' Where Nro_Orden = '" & Nro_Docu & "'")
                    End If

                    Cn.Execute("Update SUORD set STATUS_VTAS = 'A' Where Nro_Orden = '" & Nro_Docu & "'")
                End If
                Rs.Close()
            End If

            If Tpo_Vta = "OT" Then

                Rs.Open("Select *FROM suord Where  Nro_Orden = '" & Nro_Docu & "'", Cn)

                If Rs.EOF = False Then
                    ' The balance is reloaded from the database so the screen shows the stored
                    ' value.
                    Saldo.Text = FormatNumber(Rs.Fields("Saldo").Value, 2)
                    ' For FA or FC documents, a balance of zero or less closes the order as
                    ' delivered.
                    If Con_Doc = "FA" And CDbl(Saldo.Text) <= 0 Then
                        Cn.Execute("Update SUORD set STATUS_VTAS = 'C', STATUS = 'ENTREGADO' Where Nro_Orden = '" & Nro_Docu & "'")
                    End If

                    If Con_Doc = "FC" And CDbl(Saldo.Text) <= 0 Then
                        Cn.Execute("Update SUORD set STATUS_VTAS = 'C', STATUS = 'ENTREGADO' Where Nro_Orden = '" & Nro_Docu & "'")
                    End If
                End If
                Rs.Close()
            ElseIf Tpo_Vta = "VD" Then
                Saldo.Text = "0.00"
            End If
            Call Rep_Docum()

            Call Act_Inv()

            ProgressBar1.Value = ProgressBar1.Value + 1

        Catch ex As Exception
            ' Closes the shared recordset on failure so the next routine can open it again.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()

            MessageBox.Show(Err.Description)
        End Try
    End Sub

End Class
