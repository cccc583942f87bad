' Posts a finished sale into the sales history inside one transaction on Cn. Tpo_Vta picks the
' source: "VD" reads direct-sale lines from Sufac_1 and "OT" reads work-order lines from Suord_1.
' Each line is priced, checked for cost through Rx and written to VENHIS. After the lines, the
' code updates the document header, may log IGTF and always writes an audit row before committing.
' Act_Inv and Rep_Docum run only after the commit, and Act_Inv reads the order status written
' here.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data
Imports Microsoft.Reporting.WinForms
Imports TfhkaNet



Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Public Sub Act_Fac_Serie()
        ' Set only between BeginTrans and CommitTrans, so the Catch rolls back only a transaction
        ' that is still open.
        Dim xTrans As Boolean = False
        Try
            Act_Pagos()
            Dim cOpen As String
            cOpen = Nothing
            Dim Cla_Cli As Long, Ite_Fac As Double, Des_Adi As Double, B_Des_Adi As Double, Tot_Neto As Double
            Dim Item As String, xDesArti As String, xDesIte As Double, xTCantidad As Double, xTDescuento As Double, xTImpuesto As Double
            Dim xSaldo As Double
            ' An empty control number becomes 0, so each later CDbl(Control.Text) gets a number.
            If Control.Text = Nothing Then Control.Text = 0
            ' Remaining balance after this payment, rounded to 2 decimals; for example Saldo 100
            ' and Pago 60 give 40.
            xSaldo = FormatNumber(Saldo.Text - Pago.Text, 2)
            ' Transaction code saved in TRANSAC of both VENHIS and HISIGTF.
            If Tpo_Vta = "VD" Then Cla_Cli = 201
            If Tpo_Vta = "OT" Then Cla_Cli = 211
            If Tpo_Vta = "VD" Then
                Rs.Open("select *from Sufac_1 where Nro_Fac = '" & Nro_Docu & "'", Cn)
            End If
            If Tpo_Vta = "OT" Then
                Rs.Open("select *from Suord_1 where Nro_Orden = '" & Nro_Docu & "'", Cn)
            End If
            ' The transaction starts after the line query is opened, so only the writes below are
            ' covered by it.
            Cn.BeginTrans()
            xTrans = True
            Do While Not Rs.EOF
                ' Reset for each line, so a product missing from Producto is recorded with cost 0
                ' rather than the previous line's cost.
                xCosSAli = 0
                xCod = Rs.Fields("COD_ARTI").Value
                Rx.Open("Select Cod_Arti, Costo FROM Producto Where COD_ARTI = '" & Replace(xCod, "'", "''") & "'", Cn)
                If Rx.EOF = False Then
                    If IsDBNull(Rx.Fields("COSTO").Value) = False Then
                        xCosSAli = Rx.Fields("COSTO").Value
                    Else
                        xCosSAli = 0
                    End If
                End If
                Rx.Close()
                ' With no currency type set, stored prices are converted by the current rate; for
                ' example 10 at rate 36 gives 360. Otherwise prices are used as stored.
                If xTipoMenda = Nothing Then
                    If Tpo_Vta = "VD" Then xTPrecio = Rs.Fields("Pre_Arti").Value * xTasaVigen
                    If Tpo_Vta = "OT" Then xTPrecio = Rs.Fields("Pvp_Arti").Value * xTasaVigen
                Else
                    If Tpo_Vta = "VD" Then xTPrecio = Rs.Fields("Pre_Arti").Value
                    If Tpo_Vta = "OT" Then xTPrecio = Rs.Fields("Pvp_Arti").Value
                End If
                Item = Rs.Fields("COD_ARTI").Value
                xDesIte = Rs.Fields("TIPO_PRO").Value
                xDesArti = Rs.Fields("DES_ARTI").Value
                xTCantidad = Rs.Fields("CAN_ARTI").Value
                xTDescuento = Rs.Fields("P_DESC").Value
                xTImpuesto = Rs.Fields("P_IMPUESTO").Value
                xTBrutoB = xTPrecio * Rs.Fields("Can_Arti").Value
                ' This is still the per-unit discount; it is multiplied by quantity only after tax
                ' is worked out.
                xTDescue = (xTPrecio * Rs.Fields("P_Desc").Value) / 100
                ' Tax is charged on the discounted unit price, then multiplied by quantity. For
                ' example, price 100 with 10% discount and 16% tax on 2 units gives tax
                ' (100-10)×0.16×2 = 28.8.
                If Rs.Fields("P_Impuesto").Value > 0 Then
                    xTImpues = xTPrecio - xTDescue
                    xTImpues = (xTImpues * Rs.Fields("P_Impuesto").Value) / 100
                    xTImpues = xTImpues * Rs.Fields("Can_Arti").Value
                End If
                xTDescue = xTDescue * Rs.Fields("Can_Arti").Value
                ' Parts are rounded before the net is summed, so the net equals the sum of the
                ' stored, rounded parts. In the example, net = 200 - 20 + 28.8 = 208.8.
                xTBrutoB = FormatNumber(xTBrutoB, 2)
                xTDescue = FormatNumber(xTDescue, 2)
                xTImpues = FormatNumber(xTImpues, 2)
                xTNetoFa = xTBrutoB - xTDescue + xTImpues
                xTPrecio = FormatNumber(xTPrecio, 2)
                xTBrutoB = FormatNumber(xTBrutoB, 2)
                xTDescue = FormatNumber(xTDescue, 2)
                xTImpues = FormatNumber(xTImpues, 2)
                xTNetoFa = FormatNumber(xTNetoFa, 2)
                ' Direct sales store an empty COD_EMP2.
                If Tpo_Vta = "VD" Then Bus_Ent = Nothing
                ' NRO_FAC gets Nro_Ref_Fac, which Act_Inv uses to find these rows when it fills in
                ' product details.
                Cn.Execute("Insert Into VENHIS (COD_SUC,NRO_DOC,NRO_FAC,MOTIVO,COND_VENT,TRANSAC,FEC_FAC,hor_fec,TIPO_PRO,COD_ARTI,DES_ARTI,COS_ARTI,CAN_ARTI,PVP_ARTI,PVP_BRUTO,P_DESC,B_DESC,TIPO_DESC,P_IMPUESTO,B_IMPUESTO,PVP_NETO,P_DESC_ADI,B_DESC_ADI,TOTAL_NETO,COD_EMP,COD_EMP2,COD_OPT,COD_CLI,CEDULA,NOM_CLIE,TIPO_SUC,CASA,MODELO,COLOR,LINEA,SUB_LINEA,CLASE,TIPO_VISI,USUARIO,PVP_ANTE,CONTROL,COD_PROV,TASA_CAMB) values ('" & innCod_Suc & "', '" & Nro_Docu & "', '" & Nro_Ref_Fac & "', '" & Nothing & "', 'A', '" & Cla_Cli & "', '" & Today & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & xDesIte & "', '" & Replace(Item, "'", "''") & "', '" & Replace(xDesArti, "'", "''") & "', '" & xCosSAli & "', '" & xTCantidad & "', '" & xTPrecio & "', '" & xTBrutoB & "', '" & xTDescuento & "', '" & xTDescue & "', '" & Ite_Fac & "', '" & xTImpuesto & "', '" & xTImpues & "', '" & xTNetoFa & "', '" & Des_Adi & "', '" & B_Des_Adi & "', '" & Tot_Neto & "', '" & Bus_Ate & "', '" & Bus_Ent & "', '" & Bus_Opt & "', '" & CodCliVta & "', '" & Replace(Cedula.Text, "'", "''") & "', '" & Replace(Razon.Text, "'", "''") & "', '" & cOpen & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & 0 & "', '" & CDbl(Control.Text) & "', '" & Nothing & "', '" & xTasaVigen & "')")
                ' The rate used for pricing is stamped on each source line.
                If Tpo_Vta = "VD" Then Cn.Execute("Update SUFAC_1 set TASA_CAMB = '" & xTasaVigen & "' Where Nro_fac = '" & Nro_Docu & "' and Cod_Arti = '" & Replace(xCod, "'", "''") & "'")
                If Tpo_Vta = "OT" Then Cn.Execute("Update SUORD_1 set TASA_CAMB = '" & xTasaVigen & "' Where Nro_Orden = '" & Nro_Docu & "' and Cod_Arti = '" & Replace(xCod, "'", "''") & "'")
                ' These totals are shared fields and are cleared so the next line starts from
                ' zero.
                xTPrecio = 0
                xTBrutoB = 0
                xTDescue = 0
                xTImpues = 0
                xTNetoFa = 0
                Rs.MoveNext()
            Loop
            Rs.Close()
            ' A direct-sale header always gets the control number and the current date and time.
            If Tpo_Vta = "VD" Then Cn.Execute("Update Sufac set Control = '" & CDbl(Control.Text) & "', fec_fac = '" & Today & "', hor_fec = '" & TimeOfDay.ToString("HH:mm:ss") & "' where Nro_Fac = '" & Nro_Docu & "'")
            ' A work order with nothing left to pay is closed with status 'C'. Act_Inv reduces
            ' stock only for status 'C', so this decides whether inventory moves.
            If Tpo_Vta = "OT" And xSaldo <= 0 Then Cn.Execute("Update SUORD set Control = '" & CDbl(Control.Text) & "', STATUS_VTAS = 'C', STATUS = 'ENTREGADO', fec_fact = '" & Today & "', hor_fec = '" & TimeOfDay.ToString("HH:mm:ss") & "', Nro_Fact = '" & Nro_Ref_Fac & "', COD_EMP2 = '" & Bus_Ent & "', saldo = '" & xSaldo & "' where Nro_Orden = '" & Nro_Docu & "'")
            ' A positive balance leaves the order open with status 'A', and Act_Inv then skips the
            ' stock update for it.
            If Tpo_Vta = "OT" And xSaldo > 0 Then Cn.Execute("Update SUORD set Control = '" & CDbl(Control.Text) & "', STATUS_VTAS = 'A', STATUS = '', fec_fact = '" & Today & "', hor_fec = '" & TimeOfDay.ToString("HH:mm:ss") & "', Nro_Fact = '" & Nro_Ref_Fac & "', COD_EMP2 = '" & Bus_Ent & "', saldo = '" & xSaldo & "' where Nro_Orden = '" & Nro_Docu & "'")
            If Con_Doc = "FC" And Tpo_Vta = "OT" And xSaldo > 0 Then Cn.Execute("Update SUORD set Control = '" & CDbl(Control.Text) & "', STATUS_VTAS = 'A', STATUS = '', fec_fact = '" & Today & "', hor_fec = '" & TimeOfDay.ToString("HH:mm:ss") & "', Nro_Fact = '" & Nro_Ref_Fac & "', COD_EMP2 = '" & Bus_Ent & "', saldo = '" & xSaldo & "' where Nro_Orden = '" & Nro_Docu & "'")
            ' The IGTF block runs only when there is an IGTF amount. In either currency case the
            ' base is multiplied by the current rate.
            If CDbl(mPIGTF) <> 0 Then
                If xTipoMenda = Nothing Then BaseIGTF = BaseIGTF * xTasaVigen
                If xTipoMenda <> Nothing Then BaseIGTF = BaseIGTF * xTasaVigen
                ' The history row is written only when sIGTF is "x"; NETO is the converted base
                ' plus the IGTF amount.
                If sIGTF = "x" Then Cn.Execute("Insert Into HISIGTF (COD_SUC,NRO_DOC,NRO_FAC,CONTROL,TRANSAC,FECHA,BASE,P_IGTF,B_IGTF,NETO) values ('" & innCod_Suc & "', '" & Nro_Docu & "', '" & Nro_Ref_Fac & "', '" & CDbl(Control.Text) & "', '" & Cla_Cli & "', '" & Today & "', '" & BaseIGTF & "', '" & mIGTF & "', '" & CDbl(mPIGTF) & "', '" & BaseIGTF + CDbl(mPIGTF) & "')")
                ' This audit row is written whenever IGTF applies, whether or not the history row
                ' was.
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Replace(Text, "'", "''") & "','REGISTRO NUEVO','IGTF Aplicado','" & Replace(Tpo_Vta, "'", "''") & "','" & Nro_Docu & "', '" & Replace(Control.Text, "'", "''") & "','" & CDbl(Exento.Text) + CDbl(Gravable.Text) & "','" & CDbl(Impuesto.Text) & "','" & CDbl(Total.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu & "-" & innNom_Usu, "'", "''") & "')")
            End If
            ' Every posting writes one audit row, whose type is the selected action.
            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Replace(Text, "'", "''") & "','REGISTRO NUEVO','" & Replace(Combo2.Text, "'", "''") & "','" & Replace(Tpo_Vta, "'", "''") & "','" & Nro_Docu & "', '" & Replace(Control.Text, "'", "''") & "','" & CDbl(Exento.Text) + CDbl(Gravable.Text) & "','" & CDbl(Impuesto.Text) & "','" & CDbl(Total.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu & "-" & innNom_Usu, "'", "''") & "')")
            ' Commit comes before inventory and report work, so a failure there does not undo the
            ' posted sale.
            Cn.CommitTrans()
            xTrans = False

            ' The displayed balance changes only after a successful commit.
            Saldo.Text = xSaldo

            Act_Inv()
            Rep_Docum()
        Catch ex As Exception
            ' Recordsets are closed after the rollback, so the shared Rs and Rx can be opened
            ' again on the next call.
            If xTrans Then Cn.RollbackTrans()
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            If Rx.State = ADODB.ObjectStateEnum.adStateOpen Then Rx.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

End Class
