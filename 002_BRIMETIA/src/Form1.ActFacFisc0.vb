' Prints the open sale or order on the fiscal printer through the Tfhka driver, one printer
' command at a time. It takes the payment label from the payments grid and the customer header
' from the form. The port is opened with ConexionP and the printer is checked before anything is
' sent. Item lines are built from the Sufac_1 or Suord_1 rows that match Nro_Docu, with price and
' quantity turned into zero-padded digit strings whose widths depend on Firmware. The closing
' commands depend on sIGTF, the payment boxes and BaseIGTF. The port is always closed, and Timer1
' is always re-armed afterwards.
Imports TfhkaNet.IF.VE
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Impresora Fiscal Tfhka"

    ''ACTUALIZAR LA FACTURA CON LOS DATOS DE LA IMPRESORA


    Public Sub Act_Fac_Fisc0()
        Dim CFD As Double

        Dim Desc As Double
        ' Running total of the per-item discount amounts, rounded to two decimals after each item.
        Dim CFDes As Double

        ' Counts the grid rows, so any grid with more than one payment row ends with forma =
        ' "MIX".
        Dim I As Long
        For Each Row As DataGridViewRow In DataGridView1.Rows
            I = I + 1
            ' With a single row, forma is that row's column 2 text; an empty grid leaves forma as
            ' it was before the call.
            forma = Convert.ToString(Row.Cells(2).Value)
            If I > 1 Then forma = "MIX"
        Next
        Nro_Cf = Text2.Text 'textos este dato enviado desde ConF y que ded calculi la maquina fiscal
        Try
            '''''''ENVIAR DATOS A LA IMPRESORA FISCAL
            ''''Proceso de impresion fiscal
            Respuesta = Impresora.OpenFpCtrl(ConexionP)

            ' Each step needs the previous one to succeed: the port must open, then CheckFPrinter
            ' must pass. Either failure shows a message and sets OfLinePrintFiscal to False.
            If Respuesta = True Then
                Respuesta = Impresora.CheckFPrinter()
                If Respuesta = True Then

                    ' PF812 and HKA80 get only four header lines here; their reference, document
                    ' and seller lines follow the items as i02 to i04. Other models get all eight
                    ' lines i00 to i07 up front, including the payment label.
                    If CONFIG_IMP = "PF812" Or CONFIG_IMP = "HKA80" Then
                        cmd = "iR*" + Cedula.Text : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "iS*" + Razon.Text : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i00Direccion" + xDFi : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i01Telefono" + xTFi : Respuesta = Impresora.SendCmd(cmd)
                    Else
                        cmd = "i00Rif: " + Cedula.Text : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i01Razon: " + Razon.Text : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i02Dir.: " + xDFi : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i03Tlf.: " + xTFi : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i04Pago ..: " + forma + " " + Pago.Text : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i05Ref.: " & Nro_Ref_Fac : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i06Documento.: " & Nro_Docu : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i07Vendedor.: " + Atendido.Text : Respuesta = Impresora.SendCmd(cmd)
                    End If

                    With Rs
                        ' The source table and key column follow Tpo_Vta: "VD" reads Sufac_1 by
                        ' Nro_Fac, and "OT" reads Suord_1 by Nro_Orden.
                        If Tpo_Vta = "VD" Then
                            .Open("select *from Sufac_1 where Nro_Fac = '" & Nro_Docu & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                        End If
                        If Tpo_Vta = "OT" Then
                            .Open("select *from Suord_1 where Nro_Orden = '" & Nro_Docu & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                        End If
                        Do While Not .EOF
                            ' A positive P_Impuesto marks the item "G" and zero marks it "E". A
                            ' negative value leaves xTpo as set by the previous row.
                            If .Fields("P_Impuesto").Value > 0 Then
                                xTpo = "G"
                            ElseIf .Fields("P_Impuesto").Value = 0 Then
                                xTpo = "E"
                            End If
                            CFDesItem = .Fields("Cod_Arti").Value & " " & .Fields("Des_Arti").Value
                            If CONFIG_IMP = "PF812" Or CONFIG_IMP = "HKA80" Then
                                CFDesItem = CFDesItem
                            Else
                                ' Models other than PF812 and HKA80 get the code-plus-description
                                ' text cut to its first 35 characters.
                                CFDesItem = Mid(CFDesItem, 1, 35)
                            End If
                            CFCanItem = .Fields("Can_Arti").Value
                            If Tpo_Vta = "VD" Then
                                ' Sales take Pre_Arti and orders take Pvp_Arti as the unit price.
                                CFPreItem = .Fields("Pre_Arti").Value
                            End If
                            If Tpo_Vta = "OT" Then
                                CFPreItem = .Fields("Pvp_Arti").Value
                            End If
                            ' When xTipoMenda is Nothing the price is converted by the current
                            ' rate, e.g. 10 * 36 = 360.
                            If xTipoMenda = Nothing Then CFPreItem = Convert.ToDouble(CFPreItem) * xTasaVigen
                            CFD = .Fields("P_Desc").Value
                            ' The discount is a percentage of the (possibly converted) price, e.g.
                            ' 360 with P_Desc 10 gives Desc 36 and a net price of 324.
                            Desc = (Convert.ToDouble(CFPreItem) * .Fields("P_Desc").Value) / 100
                            CFDes = CFDes + Desc
                            CFPreItem = Convert.ToDouble(CFPreItem) - Desc
                            ' Quantities are rounded to thousandths here, before the
                            ' scaling by 1000.
                            CFCanItem = FormatNumber(Convert.ToDouble(CFCanItem), 3)
                            ' The net price is rounded to two decimals so that scaling by 100
                            ' below yields a whole number of cents.
                            CFPreItem = FormatNumber(Convert.ToDouble(CFPreItem), 2)
                            CFDes = FormatNumber(CFDes, 2)

                            ''ABAJO TRANSFORMAR A LOS FORMATOS REQUERIDOS PARA ENVIAR A LA IMPRESORA
                            If Firmware = "Ver_1" Or Firmware = "Ver_3" Then

                                ' For Ver_1 and Ver_3 the price is sent as 10 digits in
                                ' hundredths: 324.00 becomes 32400, then padded to 0000032400.
                                monto = CDbl(Convert.ToString(CFPreItem)) * 100
                                If Len(monto) = 10 Then monto = monto
                                If Len(monto) = 9 Then monto = "0" + monto      '09
                                If Len(monto) = 8 Then monto = "00" + monto     '08
                                If Len(monto) = 7 Then monto = "000" + monto    '07
                                If Len(monto) = 6 Then monto = "0000" + monto   '06
                                If Len(monto) = 5 Then monto = "00000" + monto  '05
                                If Len(monto) = 4 Then monto = "000000" + monto '04
                                If Len(monto) = 3 Then monto = "0000000" + monto ' 03
                                If Len(monto) = 2 Then monto = "00000000" + monto ' 02
                                If Len(monto) = 1 Then monto = "000000000" + monto '01
                                ' The quantity is sent as 8 digits in thousandths: 1.5 becomes
                                ' 1500, then padded to 00001500.
                                cantidad = CDbl(Convert.ToString(CFCanItem)) * 1000
                                'CANTIDAD
                                If Len(cantidad) = 8 Then cantidad = cantidad    '08
                                If Len(cantidad) = 7 Then cantidad = "0" + cantidad  '07
                                If Len(cantidad) = 6 Then cantidad = "00" + cantidad '06
                                If Len(cantidad) = 5 Then cantidad = "000" + cantidad '05
                                If Len(cantidad) = 4 Then cantidad = "0000" + cantidad '04
                                If Len(cantidad) = 3 Then cantidad = "00000" + cantidad '03
                                If Len(cantidad) = 2 Then cantidad = "000000" + cantidad '02
                                If Len(cantidad) = 1 Then cantidad = "0000000" + cantidad '01

                            ElseIf Firmware = "Ver_2" Then

                                ' Ver_2 uses wider fields: the same price 324.00 is padded to 16
                                ' digits, 0000000000032400.
                                monto = CDbl(Convert.ToString(CFPreItem)) * 100
                                If Len(monto) = 16 Then monto = monto
                                If Len(monto) = 15 Then monto = "0" + monto
                                If Len(monto) = 14 Then monto = "00" + monto
                                If Len(monto) = 13 Then monto = "000" + monto
                                If Len(monto) = 12 Then monto = "0000" + monto
                                If Len(monto) = 11 Then monto = "00000" + monto
                                If Len(monto) = 10 Then monto = "000000" + monto
                                If Len(monto) = 9 Then monto = "0000000" + monto
                                If Len(monto) = 8 Then monto = "00000000" + monto
                                If Len(monto) = 7 Then monto = "000000000" + monto
                                If Len(monto) = 6 Then monto = "0000000000" + monto
                                If Len(monto) = 5 Then monto = "00000000000" + monto
                                If Len(monto) = 4 Then monto = "000000000000" + monto
                                If Len(monto) = 3 Then monto = "0000000000000" + monto
                                If Len(monto) = 2 Then monto = "00000000000000" + monto
                                If Len(monto) = 1 Then monto = "000000000000000" + monto
                                'CANTIDAD
                                cantidad = CDbl(Convert.ToString(CFCanItem)) * 1000
                                ' The Ver_2 quantity is padded to 17 digits, so 1.5 becomes
                                ' 00000000000001500.
                                If Len(cantidad) = 17 Then cantidad = cantidad
                                If Len(cantidad) = 16 Then cantidad = "0" + cantidad
                                If Len(cantidad) = 15 Then cantidad = "00" + cantidad
                                If Len(cantidad) = 14 Then cantidad = "000" + cantidad
                                If Len(cantidad) = 13 Then cantidad = "0000" + cantidad
                                If Len(cantidad) = 12 Then cantidad = "00000" + cantidad
                                If Len(cantidad) = 11 Then cantidad = "000000" + cantidad
                                If Len(cantidad) = 10 Then cantidad = "0000000" + cantidad
                                If Len(cantidad) = 9 Then cantidad = "00000000" + cantidad
                                If Len(cantidad) = 8 Then cantidad = "000000000" + cantidad
                                If Len(cantidad) = 7 Then cantidad = "0000000000" + cantidad
                                If Len(cantidad) = 6 Then cantidad = "00000000000" + cantidad
                                If Len(cantidad) = 5 Then cantidad = "000000000000" + cantidad
                                If Len(cantidad) = 4 Then cantidad = "0000000000000" + cantidad
                                If Len(cantidad) = 3 Then cantidad = "00000000000000" + cantidad
                                If Len(cantidad) = 2 Then cantidad = "000000000000000" + cantidad
                                If Len(cantidad) = 1 Then cantidad = "0000000000000000" + cantidad
                            End If

                            ' Each item command is the tax prefix, then the price digits, then the
                            ' quantity digits, then the description. Items with a positive tax use
                            ' "!" and zero-tax items use a space.
                            If xTpo = "G" Then cmd = "!" + monto + cantidad + CFDesItem
                            If xTpo = "E" Then cmd = " " + monto + cantidad + CFDesItem
                            ' Each recordset row produces exactly one printer command, so the
                            ' printed lines follow the row order returned by the query.
                            Respuesta = Impresora.SendCmd(cmd)
                            .MoveNext()
                        Loop
                        .Close()
                    End With
                    ' These trailer lines carry the same reference, document and seller data that
                    ' other models received in the header.
                    If CONFIG_IMP = "PF812" Or CONFIG_IMP = "HKA80" Then
                        cmd = "i02Ref.: " & Nro_Ref_Fac : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i03Documento.: " & Nro_Docu : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i04Vendedor.: " + Atendido.Text : Respuesta = Impresora.SendCmd(cmd)
                    End If
                    ' On this path the sequence is "3" and then "101". Only Ver_3 also gets the
                    ' "199" close command here.
                    If sIGTF <> "x" Then

                        cmd = "3" : Respuesta = Impresora.SendCmd(cmd)
                        cmd = "101" : Respuesta = Impresora.SendCmd(cmd) 'Total
                        If Firmware = "Ver_3" Then cmd = "199" : Respuesta = Impresora.SendCmd(cmd) 'CLOSE
                    End If

                    If sIGTF = "x" Then 'activa = x NO ESTA ACTIVA
                        cmd = "3" : Respuesta = Impresora.SendCmd(cmd)

                        ' The IGTF handling runs when the divisas box is non-zero or ActIGTF is
                        ' set. Otherwise the plain total path below is taken.
                        If Convert.ToDouble(txtDiv.Text) <> 0 Or ActIGTF = True Then 'Diferente A Divisas

                            ' When BaseIGTF equals the whole total, only "120" is sent. The paired
                            ' If lines below multiply BaseIGTF by xTasaVigen exactly once,
                            ' whatever xTipoMenda holds.
                            If BaseIGTF = Convert.ToDouble(Total.Text) Then
                                cmd = "120" 'IGTF
                                If xTipoMenda = Nothing Then
                                    BaseIGTF = BaseIGTF * xTasaVigen
                                End If
                                If xTipoMenda <> Nothing Then BaseIGTF = BaseIGTF * xTasaVigen
                                dllBaseIGTF = FormatNumber(BaseIGTF, 2)
                                Respuesta = Impresora.SendCmd(cmd)
                            ElseIf xTipoMenda = "x" And FormatNumber(BaseIGTF * xTasaVigen, 2) = FormatNumber(Convert.ToDouble(Total.Text), 2) Then

                                cmd = "120"

                                If xTipoMenda = Nothing Then BaseIGTF = BaseIGTF * xTasaVigen
                                If xTipoMenda <> Nothing Then BaseIGTF = BaseIGTF * xTasaVigen
                                dllBaseIGTF = FormatNumber(BaseIGTF, 2)

                                Respuesta = Impresora.SendCmd(cmd)
                            ElseIf BaseIGTF <> FormatNumber(Total.Text, -1) Then

                                ' When the base differs from the total, it is converted once by
                                ' the rate and rounded to two decimals. It is then sent as an
                                ' amount with "220", followed by "101".
                                If xTipoMenda = Nothing Then BaseIGTF = BaseIGTF * xTasaVigen
                                If xTipoMenda <> Nothing Then BaseIGTF = BaseIGTF * xTasaVigen
                                BaseIGTF = FormatNumber(BaseIGTF, 2)
                                dllBaseIGTF = FormatNumber(BaseIGTF, 2) 'modifico con el fin de enviar el monto a la impresora ya que la dll BaseIGTF pudiera ser una cadena
                                ' The amount is expressed in hundredths and padded to 12 digits,
                                ' e.g. 250.75 becomes 25075 and then 000000025075.
                                MontoDiviFis = CStr(BaseIGTF) : MontoDiviFis = CDbl(Convert.ToString(MontoDiviFis)) * 100
                                If Len(MontoDiviFis) = 12 Then MontoDiviFis = MontoDiviFis
                                If Len(MontoDiviFis) = 11 Then MontoDiviFis = "0" + MontoDiviFis
                                If Len(MontoDiviFis) = 10 Then MontoDiviFis = "00" + MontoDiviFis
                                If Len(MontoDiviFis) = 9 Then MontoDiviFis = "000" + MontoDiviFis
                                If Len(MontoDiviFis) = 8 Then MontoDiviFis = "0000" + MontoDiviFis
                                If Len(MontoDiviFis) = 7 Then MontoDiviFis = "00000" + MontoDiviFis
                                If Len(MontoDiviFis) = 6 Then MontoDiviFis = "000000" + MontoDiviFis
                                If Len(MontoDiviFis) = 5 Then MontoDiviFis = "0000000" + MontoDiviFis
                                If Len(MontoDiviFis) = 4 Then MontoDiviFis = "00000000" + MontoDiviFis
                                If Len(MontoDiviFis) = 3 Then MontoDiviFis = "000000000" + MontoDiviFis
                                If Len(MontoDiviFis) = 2 Then MontoDiviFis = "0000000000" + MontoDiviFis
                                If Len(MontoDiviFis) = 1 Then MontoDiviFis = "00000000000" + MontoDiviFis
                                cmd = "220" + MontoDiviFis
                                Respuesta = Impresora.SendCmd(cmd)
                                cmd = "101" : Respuesta = Impresora.SendCmd(cmd) 'Total
                            End If
                        Else
                            ' This branch is reached only when txtDiv is 0 and ActIGTF is False,
                            ' so the second condition below is always true and "101" is sent in
                            ' every case here.
                            If Convert.ToDouble(txtEfe.Text) = 0 And Convert.ToDouble(txtChe.Text) = 0 And Convert.ToDouble(txtTar.Text) = 0 And Convert.ToDouble(txtDep.Text) = 0 And Convert.ToDouble(txtNot.Text) = 0 And Convert.ToDouble(txtRet.Text) = 0 And Convert.ToDouble(txtDiv.Text) = 0 Then
                                cmd = "101" : Respuesta = Impresora.SendCmd(cmd) 'Total
                            ElseIf Convert.ToDouble(txtDiv.Text) = 0 Or ActIGTF = False Then
                                cmd = "101" : Respuesta = Impresora.SendCmd(cmd)
                            End If
                        End If
                        ' The "199" close is sent on every path where sIGTF is "x", whichever IGTF
                        ' case ran, including the case where none of the three IGTF branches
                        ' matched.
                        cmd = "199" : Respuesta = Impresora.SendCmd(cmd) 'CLOSE
                    End If
                    ' Branch code "TAM" gets one extra fixed command after the document is
                    ' finished.
                    If innCod_Suc = "TAM" Then
                        cmd = "RU00000000000000" : Respuesta = Impresora.SendCmd(cmd)
                    End If
                Else
                    MsgBox(My.Resources.texto.offline, MsgBoxStyle.Critical)
                    OfLinePrintFiscal = False
                End If
            Else
                MsgBox(My.Resources.texto.errorPort, MsgBoxStyle.Critical)
                OfLinePrintFiscal = False

            End If

        Catch ex As Exception
            ' Rs is closed only if it is still open, so a failure in the item loop does not leave
            ' the shared recordset open for the next call.
            If Rs IsNot Nothing AndAlso (Rs.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then Rs.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            OfLinePrintFiscal = False
        Finally
            ' The printer port is closed on success, on a failed check and after an exception
            ' alike.
            Impresora.CloseFpCtrl()
        End Try
        ' Timer1 is restarted with a 3000 ms interval after every outcome, including failures.
        Timer1.Interval = 3000 : Timer1.Enabled = True

    End Sub


#End Region

End Class
