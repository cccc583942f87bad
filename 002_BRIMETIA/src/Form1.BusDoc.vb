' Fills the form from a stored document whose number is in Nro_Docu, using the order tables
' (SUORD, SUORD_1) when Globalvariables.Tpo_Vta is "OT" and the invoice tables (SUFAC, SUFAC_1)
' when it is "VD". Bus_Doc runs a fixed chain of queries on the shared connection Cn, reusing the
' recordsets Rs and Rc one after another, so each must be closed before the next Open. Early steps
' set form-level state (currency code, exchange rate, client, employee, sale condition) that later
' steps read. A loop over the document lines then totals exempt, taxable and tax amounts and a
' converted total. The last queries label the totals with currency symbols and load tax
' percentages.
Imports System.Data.OleDb
Imports System.IO.Ports
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports BRIMETIA.ConexionesBD

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no parameters: it reads Nro_Docu, Globalvariables.Tpo_Vta, Mon_Pag and Con_Doc and
    ''' writes its results to controls and form fields. If Tpo_Vta is neither "OT" nor "VD", no
    ''' document query is opened, and the first read of Rs.EOF on the closed recordset raises an
    ''' error that the Catch reports.
    ''' </summary>
    Public Sub Bus_Doc()

        Try
            ' Double locals start at zero, so the DF_Mon_* sums and VLTotal accumulate from 0 on
            ' every call.
            Dim DF_Mon_Exe, DF_Mon_Bas, DF_Mon_IVA, DF_Mon_Net, DF_Mon_Des, DF_To_Porc, DF_Nro_Item, DF_MontoI, TotalItem, TotItem As Double
            Dim DF_cod_arti, SubTexto, tipoc, TipoCred As String
            Dim VLTotal, VLCantidad, Valor_Desc, Can_Arti, ValDesc As Double

            SubTexto = Nothing
            VLTotal = 0
            VLCantidad = 0
            DF_cod_arti = Nothing

            ' This first pass over the detail lines only reads TIPO_DIVI from the first line. That
            ' value becomes the document currency used by the rate and currency lookups below.
            If Globalvariables.Tpo_Vta = "OT" Then
                Rs.Open("Select *FROM SUORD_1 Where Nro_Orden = '" & Replace(Nro_Docu, "'", "''") & "'", Cn)
            End If
            If Globalvariables.Tpo_Vta = "VD" Then
                Rs.Open("Select *FROM SUFAC_1 Where Nro_Fac = '" & Replace(Nro_Docu, "'", "''") & "'", Cn)
            End If
            ' With no detail lines, xCodDivisa keeps whatever value an earlier call left in it.
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("TIPO_DIVI").Value) Then
                    xCodDivisa = Rs.Fields("TIPO_DIVI").Value
                Else
                    xCodDivisa = Nothing
                End If
            End If
            Rs.Close()
            '
            With Rs
                ' Sorting by ID descending makes the first row the newest rate for the currency.
                ' If no row is found, xTasaVigen keeps its previous value.
                .Open("Select *from TASACAM Where MONEDA_DE = '" & Replace(xCodDivisa, "'", "''") & "' ORDER BY ID DESC", Cn)
                If Not .EOF Then
                    xTasaVigen = .Fields("Divisor").Value
                    Dim xText As String = Me.Text
                    ' Any earlier rate is cut from the title before the current one is appended,
                    ' so repeated calls show it only once.
                    If xText.IndexOf("      - Tasa a ") <> -1 Then
                        xText = xText.Substring(0, xText.IndexOf("      - Tasa a "))
                    End If
                    ' The rate is shown with three decimals and no forced leading zero, so a rate
                    ' of 36.5 appears as "36.500".
                    Me.Text = xText & "      - Tasa a " & xSimbProc & FormatNumber(xTasaVigen, 3, TriState.False)
                End If
                .Close()
            End With
            '
            With Rs
                If Globalvariables.Tpo_Vta = "OT" Then
                    .Open("Select *FROM SUORD Where Nro_Orden = '" & Replace(Nro_Docu, "'", "''") & "'", Cn)
                End If

                If Globalvariables.Tpo_Vta = "VD" Then
                    .Open("Select *FROM SUFAC Where Nro_Fac = '" & Replace(Nro_Docu, "'", "''") & "'", Cn)
                End If
                ' Null header fields leave the target control or field unchanged, so values from
                ' an earlier document can remain.
                If Not .EOF Then
                    If Not IsDBNull(.Fields("Nom_Clie").Value) Then
                        Razon.Text = .Fields("Nom_Clie").Value
                    End If
                    If Not IsDBNull(.Fields("Cedula").Value) Then
                        Cedula.Text = .Fields("Cedula").Value
                        Cedu_cli = .Fields("Cedula").Value
                    End If
                    If Not IsDBNull(.Fields("Cod_Emp").Value) Then
                        Bus_Ate = .Fields("Cod_Emp").Value
                    End If
                    If Not IsDBNull(.Fields("T_Cliente").Value) Then
                        TipoC = .Fields("T_Cliente").Value
                    End If
                    ' The delivered-by code always copies the attended-by code. ActContrFac starts
                    ' True and is cleared for an order already linked to an invoice (Nro_Fact > 0)
                    ' and for every invoice.
                    Bus_Ent = Bus_Ate
                    ActContrFac = True
                    If Globalvariables.Tpo_Vta = "OT" Then
                        If Not IsDBNull(.Fields("Cod_Opt").Value) Then
                            Bus_Opt = .Fields("Cod_Opt").Value
                        End If
                        If Not IsDBNull(.Fields("CON_VENT").Value) Then
                            Cond_Vta = .Fields("CON_VENT").Value
                        End If

                        If Not IsDBNull(.Fields("Nro_Fact").Value) Then
                            If .Fields("Nro_Fact").Value > 0 Then
                                Nro_Ref_Fac = .Fields("Nro_Fact").Value
                                ActContrFac = False
                            End If
                        End If
                    End If
                    ' Cond_Vta is read from the record only for orders, so an invoice uses the
                    ' value left by an earlier call. For "B", DiasResta defaults to 1 and
                    ' Val_ConCre stays True unless the document has an invoice date and
                    ' STATUS_VTAS "A". Any other value leaves Val_ConCre untouched.
                    If Cond_Vta = "B" Then
                        If Not IsDBNull(.Fields("DIASTRANS").Value) Then
                            DiasResta = .Fields("DIASTRANS").Value
                        Else
                            DiasResta = 1
                        End If
                        If Not IsDBNull(.Fields("CLIENTE").Value) Then
                            CodCliVta = .Fields("CLIENTE").Value
                        End If
                        Val_ConCre = True

                        ' AndAlso stops at the first null field, so a null STATUS_VTAS is never compared.
                        If Not IsDBNull(.Fields("Fec_Fact").Value) AndAlso Not IsDBNull(.Fields("STATUS_VTAS").Value) AndAlso .Fields("STATUS_VTAS").Value = "A" Then
                            Val_ConCre = False
                        End If
                    ElseIf Cond_Vta = "A" Then
                        Val_ConCre = False
                    End If
                    ' An invoice serves as its own reference number.
                    If Globalvariables.Tpo_Vta = "VD" Then
                        ActContrFac = False
                        Nro_Ref_Fac = .Fields("NRO_FAC").Value
                    End If

                    ' For client type "J", a non-empty responsible-person ID and that person's
                    ' name replace the displayed client. Address and phone are loaded in both
                    ' branches; if the client row is missing, xDFi and xTFi keep their earlier
                    ' values.
                    If TipoC = "J" Then
                        With Rc
                            .Open("Select *FROM DATOCLIE Where CED_CLIE = '" & Replace(Cedula.Text, "'", "''") & "'", Cn)
                            If Not .EOF Then
                                If Not IsDBNull(.Fields("Ced_Resp").Value) Then
                                    If Not .Fields("Ced_Resp").Value = Nothing Then
                                        Cedula.Text = .Fields("Ced_Resp").Value
                                        Razon.Text = .Fields("Nomb_Resp").Value
                                    End If
                                End If
                                If Not IsDBNull(.Fields("Direcc1").Value) Then
                                    xDFi = .Fields("Direcc1").Value
                                Else
                                    xDFi = Nothing
                                End If
                                If Not IsDBNull(.Fields("Tele_Hab").Value) Then
                                    xTFi = .Fields("Tele_Hab").Value
                                Else
                                    xTFi = Nothing
                                End If
                            End If
                            .Close()
                        End With
                    Else
                        With Rc
                            .Open("Select *FROM DATOCLIE Where CED_CLIE = '" & Replace(Cedula.Text, "'", "''") & "'", Cn)
                            If Not .EOF Then
                                If Not IsDBNull(.Fields("Direcc1").Value) Then
                                    xDFi = .Fields("Direcc1").Value
                                Else
                                    xDFi = Nothing
                                End If
                                If Not IsDBNull(.Fields("Tele_Hab").Value) Then
                                    xTFi = .Fields("Tele_Hab").Value
                                Else
                                    xTFi = Nothing
                                End If
                            End If
                            .Close()
                        End With
                    End If
                End If
                .Close()
            End With

            With Rc
                ' Without a currency code, the row flagged MONEDA_LOCAL = 'x' is used. xTipoMenda
                ' becomes "x" for the local currency and "" otherwise, and keeps its old value if
                ' no row matches.
                If xCodDivisa = Nothing Then
                    .Open("Select *from SUMON Where MONEDA_LOCAL = 'x'", Cn)
                Else
                    .Open("Select *from SUMON Where CODIGO = '" & Replace(xCodDivisa, "'", "''") & "'", Cn)
                End If
                If Not .EOF Then
                    If IsDBNull(.Fields("MONEDA_LOCAL").Value) Then
                        xTipoMenda = ""
                    Else
                        xTipoMenda = "x"
                    End If
                End If
                .Close()
            End With

            ' This second pass over the lines builds both the local-currency totals and the
            ' converted total VLTotal.
            With Rs
                If Globalvariables.Tpo_Vta = "OT" Then
                    .Open("Select *FROM SUORD_1 Where Nro_Orden = '" & Replace(Nro_Docu, "'", "''") & "'", Cn)
                End If
                If Globalvariables.Tpo_Vta = "VD" Then
                    .Open("Select *FROM SUFAC_1 Where Nro_Fac = '" & Replace(Nro_Docu, "'", "''") & "'", Cn)
                End If
                Dim TotDf As Double
                Do While Not .EOF

                    If Not IsDBNull(.Fields("Cod_Arti").Value) Then
                        DF_cod_arti = .Fields("Cod_Arti").Value
                    End If
                    ' Each line is counted once, by tax rate. For example, Pvp_Bruto 100, B_Desc
                    ' 10 and B_Impuesto 14.4 add 90 to the taxable base and 14.4 to the tax; with
                    ' P_Impuesto 0 the same line adds 90 to the exempt total.
                    If Not .Fields("P_Impuesto").Value = 0 Then
                        DF_Mon_Bas += (.Fields("Pvp_Bruto").Value - .Fields("B_Desc").Value)
                        DF_Mon_IVA += .Fields("B_Impuesto").Value
                    End If
                    If .Fields("P_Impuesto").Value = 0 Then
                        DF_Mon_Exe += .Fields("Pvp_Bruto").Value - .Fields("B_Desc").Value
                    End If
                    ' Val_CodGen is only ever set True here, never reset. A line with a null
                    ' Cod_Arti reuses the previous line's code.
                    If DF_cod_arti = "1999999" Or DF_cod_arti = "2999999" Or DF_cod_arti = "3999999" Or DF_cod_arti = "4999999" Then
                        Val_CodGen = True
                    End If
                    ' xTipoMenda is set above from SUMON for this document's currency.
                    If Not xTipoMenda = "x" Then
                        If Globalvariables.Tpo_Vta = "VD" Then
                            TotalItem = .Fields("PRE_ARTI").Value * xTasaVigen
                        End If
                        If Globalvariables.Tpo_Vta = "OT" Then
                            TotalItem = .Fields("PVP_ARTI").Value * xTasaVigen
                        End If

                        ' FormatNumber returns a string, and assigning it back to the Double
                        ' rounds the value to two decimals.
                        TotalItem = FormatNumber(TotalItem, 2)
                        Can_Arti = CDbl(.Fields("can_arti").Value)
                        ValDesc = (TotalItem * .Fields("P_DESC").Value) / 100
                        TotalItem = TotalItem - ValDesc

                        If Not .Fields("P_Impuesto").Value = 0 Then
                            DF_MontoI = 0
                            TotDf = ((TotalItem * Can_Arti) * .Fields("P_Impuesto").Value) / 100
                            TotalItem = FormatNumber(TotalItem, 2)
                            TotDf = FormatNumber(TotDf, 2)
                            TotItem = (TotalItem * Can_Arti) + TotDf
                            TotItem = FormatNumber(TotItem, 2)
                        ' Each branch zeroes the other's variable, so the sum below adds either
                        ' the taxed total or the exempt amount, never both.
                        ElseIf .Fields("P_Impuesto").Value = 0 Then
                            TotItem = 0
                            DF_MontoI = TotalItem * Can_Arti
                            DF_MontoI = FormatNumber(DF_MontoI, 2)
                        End If

                        VLTotal += +TotItem + DF_MontoI
                    End If

                    ' A "VEB" line overwrites xTasaVigen with its own stored rate. That rate then
                    ' applies to later lines and to the division that fills Label41.
                    If .Fields("TIPO_DIVI").Value = "VEB" Then
                        xTasaVigen = .Fields("TASA_CAMB").Value
                    End If
                    ' VLCantidad adds up PVP_NETO over every line, whatever the currency.
                    VLCantidad += .Fields("PVP_NETO").Value
                    .MoveNext()
                Loop
                .Close()
            End With
            '
            xPrintCodDisa = xCodDivisa
            With Rs
                ' Only an employee with STATUS 'A' fills the attended and delivered fields;
                ' otherwise they keep their current text.
                .Open("Select *FROM EMPL Where Cod_emp = '" & Replace(Bus_Ate, "'", "''") & "' and STATUS = 'A'", Cn)
                If Not .EOF Then
                    Atendido.Text = Bus_Ate + " " + .Fields("Nombre").Value
                    Entregado.Text = Bus_Ent + " " + .Fields("Nombre").Value
                    Combo1.Text = Bus_Ent & " - " & .Fields("Nombre").Value
                End If
                .Close()
            End With
            '
            DF_Mon_Exe = FormatNumber(DF_Mon_Exe, 2)
            DF_Mon_Bas = FormatNumber(DF_Mon_Bas, 2)
            DF_Mon_IVA = FormatNumber(DF_Mon_IVA, 2)
            ' The net total is the sum of the three totals, each already rounded to two decimals.
            DF_Mon_Net = FormatNumber(DF_Mon_Exe + DF_Mon_Bas + DF_Mon_IVA, 2)
            Mon_Pag = FormatNumber(Mon_Pag, 2)
            '
            Exento.Text = DF_Mon_Exe
            Gravable.Text = DF_Mon_Bas
            Impuesto.Text = DF_Mon_IVA
            Total.Text = DF_Mon_Net
            Pago.Text = FormatNumber(Mon_Pag, 2)
            ' For Con_Doc "PP", the balance shows the full net total; otherwise it shows the
            ' amount paid.
            If Con_Doc = "PP" Then
                Saldo.Text = FormatNumber(DF_Mon_Net, 2)
            Else
                Saldo.Text = FormatNumber(Mon_Pag, 2)
            End If

            ' Codigo replaces xCodDivisa, so a missing code becomes the local currency's code. For
            ' a local document, xCodDivisa then switches to the MONEDA_PREDO row, and in both
            ' cases Label20 carries the other currency's symbol.
            With Rs
                If xCodDivisa = Nothing Then
                    .Open("Select *from SUMON Where MONEDA_LOCAL = 'x'", Cn)
                Else
                    .Open("Select *from SUMON Where CODIGO = '" & Replace(xCodDivisa, "'", "''") & "'", Cn)
                End If
                If Not .EOF Then
                    xCodDivisa = .Fields("Codigo").Value
                    Label17.Text = "Exento " & .Fields("SIMBOLO").Value
                    Label14.Text = "Gravable " & .Fields("SIMBOLO").Value
                    Label16.Text = "Impuesto " & .Fields("SIMBOLO").Value
                    Label15.Text = "Total " & .Fields("SIMBOLO").Value
                    Label13.Text = "Saldo " & .Fields("SIMBOLO").Value
                    Label22.Text = "Pago en " & .Fields("SIMBOLO").Value
                    Combo10.Text = .Fields("TIP_MONEDA").Value

                    If Not IsDBNull(.Fields("MONEDA_LOCAL").Value) Then
                        xTipoMenda = "x"
                        With Rc
                            .Open("Select *from SUMON Where MONEDA_PREDO = 'x'", Cn)
                            xCodDivisa = .Fields("Codigo").Value
                            Label20.Text = "Pago en " & .Fields("SIMBOLO").Value
                            .Close()
                        End With
                    ElseIf IsDBNull(.Fields("MONEDA_LOCAL").Value) Then
                        xTipoMenda = ""
                        With Rc
                            .Open("Select *from SUMON Where MONEDA_LOCAL = 'x'", Cn)
                            Label20.Text = "Pago en " & .Fields("SIMBOLO").Value
                            .Close()
                        End With
                    End If
                    '
                End If
                .Close()
            End With
            ' For a foreign-currency document, Label41 shows the converted line total. For a local
            ' one it shows Mon_Pag divided by the rate: 730 at 36.5 gives 20.00.
            If Not xTipoMenda = "x" Then
                Label41.Text = FormatNumber(VLTotal, 2)
                txtDiv.Text = Mon_Pag
            Else
                Label41.Text = FormatNumber(Mon_Pag / xTasaVigen, 2)
                txtEfe.Text = Mon_Pag
            End If
            With Rs
                ' Only the first IVA row is read. POR_RETE is always loaded, and the IGTF rates
                ' are loaded only when Globalvariables.sIGTF is "x".
                .Open("Select *from IVA", Cn)
                If Not .EOF Then
                    If Globalvariables.sIGTF = "x" Then
                        sIMP_TIGTF = .Fields("T_IGtf").Value
                        sIMP_IGTF = .Fields("IMP_IGTF").Value
                        tImp_Rete = .Fields("POR_RETE").Value
                    Else
                        tImp_Rete = .Fields("POR_RETE").Value
                    End If

                End If
                .Close()
            End With


        Catch ex As Exception
            ' Err.Description holds the caught error's message. Whichever recordset was left open
            ' is then closed so the next call can open it again.
            MessageBox.Show(Err.Description)
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            If Rc.State <> ADODB.ObjectStateEnum.adStateClosed Then Rc.Close()
        End Try

    End Sub

End Class
