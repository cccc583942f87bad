' Closes one month for the current branch. It checks that the month typed in Text1 is the open
' period stored in FECHA, rebuilds the payment, sales and inventory summaries for that month, and
' then moves FECHA on to the next month. btAceptar_Click drives the order: ValidPeriodoaCerrar
' fills the period fields, ArchTempCierre creates the work tables, BarraProg sizes the progress
' bar, and then Actual_Ing_Click, Actual_Ven and Actual_Inv each run one pass. The passes share
' the period fields and xProcede, which any pass clears on error to keep the period from
' advancing.
Imports ADODB
Public Class frmCierreMes
    ''' <summary>
    ''' Spanish name of the month being closed. btAceptar_Click sets it from nMes, and the header
    ''' rows of Cab_Ord1 and Cab_Ven1 store it.
    ''' </summary>
    Dim xMes As String
    ''' <summary>
    ''' First day of the month being closed. Every INVHIS row this close writes or matches carries
    ''' exactly this date.
    ''' </summary>
    Dim xFecha As Date
    Dim FecCierDia, FecCierMes, FecCierAno As String
    ''' <summary>
    ''' True when the typed month is not the open period in FECHA, and btAceptar_Click stops on it.
    ''' It keeps its last value when FECHA has no row for the branch.
    ''' </summary>
    Dim FecValiPeri As Boolean
    ''' <summary>
    ''' First day of the month before the one being closed, built in ValidPeriodoaCerrar.
    ''' </summary>
    Dim xFecIn As Date
    ''' <summary>
    ''' Month and year before the period being closed. BarraProg and Actual_Inv read the INVHIS rows
    ''' of this month to carry closing stock forward.
    ''' </summary>
    Dim xPerMe, xPerAn As String
    ''' <summary>
    ''' Total of the row counts BarraProg takes, one count for each loop that steps the progress
    ''' bar.
    ''' </summary>
    Dim xMaximoProgr As Integer = 0
    Dim xMinimoProgr As Integer = 0

    ''' <summary>
    ''' Set True once ValidPeriodoaCerrar finishes, and set False by any pass that catches an error.
    ''' btAceptar_Click advances FECHA only while it is still True.
    ''' </summary>
    Dim xProcede As Boolean
    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal: it's becomes
    ''' it''s.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function
    ''' <summary>
    ''' Sets the progress bar's maximum to the number of rows the close will walk, with one count
    ''' per loop that steps the bar. The counts cover the Pagos rows read by Actual_Ing_Click, the
    ''' VENHIS rows read three times (the tax loop, Actual_Ven and Actual_Inv's sales loop), and the
    ''' previous month's INVHIS rows and the PRODUCTO rows with stock. WinForms throws when Value
    ''' goes past Maximum, so each filter here must match the WHERE clause of its loop.
    ''' </summary>
    Sub BarraProg()
        Try
            ' COUNT of a column skips rows where that column is null. Convert.ToInt32 turns a
            ' padded month such as 03 into 3 for comparison with DatePart.
            Rs.Open("Select Count(Nro_DOCU) FROM Pagos Where DatePart(Month,Fec_Pago) = '" & Convert.ToInt32(nMes) & "' And DatePart(Year,Fec_Pago) = '" & Convert.ToInt32(nAnio) & "' And Literal is not null", Cn)
            If Rs.Fields(0).Value > 0 Then xMaximoProgr = Rs.Fields(0).Value
            Rs.Close()
            Rs.Open("Select Count(Nro_DOC) FROM VENHIS Where DatePart(Month,Fec_FAC) = '" & Convert.ToInt32(nMes) & "' And DatePart(Year,Fec_FAC) = '" & Convert.ToInt32(nAnio) & "'", Cn)
            If Rs.Fields(0).Value > 0 Then xMaximoProgr = xMaximoProgr + Rs.Fields(0).Value
            Rs.Close()

            ' Second count of the same VENHIS rows, this one for Actual_Ven's loop.
            Rs.Open("Select Count(Nro_DOC) FROM Venhis Where DatePart(Month,Fec_Fac) = '" & Convert.ToInt32(nMes) & "' and DatePart(Year,Fec_Fac) = '" & Convert.ToInt32(nAnio) & "'", Cn)
            If Rs.Fields(0).Value > 0 Then xMaximoProgr = xMaximoProgr + Rs.Fields(0).Value
            Rs.Close()

            ' Uses the previous month, matching the carry-forward loop at the start of Actual_Inv.
            Rs.Open("Select Count(Cod_Arti) FROM INVHIS Where DatePart(Month,Fecha) = '" & Convert.ToInt32(xPerMe) & "' and DatePart(Year,Fecha) = '" & Convert.ToInt32(xPerAn) & "' and CAN_FINAL > '" & 0 & "'", Cn)
            If Rs.Fields(0).Value > 0 Then xMaximoProgr = xMaximoProgr + Rs.Fields(0).Value
            Rs.Close()
            Rs.Open("Select Count(Cod_Arti) from PRODUCTO where can_exis > '" & 0 & "' and INVENTARIO = 'I'", Cn)
            If Rs.Fields(0).Value > 0 Then xMaximoProgr = xMaximoProgr + Rs.Fields(0).Value
            Rs.Close()
            ' Third VENHIS count, for Actual_Inv's sales loop, which steps the bar even for the
            ' lines it skips.
            Rs.Open("Select Count(Cod_Arti) FROM VENHIS Where DatePart(Month,Fec_FAC) = '" & Convert.ToInt32(nMes) & "' and DatePart(Year,Fec_fAC) = '" & Convert.ToInt32(nAnio) & "'", Cn)
            If Rs.Fields(0).Value > 0 Then xMaximoProgr = xMaximoProgr + Rs.Fields(0).Value
            Rs.Close()

            ' The last loop of Actual_Inv walks the rows Actual_Inv inserts with no opening
            ' quantity, so it adds one to the maximum for each as it inserts it.
            ' A month with no rows still gets a maximum of 1.
            If xMaximoProgr = 0 Then xMaximoProgr = 1

            ' A close already run on this screen left the bar full, so it starts again from 0.
            ProgressBar1.Value = 0
            ProgressBar1.Maximum = xMaximoProgr
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the month's income summary. Payments from Pagos are grouped into PAGTE1 by payment
    ''' code and label, and each sale's tax from VENHIS is added to a single code 17 row. One
    ''' Cab_Ord1 row then holds the cash total, the card deductions and their difference. xTOT_CAJA
    ''' collects the amounts of codes 1, 2, 3 and 6 only, and xMon_BsPagos collects the retention
    ''' and tax amounts of code 3.
    ''' </summary>
    Sub Actual_Ing_Click()
        Dim xNro_Doc As String
        Dim xCod_Pago As String
        Dim xCod_Banco, xFPago As String
        Dim xMto_Pago As Double
        Dim xPorxRet, xMon_Bsret, xMon_BsImp As Double
        Dim xIvaPago As String
        Dim xMon_BsPagos, xTOT_CAJA As Double
        Dim xTipoPago As String
        Dim I As Long
        Dim xPorcRetOtr As Double
        Dim bandera As Boolean
        Dim paso As String
        Try
            ' Code 4 builds xFPago by appending characters, so it must start empty here, and it is
            ' cleared again at the end of each row.
            xFPago = Nothing
            ' Both work tables are emptied first, so a rerun of the close does not add onto the
            ' totals of the last run.
            Cn.Execute("Delete from Cab_Ord1")
            Cn.Execute("Delete from PAGTE1")
            xTOT_CAJA = 0
            xMon_BsPagos = 0
            ' Only payments whose Literal is set are read, which matches the first count in
            ' BarraProg.
            Rs.Open("Select *FROM Pagos Where DatePart(Month,Fec_Pago) = '" & Convert.ToInt32(nMes) & "' And DatePart(Year,Fec_Pago) = '" & Convert.ToInt32(nAnio) & "' And Literal is not null", Cn)
            While Rs.EOF = False
                xTipoPago = Rs.Fields("TIPO_VENTA").Value
                xNro_Doc = Rs.Fields("Nro_Docu").Value
                ' A payment with no code is handled as code 1 and adds to the cash total.
                If IsDBNull(Rs.Fields("Cod_Pago").Value) = False Then
                    xCod_Pago = Rs.Fields("Cod_Pago").Value
                Else
                    xCod_Pago = 1
                End If
                xMto_Pago = Rs.Fields("Mon_Pago").Value
                ' Reset for each row. Only codes 2, 3 and 6 set tipo_pago, to 1, 2 and 3.
                xIvaPago = Nothing
                If IsDBNull(Rs.Fields("Cod_Banco").Value) = False Then
                    xCod_Banco = Rs.Fields("Cod_Banco").Value
                Else
                    xCod_Banco = Nothing
                End If
                '=========================PAGO EN EFECTIVO=========
                If xCod_Pago = "1" Then
                    xFPago = "Efectivo"
                    xTOT_CAJA = xTOT_CAJA + xMto_Pago
                    '=========================PAGO CON TARJETAS DE DEBITO=========
                ElseIf xCod_Pago = "2" Then
                    ' The bank name becomes the label, so debit payments are grouped per bank. A
                    ' bank code with no Suban row falls into Otros Bancos.
                    Rc.Open("Select *From Suban Where Cod_Banc = '" & SqlTexto(xCod_Banco) & "'", Cn)
                    If Rc.EOF = True Then
                        xFPago = "Otros Bancos"
                        xIvaPago = 1
                    Else
                        xFPago = Rc.Fields("Nom_Banc").Value
                        xIvaPago = 1
                    End If
                    Rc.Close()
                    xTOT_CAJA = xTOT_CAJA + xMto_Pago
                    '=================PAGO CON TARJETA DE CREDITO======
                ElseIf xCod_Pago = "3" Then
                    If IsDBNull(Rs.Fields("Literal").Value) = True Then
                        xFPago = "Otras Tarjetas"
                        xIvaPago = 2
                    Else
                        xFPago = Rs.Fields("Literal").Value
                        xIvaPago = 2
                    End If

                    ' Looks up the card's retention and tax percentages by its label. When no
                    ' SUTAR row matches, both stay at the zero set at the end of the previous row,
                    ' so the payment gets no deductions.
                    Rc.Open("SElect *From SUTAR where nom_tarj = '" & SqlTexto(xFPago) & "'", Cn)
                    If Rc.EOF = False Then
                        xPorxRet = Rc.Fields("Por_Retenc").Value
                        xPorcRetOtr = Rc.Fields("Por_Impues").Value
                    End If
                    Rc.Close()
                    ' Worked example: a 1000 payment with Por_Retenc 2 and Por_Impues 0.5 gives 20
                    ' retention and 5 tax. It adds 1000 to the cash total and 25 to the
                    ' deductions.
                    xMon_Bsret = (Val(xMto_Pago)) * Val(xPorxRet) / 100
                    xMon_BsImp = (Val(xMto_Pago)) * Val(xPorcRetOtr) / 100
                    xTOT_CAJA = xTOT_CAJA + xMto_Pago
                    xMon_BsPagos = xMon_BsPagos + xMon_Bsret + xMon_BsImp

                    '=========================PAGO CON CANJE DE CHEQUES AL MOMENTO=========
                ElseIf xCod_Pago = "6" Then
                    Rc.Open("Select *From Suban Where Cod_Banc = '" & SqlTexto(xCod_Banco) & "'", Cn)
                    If Rc.EOF = True Then
                        xFPago = "Otros Bancos"
                        xIvaPago = 3
                    Else
                        xFPago = Rc.Fields("Nom_Banc").Value
                        xIvaPago = 3
                    End If
                    Rc.Close()
                    xTOT_CAJA = xTOT_CAJA + xMto_Pago

                    '================PAGO CON BONOS COMERCIALES==============
                ElseIf xCod_Pago = "4" Then
                    ' For code 4, NOTA_Cons is stored in both PO_COMI and Nota_Cons. The label is
                    ' the text of Literal up to its first space, so BONO ALFA 10 gives BONO.
                    xPorxRet = Rs.Fields("NOTA_Cons").Value
                    bandera = False
                    For I = 1 To Len(Rs.Fields("Literal").Value)
                        paso = Mid(Rs.Fields("Literal").Value, I, 1)
                        If paso = " " Then
                            bandera = True
                        Else
                            If bandera = False Then

                                xFPago = xFPago & paso
                            End If
                        End If
                    Next
                    '================PAGO CON CREDITO A CLIENTES==============
                ElseIf xCod_Pago = "5" Then
                    xFPago = "Credito"
                    '================NOTAS DE CREDITO==============
                ElseIf xCod_Pago = "11" Then
                    xFPago = "Nota de Credito"
                    '================CUALQUIER OTRO PAGO==============
                ElseIf xCod_Pago = "13" Then
                    xFPago = Rs.Fields("Literal").Value
                Else
                    xFPago = "Otros"
                End If

                '==========Sentencia para Grabar Pagos============
                If xMto_Pago Then
                    ' PAGTE1 keeps one row per label and code. When a row matches, its stored
                    ' amount, retention and tax are added to the current payment's and written
                    ' back.
                    Rc.Open("Select *From PAGTE1 Where  Literal = '" & SqlTexto(xFPago) & "'  and Cod_pago = '" & SqlTexto(xCod_Pago) & "'", Cn)
                    If Rc.EOF Then
                        ' Columns as written: MONTO_IVA holds the tax percentage and MONT_VENTA
                        ' the tax amount, while PO_COMI and Nota_Cons both hold xPorxRet.
                        Cn.Execute("Insert Into pagte1 (Cod_Emp,Cod_Sucu,Cod_Pago,Literal,Mon_Pago,tipo_pago,PO_COMI,BS_COMI,MONTO_IVA,MONT_VENTA,Nota_Cons) Values ('" & innCod_Usu & "', '" & innCod_Suc & "', '" & SqlTexto(xCod_Pago) & "', '" & SqlTexto(xFPago) & "', '" & (xMto_Pago) & "', '" & xIvaPago & "', '" & xPorxRet & "', '" & xMon_Bsret & "', '" & xPorcRetOtr & "', '" & xMon_BsImp & "', '" & xPorxRet & "')")
                    ElseIf Not Rc.EOF Then
                        xMto_Pago = xMto_Pago + Rc.Fields("Mon_Pago").Value
                        xMon_Bsret = xMon_Bsret + Rc.Fields("BS_COMI").Value
                        xMon_BsImp = xMon_BsImp + Rc.Fields("MONT_VENTA").Value
                        Cn.Execute("Update PAGTE1 set MONT_VENTA = '" & xMon_BsImp & "', BS_COMI = '" & xMon_Bsret & "', Mon_PAGO = '" & xMto_Pago & "' where Literal = '" & SqlTexto(xFPago) & "' and Cod_pago = '" & SqlTexto(xCod_Pago) & "'")
                    End If
                    Rc.Close()
                End If
                ' Assigning Nothing puts the Double fields back to 0 and the label back to Nothing
                ' before the next payment.
                xPorxRet = Nothing
                xMon_Bsret = Nothing
                xMon_BsImp = Nothing
                xPorcRetOtr = Nothing
                xFPago = Nothing
                ProgressBar1.Value = ProgressBar1.Value + 1
                Application.DoEvents()
                Rs.MoveNext()
            End While
            Rs.Close()


            ' Every VENHIS line of the month adds its B_Impuesto to one PAGTE1 row with code 17.
            ' TRANSAC 251 adds the tax as it is, and any other value subtracts it. This loop does
            ' not touch the cash total.
            Rs.Open("Select *FROM VENHIS Where DatePart(Month,Fec_FAC) = '" & Convert.ToInt32(nMes) & "' And DatePart(Year,Fec_FAC) = '" & Convert.ToInt32(nAnio) & "'", Cn)
            While Rs.EOF = False
                xCod_Pago = "17"
                If Rs.Fields("TRANSAC").Value = 251 Then
                    xMto_Pago = Rs.Fields("B_Impuesto").Value
                Else
                    xMto_Pago = Rs.Fields("B_Impuesto").Value * (-1)
                End If
                xFPago = "IVA DEL PERIODO VENTAS"
                Rc.Open("Select *From PAGTE1 Where  Literal = '" & xFPago & "' and cod_Pago = '" & xCod_Pago & "'", Cn)
                If Rc.EOF Then
                    ' tipo_pago is written as an empty string, since Nothing joins as empty text.
                    Cn.Execute("Insert Into pagte1 (Cod_Emp,Cod_Sucu,Cod_Pago,Literal,Mon_Pago,tipo_pago) Values ('" & innCod_Usu & "', '" & innCod_Suc & "', '" & xCod_Pago & "', '" & xFPago & "', '" & xMto_Pago & "', '" & Nothing & "')")
                ElseIf Not Rc.EOF Then
                    xMto_Pago = xMto_Pago + Rc.Fields("Mon_Pago").Value
                    Cn.Execute("Update PAGTE1 set Mon_PAGO = '" & xMto_Pago & "' where Literal = '" & xFPago & "'")
                End If
                Rc.Close()
                ProgressBar1.Value = ProgressBar1.Value + 1
                Application.DoEvents()
                Rs.MoveNext()
            End While
            Rs.Close()
            ' FormatNumber rounds to two decimals, and the string is turned back into a Double on
            ' assignment.
            xTOT_CAJA = FormatNumber(xTOT_CAJA, 2)
            xMon_BsPagos = FormatNumber(xMon_BsPagos, 2)

            ' Single header row: Desde and Hasta hold the month and year, Des_Arti holds the month
            ' name, and Tota_InDe holds the cash total less deductions, so 5000 less 25 gives
            ' 4975.
            Cn.Execute("Insert Into Cab_Ord1 (Cod_suc,Nom_Suc,Desde,Hasta,Des_Arti,Cod_Arti,Can_Exis,Orden,Resu_Dedu,Resu_Ingr,Tota_InDe) Values ('" & innCod_Suc & "', '" & SqlTexto(innNom_Suc) & "', '" & SqlTexto(nMes) & "', '" & SqlTexto(nAnio) & "', '" & xMes & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & xMon_BsPagos & "', '" & xTOT_CAJA & "', '" & xTOT_CAJA - xMon_BsPagos & "')")
        Catch ex As Exception
            ' The three passes share this handling: a message, a cleared xProcede and a call to
            ' StaRecorset.
            MessageBox.Show(Err.Description)
            xProcede = False
            StaRecorset()
        End Try
    End Sub
    ''' <summary>
    ''' Builds the month's sales summary in SUPRGANA, with one row per product type and TRANSAC
    ''' value. Each row totals quantity, gross, discount, base, tax and net, and one Cab_Ven1 header
    ''' row goes with them. Lines are read in Nro_Fac order, and each line is rounded, signed and
    ''' added to its group's row.
    ''' </summary>
    Sub Actual_Ven()
        Dim xDes_Arti As String
        Dim xCan_Vend As Double
        Dim xTot_Bruto, xTot_Descu, xTot_Base, xTot_Iva, xTot_Total As Double
        Dim xTra, xTpoPro As Integer
        Try
            Cn.Execute("Delete from Cab_Ven1")
            Cn.Execute("Delete from SUPRGANA")
            Cn.Execute("Insert Into Cab_Ven1 (Cod_suc,Nom_Suc,Desde,Hasta,Des_Arti) Values ('" & innCod_Suc & "', '" & SqlTexto(innNom_Suc) & "', '" & SqlTexto(nMes) & "', '" & SqlTexto(nAnio) & "', '" & xMes & "')")
            Rs.Open("Select *FROM Venhis Where DatePart(Month,Fec_Fac) = '" & Convert.ToInt32(nMes) & "' and DatePart(Year,Fec_Fac) = '" & Convert.ToInt32(nAnio) & "' order by Nro_Fac asc", Cn)
            While Rs.EOF = False
                xTra = Rs.Fields("TRANSAC").Value
                xTpoPro = Rs.Fields("Tipo_Pro").Value
                ' The TIPOPRO description goes into the Almacen column. With no match, xDes_Arti
                ' keeps the previous line's description, or Nothing on the first line.
                Rc.Open("SELECT *FROM TIPOPRO WHERE TIPO_PRO = '" & xTpoPro & "'", Cn)
                If Rc.EOF = False Then
                    xDes_Arti = Rc.Fields("DESCRIPCIO").Value
                End If
                Rc.Close()
                xTot_Bruto = FormatNumber(Rs.Fields("Pvp_Bruto").Value, 2)
                xTot_Descu = FormatNumber(Rs.Fields("B_Desc").Value, 2)
                ' The base is gross less discount, both already rounded: 100.00 and 10.00 give
                ' 90.00.
                xTot_Base = FormatNumber(xTot_Bruto - xTot_Descu, 2)
                xTot_Iva = FormatNumber(Rs.Fields("B_Impuesto").Value, 2)
                xTot_Total = FormatNumber(Rs.Fields("PVP_NETO").Value, 2)
                xCan_Vend = FormatNumber(Rs.Fields("Can_Arti").Value, 2)
                ' Lines with TRANSAC 251 are stored negated in all six totals, so 100, 10 and 90
                ' become -100, -10 and -90. They also group apart from lines with other TRANSAC
                ' values.
                If xTra = 251 Then
                    xTot_Bruto = xTot_Bruto * (-1)
                    xTot_Descu = xTot_Descu * (-1)
                    xTot_Base = xTot_Base * (-1)
                    xTot_Iva = xTot_Iva * (-1)
                    xTot_Total = xTot_Total * (-1)
                    xCan_Vend = xCan_Vend * (-1)
                End If
                ' SUPRGANA keeps one row per product type and TRANSAC pair. When a row matches,
                ' its stored totals are added to this line's and written back.
                Rc.Open("Select *FROM SUPRGANA Where TPO_PRODU = '" & xTpoPro & "' and Transac = '" & xTra & "'", Cn)
                If Rc.EOF Then
                    Cn.Execute("Insert Into SUPRGANA (Cod_Suc,Transac,Tpo_Produ,Almacen,Mon_Canti,Mon_Bruto,Mon_Descu,Mon_Venta,Mon_Impue,Mon_Cobra) Values ('" & innCod_Suc & "', '" & xTra & "', '" & xTpoPro & "', '" & SqlTexto(xDes_Arti) & "', '" & xCan_Vend & "', '" & xTot_Bruto & "', '" & xTot_Descu & "', '" & xTot_Base & "', '" & xTot_Iva & "', '" & xTot_Total & "')")
                ElseIf Not Rc.EOF Then
                    xCan_Vend = Rc.Fields("MON_CANTI").Value + xCan_Vend
                    xTot_Bruto = Rc.Fields("MON_BRUTO").Value + xTot_Bruto
                    xTot_Descu = Rc.Fields("MON_DESCU").Value + xTot_Descu
                    xTot_Base = Rc.Fields("MON_VENTA").Value + xTot_Base
                    xTot_Iva = Rc.Fields("MON_IMPUE").Value + xTot_Iva
                    xTot_Total = Rc.Fields("MON_COBRA").Value + xTot_Total
                    Cn.Execute("Update SUPRGANA set Mon_Canti = '" & xCan_Vend & "', Mon_Bruto = '" & xTot_Bruto & "', Mon_Descu = '" & xTot_Descu & "', Mon_Venta = '" & xTot_Base & "', Mon_Impue = '" & xTot_Iva & "', Mon_Cobra = '" & xTot_Total & "' Where TPO_PRODU = '" & xTpoPro & "' and Transac = '" & xTra & "'")
                End If
                Rc.Close()
                ' The totals are reset before the next line; the description is not.
                xCan_Vend = Nothing
                xTot_Bruto = Nothing
                xTot_Descu = Nothing
                xTot_Base = Nothing
                xTot_Iva = Nothing
                xTot_Total = Nothing

                ProgressBar1.Value = ProgressBar1.Value + 1
                Application.DoEvents()
                Rs.MoveNext()
            End While
            Rs.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            xProcede = False
            StaRecorset()
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds the month's INVHIS stock rows, all dated xFecha, in four passes whose order
    ''' matters. The previous month's closing stock becomes opening stock, then current PRODUCTO
    ''' stock becomes closing stock, then sales lines fill the sold and entered quantities, and rows
    ''' with no opening quantity get their entries last. Entries are worked out, not read, from
    ''' opening + entries - sold = closing.
    ''' </summary>
    Sub Actual_Inv()
        Dim xCod_Arti As String
        Dim xDes_Arti As String
        Dim xTipo_Pro As String
        Dim xFac_Fina, xFac_Inic, xCan_Vend As Double
        Dim xCos_Pro As Double
        Try
            ' Deletes the month's rows first, so the passes start from none and a rerun does not
            ' double them.
            Cn.Execute("Delete From INVHIS Where DatePart(Month,FecHA) = '" & Convert.ToInt32(nMes) & "' and DatePart(Year,FecHA) = '" & Convert.ToInt32(nAnio) & "'")
            ' Carry forward: each article with closing stock in the previous month gets a new row.
            ' Its Can_Inici is that stock and its Cos_Pro_in is that month's average cost, while
            ' Can_Final and Cost_Prom are left unwritten.
            Rs.Open("Select Cod_Suc,Cod_Arti,Des_Arti,Tipo_Pro,Can_Inici,CAN_FINAL,Cost_Prom,Fecha,Cos_Pro_in FROM INVHIS Where DatePart(Month,Fecha) = '" & Convert.ToInt32(xPerMe) & "' and DatePart(Year,Fecha) = '" & Convert.ToInt32(xPerAn) & "' and CAN_FINAL > '" & 0 & "' ", Cn)
            While Rs.EOF = False
                xFac_Fina = Rs.Fields("CAN_FINAL").Value
                xCos_Pro = Rs.Fields("COST_PROM").Value
                xCod_Arti = Rs.Fields("Cod_Arti").Value
                ' Every INVHIS write cuts the description to its first 25 characters.
                xDes_Arti = Mid(Rs.Fields("Des_Arti").Value, 1, 25)
                xTipo_Pro = Rs.Fields("Tipo_Pro").Value
                Cn.Execute("Insert Into INVHIS (Cod_Suc,Cod_Arti,Des_Arti,Tipo_Pro,Can_Inici,Fecha,Cos_Pro_in) Values ('" & innCod_Suc & "', '" & SqlTexto(xCod_Arti) & "', '" & SqlTexto(xDes_Arti) & "', '" & SqlTexto(xTipo_Pro) & "', '" & xFac_Fina & "', '" & xFecha & "', '" & xCos_Pro & "')")
                ProgressBar1.Value = ProgressBar1.Value + 1
                Application.DoEvents()
                Rs.MoveNext()
            End While
            Rs.Close()

            ' An article already carried forward gets Can_Final and Cost_Prom from PRODUCTO. Any
            ' other stocked article gets a new row with closing stock and cost but no opening
            ' quantity. Carried-forward articles that are not listed here keep Can_Final and
            ' Cost_Prom unwritten.
            Rs.Open("Select Cod_Arti,Tipo_Pro,Des_Arti,can_exis,Cost_Prom,INVENTARIO from PRODUCTO where can_exis > '" & 0 & "' and INVENTARIO = 'I'", Cn)
            While Not Rs.EOF
                xCod_Arti = Rs.Fields("Cod_Arti").Value
                xDes_Arti = Mid(Rs.Fields("Des_Arti").Value, 1, 25)
                xTipo_Pro = Rs.Fields("Tipo_Pro").Value
                xCos_Pro = Rs.Fields("COST_PROM").Value
                xFac_Inic = Rs.Fields("Can_Exis").Value
                Rc.Open("Select Cod_Suc,Cod_Arti,Des_Arti,Tipo_Pro,CAN_FINAL,Cost_Prom,Fecha FROM INVHIS Where Cod_Arti = '" & SqlTexto(xCod_Arti) & "' and DatePart(Month,Fecha) = '" & Convert.ToInt32(nMes) & "' and DatePart(Year,Fecha) = '" & Convert.ToInt32(nAnio) & "'", Cn)
                If Rc.EOF = False Then
                    ' The update matches on article and on the exact date xFecha, the date every
                    ' row of this month carries.
                    Cn.Execute("Update INVHIS set Can_Final = '" & xFac_Inic & "', Cost_Prom = '" & xCos_Pro & "' Where Cod_Arti = '" & SqlTexto(xCod_Arti) & "' and Fecha = '" & xFecha & "'")
                ElseIf Rc.EOF Then
                    Cn.Execute("Insert Into INVHIS (Cod_Suc,Cod_Arti,Des_Arti,Tipo_Pro,Can_Final,Cost_Prom,Fecha) Values ('" & innCod_Suc & "', '" & SqlTexto(xCod_Arti) & "', '" & SqlTexto(xDes_Arti) & "', '" & SqlTexto(xTipo_Pro) & "', '" & xFac_Inic & "', '" & xCos_Pro & "', '" & xFecha & "')")
                    ' The last loop walks this row again (its CAN_INICI is null).
                    ProgressBar1.Maximum = ProgressBar1.Maximum + 1
                End If
                Rc.Close()
                ProgressBar1.Value = ProgressBar1.Value + 1
                Application.DoEvents()
                Rs.MoveNext()
            End While
            Rs.Close()
            ' Lines with TRANSAC 251 change nothing here but still step the bar. For other lines,
            ' CAN_SALE keeps the month's sold quantity as a negative running total, and CAN_ENTRA
            ' is worked out again on each line.
            Rs.Open("Select Transac, TIPO_PRO, COD_ARTI, DES_ARTI, CAN_ARTI FROM VENHIS Where DatePart(Month,Fec_FAC) = '" & Convert.ToInt32(nMes) & "' and DatePart(Year,Fec_fAC) = '" & Convert.ToInt32(nAnio) & "'", Cn)
            While Rs.EOF = False
                xCod_Arti = Rs.Fields("Cod_Arti").Value
                xDes_Arti = Mid(Rs.Fields("Des_Arti").Value, 1, 25)
                xTipo_Pro = Rs.Fields("Tipo_Pro").Value
                If Rs.Fields("TRANSAC").Value = 251 Then
                    xFac_Fina = Rs.Fields("Can_Arti").Value
                    xCan_Vend = 0
                Else
                    xCan_Vend = Rs.Fields("Can_Arti").Value
                    xFac_Fina = 0
                End If
                If Rs.Fields("TRANSAC").Value <> 251 Then
                    Rc.Open("Select Cod_Suc,Cod_Arti,Des_Arti,Tipo_Pro,CAN_INICI,CAN_ENTRA,CAN_SALE,CAN_FINAL,Cost_Prom,Fecha,COS_PRO_IN FROM INVHIS Where Cod_Arti = '" & SqlTexto(xCod_Arti) & "' and DatePart(Month,Fecha) = '" & Convert.ToInt32(nMes) & "' and DatePart(Year,Fecha) = '" & Convert.ToInt32(nAnio) & "'", Cn)
                    If Rc.EOF = False Then
                        If IsDBNull(Rc.Fields("CAN_ENTRA").Value) = False Then
                            xFac_Fina = xFac_Fina + Rc.Fields("CAN_ENTRA").Value
                        End If
                        ' CAN_SALE is stored negative, so subtracting it adds the earlier sales: a
                        ' sale of 3 after an earlier -5 gives 8.
                        If IsDBNull(Rc.Fields("CAN_SALE").Value) = False Then
                            xCan_Vend = xCan_Vend - Rc.Fields("CAN_SALE").Value
                        End If
                        If IsDBNull(Rc.Fields("CAN_INICI").Value) = False Then
                            xFac_Inic = Rc.Fields("CAN_INICI").Value
                        Else
                            xFac_Inic = 0
                        End If
                        If IsDBNull(Rc.Fields("CAN_FINAL").Value) = False Then
                            xFac_Fina = Rc.Fields("CAN_FINAL").Value
                        Else
                            xFac_Fina = 0
                        End If
                        ' Entries are sold + closing - opening, with closing and opening as read
                        ' from the row. With opening 10, closing 12 and 8 sold so far, entries
                        ' come to 10 and CAN_SALE is written as -8.
                        xFac_Fina = xCan_Vend + xFac_Fina - xFac_Inic
                        xCan_Vend = xCan_Vend * (-1)
                        Cn.Execute("Update INVHIS set Can_ENTRA = '" & xFac_Fina & "', Can_sale = '" & xCan_Vend & "' Where Cod_Arti = '" & SqlTexto(xCod_Arti) & "' and Fecha = '" & xFecha & "'")
                        ' Checks the value read before the update above. A carried-forward row
                        ' that PRODUCTO did not refresh takes its opening cost as its average
                        ' cost.
                        If IsDBNull(Rc.Fields("COST_PROM").Value) = True Then
                            Cn.Execute("Update INVHIS set COST_PROM = '" & Rc.Fields("COS_PRO_IN").Value & "' Where Cod_Arti = '" & SqlTexto(xCod_Arti) & "' and Fecha = '" & xFecha & "'")
                        End If
                    ElseIf Rc.EOF = True Then
                        ' A sold article with no row yet gets one only if PRODUCTO marks it
                        ' INVENTARIO I. The row has opening and closing 0, entries equal to the
                        ' sold quantity and CAN_SALE its negative, so selling 4 gives 4 and -4.
                        ' Later sales of the article take the update branch above.
                        Rx.Open("Select *FROM PRODUCTO Where cod_arti = '" & SqlTexto(xCod_Arti) & "' and INVENTARIO = 'I'", Cn)
                        If Not Rx.EOF Then
                            xCod_Arti = Rx.Fields("Cod_Arti").Value
                            xDes_Arti = Mid(Rx.Fields("Des_Arti").Value, 1, 25)
                            xTipo_Pro = Rx.Fields("Tipo_Pro").Value
                            xCos_Pro = Rx.Fields("COST_PROM").Value
                            xFac_Fina = xCan_Vend
                            xCan_Vend = xCan_Vend * (-1)
                            Cn.Execute("Insert Into INVHIS (Cod_Suc,Cod_Arti,Des_Arti,Tipo_Pro,can_Inici,Can_entra,can_sale,Can_Final,Cost_Prom,Fecha) Values ('" & innCod_Suc & "', '" & SqlTexto(xCod_Arti) & "', '" & SqlTexto(xDes_Arti) & "', '" & SqlTexto(xTipo_Pro) & "', '" & 0 & "', '" & xFac_Fina & "', '" & xCan_Vend & "', '" & 0 & "', '" & xCos_Pro & "', '" & xFecha & "')")
                        End If
                        Rx.Close()
                    End If
                    Rc.Close()
                End If
                ProgressBar1.Value = ProgressBar1.Value + 1
                Application.DoEvents()
                Rs.MoveNext()
            End While
            Rs.Close()
            ' Rows with a null opening quantity (added from PRODUCTO) count all their closing
            ' stock, plus what the VENHIS loop put in CAN_SALE, as entries. Rows inserted above
            ' have opening 0, not null, so they are not touched.
            Rs.Open("Select Cod_Suc,Cod_Arti,Des_Arti,Tipo_Pro,Can_Inici,CAN_FINAL,Cost_Prom,Fecha,Cos_Pro_in,CAN_SALE FROM INVHIS Where Fecha = '" & xFecha & "' and CAN_INICI IS NULL", Cn)
            While Rs.EOF = False
                xFac_Fina = Rs.Fields("CAN_FINAL").Value
                ' CAN_SALE is negative, so closing 6 with sales of -7 gives entries of 13, and 0 +
                ' 13 - 7 = 6.
                If IsDBNull(Rs.Fields("CAN_SALE").Value) = False Then xFac_Fina = xFac_Fina - Rs.Fields("CAN_SALE").Value
                xCod_Arti = Rs.Fields("Cod_Arti").Value
                Cn.Execute("Update INVHIS set Can_ENTRA = '" & xFac_Fina & "' Where Cod_Arti = '" & SqlTexto(xCod_Arti) & "' and Fecha = '" & xFecha & "'")
                xCos_Pro = 0
                ProgressBar1.Value = ProgressBar1.Value + 1
                Application.DoEvents()
                Rs.MoveNext()
            End While
            Rs.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            xProcede = False
            StaRecorset()
        End Try
    End Sub

    ''' <summary>
    ''' Creates the five work tables the close uses, with Cab_Ord1 and Cab_Ven1 sharing one layout.
    ''' Each CREATE has its own Try with an empty Catch, so a table that already exists does not
    ''' stop the others. The passes then fill whichever table is there.
    ''' </summary>
    Sub ArchTempCierre()
        Try
            Cn.Execute("CREATE TABLE Cab_Ord1 (COD_SUC nVARCHAR(05) ," &
           "Cod_Usu nVARCHAR(05) ," &
           "Nom_Suc VARCHAR(100) ," &
           "Desde VARCHAR(10) ," &
           "HASTA VARCHAR(10) ," &
           "Des_Arti VARCHAR(250) ," &
           "Cod_Arti VARCHAR(7) ," &
           "Comp_Exen float , Comp_Adic float , Comp_Redu float , Comp_Gene float , Comp_Rete float , " &
           "Can_Exis float , Can_Rese float , Resu_Dedu float , Resu_Ingr float , Tota_InDe float , " &
           "Orden float )")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TABLE PagTe1 (COD_SUC nVARCHAR(05) ," &
           "Cod_Sucu varchar(05) ," &
           "TIPO_VENTA nvarchar(02) ," &
           "Nro_Docu Float ," &
           "Nro_Pago Float ," &
           "MONT_VENTA Float ," &
           "Mon_Pago Float ," &
           "Saldo Float ," &
           "TIPO_PAGO nvarchar(01) ," &
           "FEC_PAGO smalldatetime ," &
           "Cod_pago nvarchar(02) ," &
           "Literal nvarchar(50) ," &
           "NRO_CHEQ nvarchar(15) ," &
           "Nro_Tarj nvarchar(16) ," &
           "COD_BANCO nvarchar(30) ," &
           "NOTA_CONS Float ," &
           "MONTO_IVA Float ," &
           "CED_CLIE nvarchar(14) ," &
           "NOMB_CLIE nvarchar(40) ," &
           "Cod_Emp nvarchar(05) ," &
           "Status nvarchar(01) ," &
           "FECHREG smalldatetime ," &
           "TIPO_SUC nvarchar(01) ," &
           "Po_Comi float ," &
           "Bs_Comi float )")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TABLE Cab_Ven1 (COD_SUC nVARCHAR(05) ," &
          "Cod_Usu nVARCHAR(05) ," &
          "Nom_Suc VARCHAR(100) ," &
          "Desde VARCHAR(10) ," &
          "HASTA VARCHAR(10) ," &
          "Des_Arti VARCHAR(250) ," &
          "Cod_Arti VARCHAR(7) ," &
          "Comp_Exen float , Comp_Adic float , Comp_Redu float , Comp_Gene float , Comp_Rete float , " &
          "Can_Exis float , Can_Rese float , Resu_Dedu float , Resu_Ingr float , Tota_InDe float , " &
          "Orden float )")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TABLE SUPRGANA (COD_SUC nVARCHAR(05) ," &
           "Cod_Usu nvarchar(05) ," &
           "Fecha Smalldatetime ," &
           "Nro_Fac nvarchar(15) ," &
           "Transac Float ," &
           "Con_Vtas nvarchar(1) ," &
           "Cod_Emp nvarchar(5) ," &
           "TPO_PRODU Float ," &
           "Almacen nvarchar(40) ," &
           "Mon_CANTI Float ," &
           "Mon_Bruto Float ," &
           "Mon_Descu Float ," &
           "Mon_Venta Float ," &
           "Mon_Graba Float ," &
           "Mon_Exent Float ," &
           "Mon_Impue Float ," &
           "Mon_Cobra FLOAT )")

        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TABLE LibrInv (Rif_Suc nVARCHAR(15) ," &
         "Cod_Suc nvarchar(05) ," &
         "Cod_Usu nvarchar(05) ," &
         "Cod_arti VARCHAR(7) ," &
         "Des_Arti VARCHAR(250) ," &
         "Tipo_Pro float ," &
         "Can_Inic FLOAT ," &
         "Cost_Ini FLOAT ," &
         "Can_Entr FLOAT ," &
         "Can_Sali FLOAT ," &
         "Can_Fina FLOAT ," &
         "Cost_Pro FLOAT ," &
         "Nro_Doc FLOAT ," &
         "Nro_Fac FLOAT ," &
         "Fecha smalldatetime ," &
         "Trans FLOAT )")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Parses Text1 as MM/yyyy into the period fields and checks it against the open period stored
    ''' in FECHA for the branch. It sets xProcede True when it finishes, and sets FecValiPeri True
    ''' when the month is not the open one. btAceptar_Click reads both.
    ''' </summary>
    Sub ValidPeriodoaCerrar()
        Try
            nMes = nPer(Text1.Text)
            nAnio = nPer(Text1.Text)
            ' The Mid calls set the values used from here on: 03/2024 gives nMes 03 and nAnio
            ' 2024.
            nMes = Mid(Text1.Text, 1, 2)
            nAnio = Mid(Text1.Text, 4, 8)
            ' For 03/2024, xFecha becomes 01/03/2024. The conversion to Date follows the current
            ' culture's date order, and the lines below read the month back with the format MM.
            xFecha = "01/" & Text1.Text
            ' Previous month: 03 gives 2 in the same year. 01 gives 0, which wraps to 12 of the
            ' year before, so 01/2024 gives 12 and 2023.
            xPerMe = Format(xFecha, "MM") - 1
            xPerAn = Format(xFecha, "yyyy")
            If xPerMe = 0 Then
                xPerMe = 12
                xPerAn = Format(xFecha, "yyyy") - 1
            End If
            xFecIn = "01/" & xPerMe & "/" & xPerAn

            '=========VALIDA MES A CERRAR==================
            Rs.Open("Select *FROM FECHA where Cod_Suc = '" & innCod_Suc & "'", Cn)
            If Not Rs.EOF Then
                If nMes = Rs.Fields("MES_PROC").Value And nAnio = Rs.Fields("ANO_PROC").Value Then
                    FecValiPeri = False
                Else
                    MsgBox("Mes cerrado con anterioridad o hubo un error en el periodo seleccionado", MsgBoxStyle.Information)
                    FecValiPeri = True
                End If
            End If
            Rs.Close()
            xProcede = True
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            xProcede = False
            StaRecorset()
        End Try
    End Sub
    ''' <summary>
    ''' Closing the form by any route drops the work tables.
    ''' </summary>
    Private Sub frmCierreMes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        salir()
    End Sub
    ''' <summary>
    ''' Drops the five work tables, each in its own Try so a missing table does not stop the rest.
    ''' btSalir and Escape call it and then close the form, which calls it again through FormClosed,
    ''' and that second round fails quietly.
    ''' </summary>
    Sub salir()
        Try
            Cn.Execute("DROP TABLE PagTe1")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("DROP TABLE Cab_Ord1")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("DROP TABLE Cab_Ven1")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("DROP TABLE SUPRGANA")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("DROP TABLE LibrInv")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Escape leaves the screen the same way as btSalir.
    ''' </summary>
    Private Sub frmCierreMes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            salir()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Defaults the period to the current month in MM/yyyy, the form ValidPeriodoaCerrar parses,
    ''' and hides the bar until a close starts.
    ''' </summary>
    Private Sub frmCierreMes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Text1.Text = Format(Today, "MM/yyyy")
        ProgressBar1.Visible = False
    End Sub
    ''' <summary>
    ''' Runs the close, in a fixed order. The period fields must be set before BarraProg counts
    ''' rows, the tables must exist before the passes fill them, and FECHA moves on only after all
    ''' three passes leave xProcede True.
    ''' </summary>
    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click

        If Text1.Text = Nothing Then
            MsgBox("Debes Seleccionar el Mes para el Cierre", MsgBoxStyle.Information)
            Text1.Focus()
            Exit Sub
        End If
        ValidPeriodoaCerrar()
        If xProcede = True Then
            ' Stops without a message, since ValidPeriodoaCerrar has already shown one.
            If FecValiPeri = True Then Exit Sub
            Label3.Text = "Favor Espere... Procesando Analisis de Ingreso"
            Application.DoEvents()

            ProgressBar1.Visible = True
            ArchTempCierre()
            BarraProg()
            ' Both buttons stay off while the passes run, since Application.DoEvents lets clicks
            ' through during the loops.
            btAceptar.Enabled = False
            btSalir.Enabled = False
            ' Month name for the header rows. A value outside 1 to 12 leaves xMes unchanged.
            If Val(nMes) = 1 Then xMes = "ENERO"
            If Val(nMes) = 2 Then xMes = "FEBRERO"
            If Val(nMes) = 3 Then xMes = "MARZO"
            If Val(nMes) = 4 Then xMes = "ABRIL"
            If Val(nMes) = 5 Then xMes = "MAYO"
            If Val(nMes) = 6 Then xMes = "JUNIO"
            If Val(nMes) = 7 Then xMes = "JULIO"
            If Val(nMes) = 8 Then xMes = "AGOSTO"
            If Val(nMes) = 9 Then xMes = "SEPTIEMBRE"
            If Val(nMes) = 10 Then xMes = "OCTUBRE"
            If Val(nMes) = 11 Then xMes = "NOVIEMBRE"
            If Val(nMes) = 12 Then xMes = "DICIEMBRE"
            ' Each pass catches its own errors, shows a message and clears xProcede. The passes
            ' after it still run, but the period stays open so the close can be run again.
            Actual_Ing_Click()
            Application.DoEvents()

            Label3.Text = "Favor Espere... Procesando Analisis de Ventas"
            Actual_Ven()
            Application.DoEvents()

            Label3.Text = "Favor Espere... Procesando Libro de Inventario"
            Actual_Inv()
            ' A failed pass re-enables the buttons and leaves FECHA on this month.
            If xProcede = False Then
                btAceptar.Enabled = True
                btSalir.Enabled = True
                Label3.Text = Nothing
                Exit Sub
            End If

            ' Next open period: 03 gives 04, 09 gives 10, and 12 wraps to 01 with the year plus
            ' one.
            nMes = Val(nMes) + 1
            If Val(nMes) < 10 Then nMes = "0" & Val(nMes)
            If Val(nMes) > 12 Then
                nMes = "01"
                nAnio = Val(nAnio) + 1
            End If
            ' Once FECHA points at the next month, ValidPeriodoaCerrar refuses this month on any
            ' later attempt.
            Cn.Execute("Update FECHA set Fec_Dia = '" & Today & "', Mes_Proc = '" & SqlTexto(nMes) & "', ANO_PROC = '" & SqlTexto(nAnio) & "' Where Cod_Suc = '" & innCod_Suc & "'")

            Application.DoEvents()
            Label3.Text = "Proceso culminado de forma satisfactorio..."
            MsgBox("Proceso culminado de forma satisfactorio")
            ' The two report forms open while the work tables still exist. The tables are dropped
            ' when this form closes.
            rpIngresoCaja.Show()
            rpAnalVtaMes.Show()
            btAceptar.Enabled = True
            btSalir.Enabled = True
            Application.DoEvents()
            Label3.Text = Nothing
            ' Logs the close in AUDITORIA with the form caption, today's date and time, and the
            ' user code and name.
            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REGISTRO NUEVO','Reporte',null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & SqlTexto(innNom_Usu) & "')")

            ProgressBar1.Visible = False
        End If

    End Sub
    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        salir()
        Me.Close()
    End Sub
End Class
