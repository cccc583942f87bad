''' <summary>
''' Builds a supplier VAT retention summary for one company and date range. The company comes from
''' Combo5, ActualizaReg copies retained purchase invoices from CTAPAG and credit notes from CTANC
''' into the work table DECLARA, and btAceptar_Click passes the running totals to the
''' rpResumenIVAProveedor report. The class-level totals, xRif_Empre and xErrorReg are shared
''' between the loading method, the company combo handler and the report step. Calls must run in
''' order: ArchTemporal creates the table, ActualizaReg empties and refills it and sets xErrorReg,
''' and the report opens only when that flag is False. Closing the form drops DECLARA.
''' </summary>
Public Class frmAnalDeclaraIVA
    ''' <summary>
    ''' Company tax id written into every DECLARA row as RIF_AGEN. Only Combo5_SelectedIndexChanged
    ''' sets it, so it stays Nothing, stored as '', until a company is selected.
    ''' </summary>
    Dim xRif_Empre As String
    ''' <summary>
    ''' These four running totals are rebuilt by each ActualizaReg call: invoices add and credit
    ''' notes subtract. For example, an invoice with Exento 100 and a note with Exento 30 leave
    ''' xTotalizaExe at 70.
    ''' </summary>
    Dim xTotalizaExe As Double
    Dim xTotalizaGra As Double
    Dim xTotalizaIva As Double
    Dim xTotalizaTot As Double
    ''' <summary>
    ''' Set True when ActualizaReg hits an error, which stops btAceptar_Click before the report
    ''' opens.
    ''' </summary>
    Dim xErrorReg As Boolean
    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil. A Nothing value ends up as an empty literal once concatenated.
    ''' </summary>
    Private Function SqlTexto(ByVal xValor As String) As String
        Return Replace(xValor, "'", "''")
    End Function
    ''' <summary>
    ''' Creates the DECLARA work table with every column as text. Any error is ignored, such as the
    ''' table already existing from an earlier click, so later runs reuse the table and rely on
    ''' ActualizaReg clearing it.
    ''' </summary>
    Sub ArchTemporal()
        Try
            Cn.Execute("CREATE TABLE DECLARA (NRO_PEDI NVARCHAR(07) ," &
                                             "RIF_AGEN    varchar(12) ," &
                                             "PERIODO     nvarchar(20) ," &
                                             "FECHA       nvarchar(20) ," &
                                             "TIPO_OPE    nvarchar(05) ," &
                                             "TIPO_DOC    nvarchar(05) ," &
                                             "RIF_PROV    nvarchar(15) ," &
                                             "NRO_DOC     nvarchar(20) ," &
                                             "NRO_CON     nvarchar(20) ," &
                                             "MONTO       nvarchar(20) ," &
                                             "BASE        nvarchar(20) ," &
                                             "IVA         nvarchar(20) ," &
                                             "NRO_DOC_AF  nvarchar(20) ," &
                                             "NRO_COMPRO  nvarchar(20) ," &
                                             "EXENTO      nvarchar(20) ," &
                                             "ALICUOTA    nvarchar(20) ," &
                                             "NRO_EXPEDI  nvarchar(20) )")

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Refills DECLARA from scratch for the selected company and date range and recomputes the four
    ''' totals.
    ''' </summary>
    Sub ActualizaReg()

        Dim xId As String
        Dim xCod_Prov As String
        Dim xFecha_Ing As String
        Dim xNro_Ret As String
        Dim xNro_Fact As String
        Dim xNro_Contr As String
        Dim xTotalRet As String
        Dim xIvaRet As String
        Dim xMonto As String
        Dim xExento As String
        Dim xCompro As String
        Dim xAlicuota As String
        Dim xTipoPago As String
        Dim xTipoProv As String
        Dim xRif As String
        Dim xDesde As Date
        Dim xHasta As Date
        Dim xBase As String

        Dim xNom1 As String
        Dim xNom2 As String
        xErrorReg = False
        Try
            ' Clearing first keeps rows from a previous run out of this one, since ArchTemporal
            ' may leave the table in place.
            Cn.Execute("Delete From Declara")

            ' Both bounds keep the pickers' time of day and are compared as inclusive ISO text.
            ' After Limpiar, both are today at midnight.
            xDesde = DateTimePicker1.Value
            xHasta = DateTimePicker2.Value

            xTotalizaExe = 0
            xTotalizaGra = 0
            xTotalizaIva = 0
            xTotalizaTot = 0

            'Aqui  grabo las Facturas de Proveedores (Todas tienen retencion)  
            Rs.Open("Select *From CTAPAG Where FECHA_RETEN >= '" & xDesde.ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & _
                    "' and FECHA_RETEN <= '" & xHasta.ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & _
                    "' and COD_EMP = '" & SqlTexto(xCod_Tit) & "'  and status <> 'B' ORDER BY NRO_RETENCION ASC", Cn)
            While Not Rs.EOF

                ' Rows without a positive retention number are skipped and count toward no total.
                If Not IsDBNull(Rs!NRO_RETENCION.Value) AndAlso Rs!NRO_RETENCION.Value > 0 Then


                    xId = Rs!Id.Value
                    xCod_Prov = Rs!cod_pro.Value

                    If Not IsDBNull(Rs!NRO_RETENCION.Value) Then
                        ' Periodo is the first six characters of the retention number, e.g.
                        ' 12345678 gives 123456. A shorter value is taken whole.
                        xNro_Ret = Mid(Rs!NRO_RETENCION.Value, 1, 6)
                    End If
                    
                    ' Reset for each row so a null invoice date stores '' rather than the previous
                    ' row's date.
                    xFecha_Ing = Nothing
                    If Not IsDBNull(Rs!fec_fact.Value) Then
                        xFecha_Ing = Format(Rs!fec_fact.Value, "yyyy-MM-dd")
                    End If

                    ' TIPO_OPE is always C, and TIPO_DOC is 01 here against 03 for credit notes.
                    xTipoPago = "C"
                    xTipoProv = "01"

                    ' If the supplier is missing or has no NRO_RIF, xRif is stored as ''.
                    xRif = Nothing
                    Rc.Open("Select *FROM PROVEEDO Where cod_Prov = '" & SqlTexto(xCod_Prov) & "'", Cn)
                    If Not Rc.EOF Then
                        If Not IsDBNull(Rc!NRO_RIF.Value) Then
                            xRif = Rc!NRO_RIF.Value
                        End If
                        If Not IsDBNull(Rc!Porc_Ret.Value) Then
                            xAlicuota = Rc!Porc_Ret.Value
                        End If
                    End If
                    Rc.Close()

                    ' A null FACTURA or Control is stored as '', as in the credit note loop.
                    xNro_Fact = Nothing
                    xNro_Contr = Nothing
                    If Not IsDBNull(Rs!FACTURA.Value) Then
                        xNro_Fact = Rs!FACTURA.Value
                    End If
                    If Not IsDBNull(Rs!Control.Value) Then
                        xNro_Contr = Rs!Control.Value
                    End If

                    If Not IsDBNull(Rs!NRO_RETENCION.Value) Then
                        xCompro = Rs!NRO_RETENCION.Value
                    End If

                    ' Invoices have no affected document, so NRO_DOC_AF is written as 0.
                    ' NRO_EXPEDI is always 0.
                    xTotalRet = 0
                    xBase = 0
                    ' These fields are read without a null check. A null makes the String
                    ' assignment fail and sends control to the Catch.
                    xIvaRet = Rs!IVA_RETENIDO.Value
                    xNom1 = Rs!iva.Value

                    xMonto = Rs!MONTO.Value
                    xExento = Rs!Exento.Value
                    xNom2 = Rs!Neto.Value

                    ' A row is inserted only when no DECLARA row has the same retention number and
                    ' Id.
                    Rc.Open("Select *FROM DECLARA WHERE  NRO_COMPRO = '" & SqlTexto(xCompro) & "' and NRO_PEDI = '" & SqlTexto(xId) & "'", Cn)

                    If Rc.EOF Then
                        ' The value order must stay aligned with the column list: monto receives
                        ' Neto, BASE receives MONTO, IVA receives IVA_RETENIDO, and ALICUOTA
                        ' receives iva rather than the supplier's Porc_Ret read above.
                        Cn.Execute("INSERT INTO DECLARA (NRO_PEDI,RIF_AGEN, Periodo, Fecha, TIPO_OPE, " & _
                                                       "TIPO_DOC, RIF_PROV, Nro_Doc, NRO_CON, monto, " & _
                                                       "BASE, IVA, NRO_DOC_AF, NRO_COMPRO, EXENTO, ALICUOTA, NRO_EXPEDI) VALUES ('" & _
                                                       SqlTexto(xId) & "', '" & _
                                                       SqlTexto(xRif_Empre) & "', '" & _
                                                       SqlTexto(xNro_Ret) & "', '" & _
                                                       SqlTexto(xFecha_Ing) & "', '" & _
                                                       SqlTexto(xTipoPago) & "', '" & _
                                                       SqlTexto(xTipoProv) & "', '" & _
                                                       SqlTexto(xRif) & "', '" & _
                                                       SqlTexto(xNro_Fact) & "', '" & _
                                                       SqlTexto(xNro_Contr) & "', '" & _
                                                       SqlTexto(xNom2) & "', '" & _
                                                       SqlTexto(xMonto) & "', '" & _
                                                       SqlTexto(xIvaRet) & "', '" & _
                                                       SqlTexto(xTotalRet) & "', '" & _
                                                       SqlTexto(xCompro) & "', '" & _
                                                       SqlTexto(xExento) & "', '" & _
                                                       SqlTexto(xNom1) & "', '" & _
                                                       SqlTexto(xBase) & "')")
                    End If
                    Rc.Close()
                    xTotalizaExe = xTotalizaExe + Convert.ToDouble(xExento)
                    xTotalizaGra = xTotalizaGra + Convert.ToDouble(xMonto)
                    xTotalizaIva = xTotalizaIva + Convert.ToDouble(xIvaRet)
                    xTotalizaTot = xTotalizaTot + Convert.ToDouble(xNom2)
                End If

                Rs.MoveNext()
            End While

            Rs.Close()

            ' Credit notes use the same range and company but, unlike CTAPAG, no status filter.
            Rs.Open("Select *From CTANC Where FECHA_RETEN >= '" & xDesde.ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & _
                    "' and FECHA_RETEN <= '" & xHasta.ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & _
                    "' and COD_EMP = '" & SqlTexto(xCod_Tit) & "'  ORDER BY NRO_RETENCION ASC", Cn)
            While Not Rs.EOF
                If Not IsDBNull(Rs!NRO_RETENCION.Value) AndAlso Rs!NRO_RETENCION.Value > 0 Then


                    xId = Rs!Id.Value
                    xCod_Prov = Rs!cod_pro.Value

                    If Not IsDBNull(Rs!NRO_RETENCION.Value) Then
                        xNro_Ret = Mid(Rs!NRO_RETENCION.Value, 1, 6)
                    End If
                   
                    xFecha_Ing = Nothing
                    If Not IsDBNull(Rs!fec_fact.Value) Then
                        xFecha_Ing = Format(Rs!fec_fact.Value, "yyyy-MM-dd")
                    End If

                    xTipoPago = "C"
                    xTipoProv = "03"

                    xRif = Nothing
                    Rc.Open("Select *FROM PROVEEDO Where cod_Prov = '" & SqlTexto(xCod_Prov) & "'", Cn)
                    If Not Rc.EOF Then
                        If Not IsDBNull(Rc!NRO_RIF.Value) Then
                            xRif = Rc!NRO_RIF.Value
                        End If
                        If Not IsDBNull(Rc!Porc_Ret.Value) Then
                            xAlicuota = Rc!Porc_Ret.Value
                        End If
                    End If
                    Rc.Close()

                    ' For notes, Nro_Doc carries the note number, and the Factura column becomes
                    ' NRO_DOC_AF.
                    If Not IsDBNull(Rs!Nota.Value) Then
                        xNro_Fact = Rs!Nota.Value
                    Else
                        xNro_Fact = Nothing
                    End If

                    If Not IsDBNull(Rs!Control.Value) Then
                        xNro_Contr = Rs!Control.Value
                    Else
                        xNro_Contr = Nothing
                    End If

                    If Not IsDBNull(Rs!NRO_RETENCION.Value) Then
                        xCompro = Rs!NRO_RETENCION.Value
                    Else
                        xCompro = Nothing
                    End If

                    If Not IsDBNull(Rs!Factura.Value) Then
                        xTotalRet = Rs!Factura.Value
                    Else
                        xTotalRet = Nothing
                    End If
                    xBase = 0
                    xIvaRet = Rs!IVA_RETENIDO.Value
                    xNom1 = Rs!iva.Value

                    xMonto = Rs!MONTO.Value
                    xExento = Rs!Exento.Value
                    xNom2 = Rs!Neto.Value


                    Rc.Open("Select *FROM DECLARA WHERE  NRO_COMPRO = '" & SqlTexto(xCompro) & "' and NRO_PEDI = '" & SqlTexto(xId) & "'", Cn)

                    If Rc.EOF Then
                        Cn.Execute("INSERT INTO DECLARA (NRO_PEDI,RIF_AGEN, Periodo, Fecha, TIPO_OPE, " & _
                                                       "TIPO_DOC, RIF_PROV, Nro_Doc, NRO_CON, monto, " & _
                                                       "BASE, IVA, NRO_DOC_AF, NRO_COMPRO, EXENTO, ALICUOTA, NRO_EXPEDI) VALUES ('" & _
                                                       SqlTexto(xId) & "', '" & _
                                                       SqlTexto(xRif_Empre) & "', '" & _
                                                       SqlTexto(xNro_Ret) & "', '" & _
                                                       SqlTexto(xFecha_Ing) & "', '" & _
                                                       SqlTexto(xTipoPago) & "', '" & _
                                                       SqlTexto(xTipoProv) & "', '" & _
                                                       SqlTexto(xRif) & "', '" & _
                                                       SqlTexto(xNro_Fact) & "', '" & _
                                                       SqlTexto(xNro_Contr) & "', '" & _
                                                       SqlTexto(xNom2) & "', '" & _
                                                       SqlTexto(xMonto) & "', '" & _
                                                       SqlTexto(xIvaRet) & "', '" & _
                                                       SqlTexto(xTotalRet) & "', '" & _
                                                       SqlTexto(xCompro) & "', '" & _
                                                       SqlTexto(xExento) & "', '" & _
                                                       SqlTexto(xNom1) & "', '" & _
                                                       SqlTexto(xBase) & "')")
                    End If
                    Rc.Close()
                    ' Credit notes reduce each total by the same fields the invoice loop adds, so
                    ' a note equal to an invoice cancels it.
                    xTotalizaExe = xTotalizaExe - Convert.ToDouble(xExento)
                    xTotalizaGra = xTotalizaGra - Convert.ToDouble(xMonto)
                    xTotalizaIva = xTotalizaIva - Convert.ToDouble(xIvaRet)
                    xTotalizaTot = xTotalizaTot - Convert.ToDouble(xNom2)
                End If

                Rs.MoveNext()
            End While

            Rs.Close()

        Catch ex As Exception

            ' Any error ends both loops. Rows already inserted and the partial totals stay, but
            ' btAceptar_Click does not open the report.
            MessageBox.Show(Err.Description)
            ' Closing whichever recordset is still open lets Rs and Rc be reopened on the next
            ' run.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            If Rc.State <> ADODB.ObjectStateEnum.adStateClosed Then Rc.Close()
            xErrorReg = True

        End Try


    End Sub
    ''' <summary>
    ''' Resets both dates to today, fills Combo5 with every company name and shows the current
    ''' company. It falls back to code 00001 when none is set.
    ''' </summary>
    Sub Limpiar()

        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        Try
            If xCod_Tit = vbNullString Then
                xCod_Tit = "00001"
            End If

            Rs.Open("Select *FROM GEMPRESA order by Cod_EMP asc", Cn)

            ' Items are appended without clearing the list; Limpiar runs from the Load handler.
            While Not Rs.EOF
                Combo5.Items.Add(Rs!NOM_EMP.Value)
                Rs.MoveNext()
            End While

            Rs.Close()

            Rs.Open("SELECT *FROM GEMPRESA WHERE COD_EMP = '" & SqlTexto(xCod_Tit) & "'")
            If Not Rs.EOF Then
                ' Setting Text to a listed name selects that item, so Combo5_SelectedIndexChanged
                ' runs and fills xRif_Empre.
                Combo5.Text = Rs!NOM_EMP.Value
            End If
            Rs.Close()

        Catch ex As Exception

            MessageBox.Show(Err.Description)

        End Try
    End Sub
    ''' <summary>
    ''' Drops the work table on close. Errors are ignored, such as the table never having been
    ''' created.
    ''' </summary>
    Private Sub frmAnalDeclaraIVA_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Cn.Execute("Drop Table DECLARA")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Escape closes the form, the same as btSalir.
    ''' </summary>
    Private Sub frmAnalDeclaraIVA_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    ''' <summary>
    ''' Opens the connection before Limpiar queries GEMPRESA.
    ''' </summary>
    Private Sub frmAnalDeclaraIVA_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub
    Private Sub btSalir_Click(sender As Object, e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds DECLARA, then shows the report with the company code and the four totals. The
    ''' totals are turned into text with the current culture.
    ''' </summary>
    Private Sub btAceptar_Click(sender As Object, e As System.EventArgs) Handles btAceptar.Click

        ArchTemporal()
        ActualizaReg()
        If xErrorReg Then Exit Sub


        With rpResumenIVAProveedor
            .txtCodEmpresa.Text = xCod_Tit
            .txtExen.Text = xTotalizaExe
            .txtGrab.Text = xTotalizaGra
            .txtImpu.Text = xTotalizaIva
            .txtTota.Text = xTotalizaTot
            .Show()
        End With


    End Sub
    ''' <summary>
    ''' Looks up the chosen company by name and sets xCod_Tit and xRif_Empre. With no match, both
    ''' keep their previous values; with duplicate names, the first row returned wins.
    ''' </summary>
    Private Sub Combo5_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles Combo5.SelectedIndexChanged
        Try
            Rx.Open("Select *FROM GEMPRESA Where Nom_Emp = '" & SqlTexto(Combo5.Text) & "'", Cn)
            If Not Rx.EOF Then
                xCod_Tit = Rx!Cod_Emp.Value
                xRif_Empre = Rx!RIF_EMP.Value
            End If
            Rx.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
