' Records a completed sale or order once the fiscal printer has issued a new fiscal number.
' Act_DB_FAC reads that number, then walks the document's line items from the database, prices
' each line and writes one VENHIS history row per line. It then updates the document header, logs
' audit rows and finally closes the form. CrearComando builds every parameterized ADODB command
' used on the way. The line reads share the form-level recordsets Rs and Rx with the error
' handler, and they rely on form fields such as Tpo_Vta, Nro_Docu and xTasaVigen being set before
' the call.
Imports System.IO.File
Imports System.Drawing.Image
Imports System.Drawing.Printing
Imports System.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Microsoft.Reporting.WinForms
Imports System.Net.Sockets
Imports System.Net.Mail

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when OfLinePrintFiscal is set and the fiscal number now reported differs from
    ''' Nro_Cf, so a repeated call with no new printed document writes nothing but still resets and
    ''' closes the form.
    ''' </summary>
    Public Sub Act_DB_FAC()
        Try

            Dim AdoRet8 As ADODB.Recordset

            If OfLinePrintFiscal = True Then
                If CONFIG_IMP = "PF220" Or CONFIG_IMP = "PF300" Then
                    ' For these two printer settings the number is the eight characters starting
                    ' at position 44 of the status text, and Nro_Cf is used when that slice comes
                    ' back as Nothing.
                    Nro_Cf_Tmp = Mid(Text2.Text, 44, 8)
                    If Nro_Cf_Tmp = Nothing Then Nro_Cf_Tmp = Nro_Cf
                ElseIf CONFIG_IMP = "PP1F3" Or CONFIG_IMP = "PFPP9" Or CONFIG_IMP = "PF280" Or CONFIG_IMP = "PF350" Or CONFIG_IMP = "PF812" Or CONFIG_IMP = "M1120" Or CONFIG_IMP = "H7000" Or CONFIG_IMP = "HKA80" Or CONFIG_IMP = "HK112" Or CONFIG_IMP = "DT230" Or CONFIG_IMP = "D1125" Or CONFIG_IMP = "D1140" Or CONFIG_IMP = "P3100" Then
                    ' Text2 is cleared first so that the value read back after StaHKA is only what
                    ' that call wrote, with no text left from an earlier status.
                    Text2.Text = Nothing
                    StaHKA()
                    Nro_Cf_Tmp = Text2.Text
                End If

                If Nro_Cf <> Nro_Cf_Tmp Then
                    Dim xST As Long
                    Dim Saldo2 As Double
                    Dim xCodArt As String, xDesArti As String
                    Dim xTipoPro As Integer
                    Dim xCanti As Double, xPorDes As Double, xPorImp As Double
                    ' Remaining balance rounded to two decimals, for example 150 - 100 = 50; it
                    ' later decides whether an order is closed and becomes the new Saldo text.
                    Saldo2 = FormatNumber(Convert.ToDouble(Saldo.Text) - Convert.ToDouble(Pago.Text), 2)

                    ' Transaction code stored in VENHIS.TRANSAC and HISIGTF.TRANSAC; any other
                    ' Tpo_Vta leaves it at 0 and opens no line items.
                    If Tpo_Vta = "VD" Then xST = 201
                    If Tpo_Vta = "OT" Then xST = 211
                    Act_Pagos()
                    Control.Text = Nro_Cf_Tmp
                    If Control.Text = Nothing Then Control.Text = 0
                    ' AdoRet8 and AdoRet9 point at the shared Rs and Rx objects, which is why the
                    ' Catch block closes Rs and Rx if an error leaves them open.
                    AdoRet8 = Rs
                    If Tpo_Vta = "VD" Then AdoRet8.Open(CrearComando("select *from Sufac_1 where Nro_Fac = ?", Nro_Docu))
                    If Tpo_Vta = "OT" Then AdoRet8.Open(CrearComando("select *from Suord_1 where Nro_Orden = ?", Nro_Docu))

                    Do While AdoRet8.EOF = False
                        ' Unit cost resets per line, so an article missing from Producto, or with
                        ' a null cost, is recorded with cost 0.
                        xCosSAli = 0
                        xCod = AdoRet8.Fields("COD_ARTI").Value
                        Dim AdoRet9 As ADODB.Recordset
                        AdoRet9 = Rx
                        AdoRet9.Open(CrearComando("Select Cod_Arti, Costo FROM Producto Where COD_ARTI = ?", xCod))
                        If AdoRet9.EOF = False Then
                            If IsDBNull(AdoRet9.Fields("COSTO").Value) = False Then
                                xCosSAli = AdoRet9.Fields("COSTO").Value
                            Else
                                xCosSAli = 0
                            End If
                        End If
                        AdoRet9.Close()
                        AdoRet9 = Nothing
                        If Tpo_Vta = "VD" Then xTPrecio = AdoRet8.Fields("PRE_ARTI").Value
                        If Tpo_Vta = "OT" Then xTPrecio = AdoRet8.Fields("PVP_ARTI").Value
                        xCodArt = AdoRet8.Fields("COD_ARTI").Value
                        xTipoPro = AdoRet8.Fields("TIPO_PRO").Value
                        xDesArti = AdoRet8.Fields("DES_ARTI").Value
                        xCanti = AdoRet8.Fields("CAN_ARTI").Value
                        xPorDes = AdoRet8.Fields("P_DESC").Value
                        xPorImp = AdoRet8.Fields("P_IMPUESTO").Value

                        ' Without a currency type the stored price is converted with the current
                        ' rate, for example 10 at rate 36.5 gives 365.
                        If xTipoMenda = Nothing Then
                            xTPrecio = xTPrecio * xTasaVigen
                        Else
                            xTPrecio = xTPrecio
                        End If
                        ' Tax is taken per unit on the discounted price, then multiplied by
                        ' quantity. Price 10, quantity 3, 10% discount, 16% tax gives gross 30,
                        ' discount 3, tax (10 - 1) * 0.16 * 3 = 4.32 and net 31.32.
                        xTBrutoB = xTPrecio * AdoRet8.Fields("CAN_ARTI").Value
                        xTDescue = (xTPrecio * AdoRet8.Fields("P_DESC").Value) / 100
                        ' When the rate is not positive, xTImpues keeps its current value, which
                        ' the reset at the bottom of the loop sets to 0 for every later line.
                        If AdoRet8.Fields("P_IMPUESTO").Value > 0 Then
                            xTImpues = xTPrecio - xTDescue
                            xTImpues = (xTImpues * AdoRet8.Fields("P_IMPUESTO").Value) / 100
                            xTImpues = xTImpues * AdoRet8.Fields("CAN_ARTI").Value
                        End If
                        xTDescue = xTDescue * AdoRet8.Fields("CAN_ARTI").Value
                        ' FormatNumber returns text, so assigning it back rounds each amount to
                        ' two decimals before the net is added up.
                        xTBrutoB = FormatNumber(xTBrutoB, 2)
                        xTDescue = FormatNumber(xTDescue, 2)
                        xTImpues = FormatNumber(xTImpues, 2)
                        xTNetoFa = (xTBrutoB - xTDescue) + xTImpues
                        xTPrecio = FormatNumber(xTPrecio, 2)
                        xTBrutoB = FormatNumber(xTBrutoB, 2)
                        xTDescue = FormatNumber(xTDescue, 2)
                        xTImpues = FormatNumber(xTImpues, 2)
                        xTNetoFa = FormatNumber(xTNetoFa, 2)
                        If Tpo_Vta = "VD" Then Bus_Ent = Nothing
                        ' Placeholders are filled strictly in argument order, so any column added
                        ' here needs its value inserted at the same position in the list below.
                        CrearComando("Insert Into VENHIS (COD_SUC,NRO_DOC,NRO_FAC,MOTIVO,COND_VENT,TRANSAC,FEC_FAC,hor_fec,TIPO_PRO,COD_ARTI,DES_ARTI,COS_ARTI,CAN_ARTI,PVP_ARTI,PVP_BRUTO,P_DESC,B_DESC,TIPO_DESC,P_IMPUESTO,B_IMPUESTO,PVP_NETO,P_DESC_ADI,B_DESC_ADI,TOTAL_NETO,COD_EMP,COD_EMP2,COD_OPT,COD_CLI,CEDULA,NOM_CLIE,TIPO_SUC,CASA,MODELO,COLOR,LINEA,SUB_LINEA,CLASE,TIPO_VISI,USUARIO,PVP_ANTE,CONTROL,COD_PROV,TASA_CAMB) " _
                        & "values (?, ?, ?, '', 'A', ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, '0', ?, ?, ?, '0', '0', '0', " _
                        & " ?, ?, ?, ?, ?, ?, '', '', '', '', '', '', '', '', '', '0', ?, '', ?)",
                        innCod_Suc, Nro_Docu, Nro_Ref_Fac, xST, Today, TimeOfDay.ToString("HH:mm:ss"), xTipoPro, xCodArt, xDesArti, xCosSAli, xCanti, xTPrecio, xTBrutoB, xPorDes, xTDescue, xPorImp, xTImpues, xTNetoFa,
                        Bus_Ate, Bus_Ent, Bus_Opt, CodCliVta, Cedula.Text, Razon.Text, Convert.ToDouble(Control.Text), xTasaVigen).Execute()
                        ' Stamps the rate used onto the source line item, matched by document and
                        ' article code.
                        If Tpo_Vta = "VD" Then
                            CrearComando("Update SUFAC_1 set TASA_CAMB = ? Where Nro_fac = ? and Cod_Arti = ?", xTasaVigen, Nro_Docu, xCod).Execute()
                        End If

                        If Tpo_Vta = "OT" Then
                            CrearComando("Update SUORD_1 set TASA_CAMB = ? Where Nro_Orden = ? and Cod_Arti = ?", xTasaVigen, Nro_Docu, xCod).Execute()
                        End If
                        xTPrecio = 0
                        xTBrutoB = 0
                        xTDescue = 0
                        xTImpues = 0
                        xTNetoFa = 0
                        AdoRet8.MoveNext()
                    Loop
                    ' The header update and the status writes come only after every line is
                    ' stored, and they all use the same Control value.
                    AdoRet8.Close()
                    AdoRet8 = Nothing
                    If Tpo_Vta = "VD" Then
                        CrearComando("Update Sufac set Control = ?, fec_fac = ?, hor_fec = ? where Nro_Fac = ?", Convert.ToDouble(Control.Text), Today, TimeOfDay.ToString("HH:mm:ss"), Nro_Docu).Execute()
                    End If

                    ' A fully paid order is marked closed and delivered, while an order with a
                    ' balance left stays open with an empty status.
                    If Tpo_Vta = "OT" And Saldo2 <= 0 Then
                        CrearComando("Update SUORD set Control = ?, STATUS_VTAS = 'C', STATUS = 'ENTREGADO', fec_fact = ?, hor_fec = ?, Nro_Fact = ?, COD_EMP2 = ?, saldo = ? where Nro_Orden = ?", Convert.ToDouble(Control.Text), Today, TimeOfDay.ToString("HH:mm:ss"), Nro_Ref_Fac, Bus_Ent, Saldo2, Nro_Docu).Execute()
                    End If

                    If Tpo_Vta = "OT" And Saldo2 > 0 Then
                        CrearComando("Update SUORD set Control = ?, STATUS_VTAS = 'A', STATUS = '', fec_fact = ?, hor_fec = ?, Nro_Fact = ?, COD_EMP2 = ?, saldo = ? where Nro_Orden = ?", Convert.ToDouble(Control.Text), Today, TimeOfDay.ToString("HH:mm:ss"), Nro_Ref_Fac, Bus_Ent, Saldo2, Nro_Docu).Execute()
                    End If

                    ' With Con_Doc FC this issues the same update as the block above, with the
                    ' same values.
                    If Con_Doc = "FC" And Tpo_Vta = "OT" And Saldo2 > 0 Then
                        CrearComando("Update SUORD set Control = ?, STATUS_VTAS = 'A', STATUS = '', fec_fact = ?, hor_fec = ?, Nro_Fact = ?, COD_EMP2 = ?, saldo = ? where Nro_Orden = ?", Convert.ToDouble(Control.Text), Today, TimeOfDay.ToString("HH:mm:ss"), Nro_Ref_Fac, Bus_Ent, Saldo2, Nro_Docu).Execute()
                    End If

                    ' The HISIGTF row is written only when sIGTF is "x", but the IGTF audit row is
                    ' logged for any nonzero amount. The net stored there is the base plus that
                    ' amount.
                    If Convert.ToDouble(mPIGTF) <> 0 Then
                        If sIGTF = "x" Then
                            CrearComando("Insert Into HISIGTF (COD_SUC,NRO_DOC,NRO_FAC,CONTROL,TRANSAC,FECHA,BASE,P_IGTF,B_IGTF,NETO) " _
                           & "values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", innCod_Suc, Nro_Docu, Nro_Ref_Fac, Convert.ToDouble(Control.Text), xST, Today, dllBaseIGTF, mIGTF, Convert.ToDouble(mPIGTF), dllBaseIGTF + Convert.ToDouble(mPIGTF)).Execute()
                        End If
                        CrearComando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO NUEVO'," _
                & "'IGTF Aplicado',?,?, ?,?,?,?, ?, ?, ?)", Me.Text, Tpo_Vta, Nro_Docu, Control.Text, Convert.ToDouble(Exento.Text) + Convert.ToDouble(Gravable.Text), Convert.ToDouble(Impuesto.Text), Convert.ToDouble(Total.Text), Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
                    End If

                    ' A general audit row is written for every recorded document, with Combo2.Text
                    ' as its type and the summed exempt and taxable totals as the amount.
                    CrearComando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO NUEVO'," _
                & "?,?,?, ?,?,?,?, ?, ?, ?)", Me.Text, Combo2.Text, Tpo_Vta, Nro_Docu, Control.Text, Convert.ToDouble(Exento.Text) + Convert.ToDouble(Gravable.Text), Convert.ToDouble(Impuesto.Text), Convert.ToDouble(Total.Text), Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()

                    Saldo.Text = Saldo2
                    Act_Inv()
                End If
            End If

            ' Reached whether or not anything was recorded, so the form is always reset and closed
            ' on success.
            ProgressBar1.Value = ProgressBar1.Value + 1
            Frame4.Visible = False
            btActualiza.Enabled = True
            Salir.Enabled = True
            limpiar()
            Me.Close()
        Catch ex As Exception
            ' On any error the message is shown and the open recordsets are closed, but the form
            ' stays open with Frame4 and the buttons left as they were.
            MessageBox.Show(Err.Description)
            If Rx IsNot Nothing AndAlso Rx.State = ADODB.ObjectStateEnum.adStateOpen Then Rx.Close()
            If Rs IsNot Nothing AndAlso Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Builds a text command on Cn with one input parameter per value, in the order given. Each
    ''' value is sent as wide-character text, with Nothing becoming an empty string and a minimum
    ''' size of 1 so empty strings are still accepted. Numbers and dates reach the database as their
    ''' CStr text, for example 31.32 as "31.32" under the current culture. The caller must run
    ''' Execute for statements, or pass the command to Recordset.Open for queries.
    ''' </summary>
    Private Function CrearComando(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandType = ADODB.CommandTypeEnum.adCmdText
        cmd.CommandText = sql
        For Each valor As Object In valores
            Dim texto As String = If(valor Is Nothing, "", CStr(valor))
            cmd.Parameters.Append(cmd.CreateParameter(, ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, texto.Length), texto))
        Next
        Return cmd
    End Function

End Class
