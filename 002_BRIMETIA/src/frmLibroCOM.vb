''' <summary>
''' A Windows form that builds the data for a purchases book report for one company and one period,
''' then shows it. The period is either a month typed as month/year or a range from two date
''' pickers. On print, ArchTemporal makes sure the Cabecera and SIPTEMP work tables exist. ActBDTemp
''' then clears this user's rows, writes a header row, and copies the company's purchases from
''' CTAPAG and its credit notes from CTANC into SIPTEMP. Ventas then adds sales totals from VENHIS
''' to those rows, and the report opens only if xProcede was set. Closing the form drops both work
''' tables.
''' </summary>
Public Class frmLibroCOM
    ''' <summary>
    ''' Buffers for one purchase or credit-note row. Each loop in ActBDTemp fills them from its
    ''' recordset and the PROVEEDO lookup, then writes them to SIPTEMP.
    ''' </summary>
    Dim xFACT As String, xCONT As String, xPEDI As String, xTIPO As String, xNOMB As String, xRIF1 As String
    Dim xTOTA As Double, xExen As Double, xGrab As Double, xPimp As Double, xBimp As Double
    Dim xFECH As String, xFeFa As String, xNrRe As String, xIvaRet As Double, xFecReten As String, A As String, xCProv As String, xPerF As String
    ''' <summary>
    ''' xOrden is 1 in month mode and 2 in range mode; the option handlers set it. ActBDTemp uses it
    ''' to choose the header text and stores it in Cabecera.Orden.
    ''' </summary>
    Dim xOrden As Long, xMes As String
    ''' <summary>
    ''' Set True at the end of a successful ActBDTemp and False by any caught error there or in
    ''' Ventas; btImprimir_Click checks it before opening the report.
    ''' </summary>
    Dim xProcede As Boolean

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal: D'ARCO becomes
    ''' D''ARCO. Values concatenated without this call (dates and numbers) are not escaped.
    ''' </summary>
    Private Function SqlTxt(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Creates the two work tables. Each CREATE has its own empty Catch, so an error such as the
    ''' table already existing is ignored, and one failure does not stop the other. It is safe to
    ''' call on every print.
    ''' </summary>
    Public Sub ArchTemporal()
        Try
            cn.Execute("CREATE TABLE Cabecera (Cod_Suc NVARCHAR(05) ," & _
                        "Rif_Suc nVARCHAR(15) ," & _
                        "Cod_Usu nVARCHAR(05) ," & _
                        "Nom_Suc VARCHAR(100) ," & _
                        "Desde VARCHAR(10) ," & _
                        "HASTA VARCHAR(10) ," & _
                        "Des_Arti VARCHAR(100) ," & _
                        "Cod_Arti VARCHAR(7) ," & _
                        "Comp_Exen float , " & _
                        "Comp_Adic float , " & _
                        "Comp_Redu float , " & _
                        "Comp_Gene float , " & _
                        "Comp_Rete float , " & _
                        "Can_Exis float , " & _
                        "Can_Rese float , " & _
                        "Orden float " & _
                        ")")
        Catch ex As Exception

        End Try

        Try
            cn.Execute("CREATE TABLE SIPTEMP (Cod_Suc NVARCHAR(05) ," & _
                "NOM_SUC   NVARCHAR(100) ," & _
                "NRO_NC    float ," & _
                "NRO_PEDI  NVARCHAR(20) ," & _
                "NRO_FACT  NVARCHAR(20) ," & _
                "CONTROL   NVARCHAR(20) ," & _
                "NRO_ORDEN FLOAT ," & _
                "COD_PROV  NVARCHAR(5) ," & _
                "NOM_PROV  NVARCHAR(100) ," & _
                "FECHA     smalldatetime ," & _
                "FEC_FAC     smalldatetime ," & _
                "TASA_CAMB FLOAT ," & _
                "TIPO_DIVI nvarchar(03) ," & _
                "GRAVABLE  FLOAT ," & _
                "EXENTO    FLOAT ," & _
                "MOTIVO    NVARCHAR(60) ," & _
                "NRO_DEV   FLOAT ," & _
                "OBS       NVARCHAR(70) ," & _
                "MONTO     FLOAT ," & _
                "B_DESC    FLOAT ," & _
                "NRO_RIF   NVARCHAR(15) ," & _
                "TP        NVARCHAR(03) ," & _
                "COD_ARTI  NVARCHAR(15) ," & _
                "Status_EN NVARCHAR(1) ," & _
                "Comp_Exen FLOAT ," & _
                "Comp_Adic FLOAT ," & _
                "Comp_Redu FLOAT ," & _
                "Comp_Gene FLOAT ," & _
                "Comp_Rete FLOAT ," & _
                "DES_ARTI  NVARCHAR(100) " & _
                ")")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills SIPTEMP for the current user and company. The order is: clear old rows, work out the
    ''' period, write the header, copy purchases, then copy credit notes. Rows are tagged with the
    ''' user code in NRO_NC and the company code in COD_SUC. Several SIPTEMP columns hold values
    ''' other than their names suggest: MONTO gets Neto, GRAVABLE gets monto, B_DESC gets Impuesto,
    ''' NRO_DEV gets iva, NRO_ORDEN gets the retention number, TASA_CAMB gets IVA_RETENIDO, COD_ARTI
    ''' gets the retention date, and DES_ARTI gets the period text.
    ''' </summary>
    Public Sub ActBDTemp()
        Try
            ' Without a company, xCProv may be empty and the queries would match nothing. The
            ' method returns before touching any table.
            If Combo1.Text = vbNullString Then
                MsgBox("Seleccione empresa", MsgBoxStyle.Information)
                Exit Sub
            End If


            ' Label7 serves as a busy indicator and the buttons are locked. DoEvents repaints the
            ' form before the long database work starts.
            Label7.Visible = True
            btImprimir.Enabled = False
            btSalir.Enabled = False
            Application.DoEvents()
            ArchTemporal()

            ' Removes only the rows this user wrote last time, keyed by the user code stored in
            ' NRO_NC.
            cn.Execute("Delete From SIPTEMP Where Nro_NC =  '" & SqlTxt(innCod_Usu) & "'")

            ' In month mode Text1 is read as MM/YYYY: characters 1 to 2 give the month and
            ' everything from position 4 gives the year. For example, "05/yyyy" gives nMes "05".
            ' The Mid assignments overwrite the nPer results.
            If Option1.Checked = True Then
                nMes = nPer(Text1.Text)
                nAnio = nPer(Text1.Text)
                nMes = Mid(Text1.Text, 1, 2)
                nAnio = Mid(Text1.Text, 4, 8)
            ElseIf Option2.Checked = True Then
                nMes = DateTimePicker1.Value
                nAnio = DateTimePicker2.Value
            End If
            ' Gives the header its Desde text. With month 3 the text is MARZO. A month outside 1
            ' to 12 leaves xMes unchanged. In range mode the header shows the start date as it is.
            If (xOrden = 1) Then
                If Convert.ToDouble(nMes) = 1 Then
                    xMes = "ENERO"
                ElseIf Convert.ToDouble(nMes) = 2 Then
                    xMes = "FEBRERO"
                ElseIf Convert.ToDouble(nMes) = 3 Then
                    xMes = "MARZO"
                ElseIf Convert.ToDouble(nMes) = 4 Then
                    xMes = "ABRIL"
                ElseIf Convert.ToDouble(nMes) = 5 Then
                    xMes = "MAYO"
                ElseIf Convert.ToDouble(nMes) = 6 Then
                    xMes = "JUNIO"
                ElseIf Convert.ToDouble(nMes) = 7 Then
                    xMes = "JULIO"
                ElseIf Convert.ToDouble(nMes) = 8 Then
                    xMes = "AGOSTO"
                ElseIf Convert.ToDouble(nMes) = 9 Then
                    xMes = "SEPTIEMBRE"
                ElseIf Convert.ToDouble(nMes) = 10 Then
                    xMes = "OCTUBRE"
                ElseIf Convert.ToDouble(nMes) = 11 Then
                    xMes = "NOVIEMBRE"
                ElseIf Convert.ToDouble(nMes) = 12 Then
                    xMes = "DICIEMBRE"
                End If
            ElseIf (xOrden = 2) Then
                xMes = nMes
            End If
            ' NRO_PEDI is 0 for purchase rows. Credit notes overwrite it with their note number.
            xPEDI = 0


            ' One header row per run: Desde is the month name or start date, and Hasta is the year
            ' or end date. This user's header from an earlier print is cleared first.
            cn.Execute("Delete From Cabecera where cod_usu = '" & SqlTxt(innCod_Usu) & "'")
            cn.Execute("Insert Into Cabecera (Rif_Suc,Cod_Usu,Cod_suc,Nom_Suc,Desde,Hasta,Des_Arti,Orden) Values ('" & SqlTxt(innRif_Suc) & "', '" & SqlTxt(innCod_Usu) & "', '" & SqlTxt(innCod_Suc) & "', '" & SqlTxt(innNom_Suc) & "', '" & SqlTxt(xMes) & "', '" & SqlTxt(nAnio) & "', '" & Nothing & "', '" & xOrden & "')")


            With Rs
                ' Purchases for the selected company, excluding status B and cond G, in date
                ' order. Month mode matches on month and year parts of Fecha; range mode compares
                ' Fecha with both picker values inclusively.
                If Option1.Checked = True Then
                    xPerF = vbNullString
                    .Open("Select *FROM CTAPAG Where DatePart(Month,Fecha) = '" & SqlTxt(nMes) & "' and DatePart(Year,Fecha) = '" & SqlTxt(nAnio) & "' AND COD_EMP = '" & SqlTxt(xCProv) & "' and status <> 'B' and cond <> 'G' order by Fecha asc", cn)
                ElseIf Option2.Checked = True Then
                    xPerF = DateTimePicker1.Value & " al " & DateTimePicker2.Value
                    .Open("Select *FROM CTAPAG Where Fecha >= '" & DateTimePicker1.Value & "' and Fecha <= '" & DateTimePicker2.Value & "' AND COD_EMP = '" & SqlTxt(xCProv) & "' and status <> 'B' and cond <> 'G' order by Fecha asc", cn)
                End If
                ' With no purchases, one zero-amount CM row is written so the report still has a
                ' row with the company name and period. In month mode its dates are the first day
                ' of the month, built as 01/MM/YYYY. In range mode they are the start date, and
                ' DES_ARTI carries the period text.
                If .EOF Then
                    If Option1.Checked = True Then
                        cn.Execute("Insert Into SIPTEMP (NRO_NC,COD_SUC, NOM_SUC,FECHA,NRO_FACT,CONTROL,NRO_PEDI,TP,NOM_PROV,NRO_RIF,MONTO,EXENTO,GRAVABLE,B_DESC,NRO_DEV,NRO_ORDEN,TASA_CAMB,COD_ARTI,DES_ARTI) values ('" & SqlTxt(innCod_Usu) & "', '" & SqlTxt(xCProv) & "','" & SqlTxt(Combo1.Text) & "','01/" & SqlTxt(nMes) & "/" & SqlTxt(nAnio) & "', '01/" & SqlTxt(nMes) & "/" & SqlTxt(nAnio) & "', '" & 0 & "', '" & 0 & "', 'CM', '" & Nothing & "', '" & Nothing & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & "" & "', '" & "" & "')")
                    End If
                    If Option2.Checked = True Then
                        cn.Execute("Insert Into SIPTEMP (NRO_NC,COD_SUC, NOM_SUC,FECHA,NRO_FACT,CONTROL,NRO_PEDI,TP,NOM_PROV,NRO_RIF,MONTO,EXENTO,GRAVABLE,B_DESC,NRO_DEV,NRO_ORDEN,TASA_CAMB,COD_ARTI,DES_ARTI) values ('" & SqlTxt(innCod_Usu) & "', '" & SqlTxt(xCProv) & "','" & SqlTxt(Combo1.Text) & "','" & DateTimePicker1.Value & "', '" & DateTimePicker1.Value & "', '" & 0 & "', '" & 0 & "', 'CM', '" & Nothing & "', '" & Nothing & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & "" & "', '" & SqlTxt(xPerF) & "')")
                    End If
                End If

                ' Each purchase becomes one CM row. Nullable retention fields become empty text
                ' before insertion.
                Do While Not .EOF
                    xFECH = .Fields("Fecha").Value
                    xFeFa = .Fields("Fec_Fact").Value
                    xFACT = .Fields("Factura").Value
                    xCONT = .Fields("Control").Value
                    xTIPO = "CM"
                    xNOMB = .Fields("Cod_Pro").Value
                    If Not IsDBNull(.Fields("FECHA_RETEN").Value) Then xFecReten = .Fields("FECHA_RETEN").Value Else xFecReten = vbNullString

                    If Not IsDBNull(.Fields("NRO_RETENCION").Value) Then xNrRe = .Fields("NRO_RETENCION").Value Else xNrRe = vbNullString

                    ' xNOMB first holds the supplier code. It is replaced by the PROVEEDO name
                    ' only when a row is found and its name is not null, so an unknown supplier is
                    ' listed by code with an empty RIF.
                    xRIF1 = vbNullString
                    With Rc
                        .Open("Select *From PROVEEDO Where Cod_prov = '" & SqlTxt(xNOMB) & "'", cn)
                        If Not .EOF Then
                            If Not IsDBNull(.Fields("NOM_Prov").Value) Then xNOMB = .Fields("NOM_Prov").Value
                            If Not IsDBNull(.Fields("NRO_RIF").Value) Then xRIF1 = .Fields("NRO_RIF").Value
                        End If
                        .Close()
                    End With
                    ' Purchase amounts are copied with their stored sign, and a null IVA_RETENIDO
                    ' counts as 0.
                    xTOTA = .Fields("Neto").Value
                    If Not IsDBNull(.Fields("IVA_RETENIDO").Value) Then xIvaRet = .Fields("IVA_RETENIDO").Value Else xIvaRet = 0
                    xGrab = .Fields("monto").Value
                    xExen = .Fields("EXENTO").Value
                    xPimp = .Fields("iva").Value
                    xBimp = .Fields("Impuesto").Value
                    cn.Execute("Insert Into SIPTEMP (NRO_NC,COD_SUC, NOM_SUC,FECHA,FEC_FAC,NRO_FACT,CONTROL,NRO_PEDI,TP,NOM_PROV,NRO_RIF,MONTO,EXENTO,GRAVABLE,B_DESC,NRO_DEV,NRO_ORDEN,TASA_CAMB,COD_ARTI,DES_ARTI) values ('" & SqlTxt(innCod_Usu) & "', '" & SqlTxt(xCProv) & "','" & SqlTxt(Combo1.Text) & "','" & SqlTxt(xFECH) & "', '" & SqlTxt(xFeFa) & "', '" & SqlTxt(xFACT) & "', '" & SqlTxt(xCONT) & "', '" & SqlTxt(xPEDI) & "', '" & SqlTxt(xTIPO) & "', '" & SqlTxt(xNOMB) & "', '" & SqlTxt(xRIF1) & "', '" & xTOTA & "', '" & xExen & "', '" & xGrab & "', '" & xBimp & "', '" & xPimp & "', '" & SqlTxt(xNrRe) & "', '" & xIvaRet & "', '" & SqlTxt(xFecReten) & "', '" & SqlTxt(xPerF) & "')")
                    ' The buffers are cleared so no value carries into the next row. The numeric
                    ' assignment to xNrRe stores the text "0".
                    xTOTA = 0 : xIvaRet = 0 : xGrab = 0 : xExen = 0 : xPimp = 0 : xBimp = 0 : xNrRe = 0
                    .MoveNext()
                Loop
                .Close()
            End With

            xPEDI = 0 : xNrRe = 0

            ' Credit notes for the same company and period, in date order. The status and cond
            ' filters used for purchases are not applied here.
            With Rs
                If Option2.Checked = True Then
                    .Open("Select *FROM CTANC Where Fecha >= '" & DateTimePicker1.Value & "' and Fecha <= '" & DateTimePicker2.Value & "' and COD_EMP = '" & SqlTxt(xCProv) & "' order by fecha asc", cn)
                ElseIf Option1.Checked = True Then
                    .Open("Select *FROM CTANC Where DatePart(Month,FECHA) = '" & SqlTxt(nMes) & "' and DatePart(Year,FECHA) = '" & SqlTxt(nAnio) & "' and COD_EMP = '" & SqlTxt(xCProv) & "' order by fecha asc", cn)
                End If
                ' Each credit note becomes one NM row. FEC_FAC takes Fec_Nc and NRO_PEDI takes the
                ' note number.
                Do While Not .EOF
                    xFECH = .Fields("Fecha").Value
                    xFeFa = .Fields("Fec_Nc").Value
                    xFACT = .Fields("Factura").Value
                    xCONT = .Fields("Control").Value
                    xTIPO = "NM"
                    xNOMB = .Fields("Cod_Pro").Value
                    If Not IsDBNull(.Fields("FECHA_RETEN").Value) Then xFecReten = .Fields("FECHA_RETEN").Value Else xFecReten = vbNullString
                    If Not IsDBNull(.Fields("NRO_RETENCION").Value) Then xNrRe = .Fields("NRO_RETENCION").Value Else xNrRe = vbNullString
                    xRIF1 = vbNullString
                    With Rc
                        .Open("Select *From PROVEEDO Where Cod_prov = '" & SqlTxt(xNOMB) & "'", cn)
                        If Not .EOF Then
                            If Not IsDBNull(.Fields("NOM_Prov").Value) Then xNOMB = .Fields("NOM_Prov").Value
                            If Not IsDBNull(.Fields("NRO_RIF").Value) Then xRIF1 = .Fields("NRO_RIF").Value
                        End If
                        .Close()
                    End With
                    xPEDI = .Fields("Nota").Value
                    ' Amounts are negated so credit notes subtract when the report adds the rows.
                    ' For example, a note with Neto 100 is stored as -100. The iva value is copied
                    ' unsigned. This insert has no DES_ARTI, so NM rows carry no period text.
                    xTOTA = .Fields("Neto").Value * -1
                    If Not IsDBNull(.Fields("IVA_RETENIDO").Value) Then xIvaRet = .Fields("IVA_RETENIDO").Value * -1 Else xIvaRet = 0
                    xGrab = .Fields("monto").Value * -1
                    If Not IsDBNull(.Fields("iva").Value) Then xPimp = .Fields("iva").Value Else xPimp = 0
                    xExen = .Fields("EXENTO").Value * -1
                    xBimp = .Fields("Impuesto").Value * -1
                    cn.Execute("Insert Into SIPTEMP (NRO_NC,COD_SUC,NOM_SUC,FECHA,FEC_FAC,NRO_FACT,CONTROL,NRO_PEDI,TP,NOM_PROV,NRO_RIF,MONTO,EXENTO,GRAVABLE,B_DESC,NRO_DEV,NRO_ORDEN,TASA_CAMB,COD_ARTI) values ('" & SqlTxt(innCod_Usu) & "', '" & SqlTxt(xCProv) & "','" & SqlTxt(Combo1.Text) & "','" & SqlTxt(xFECH) & "', '" & SqlTxt(xFeFa) & "', '" & SqlTxt(xFACT) & "', '" & SqlTxt(xCONT) & "', '" & SqlTxt(xPEDI) & "', '" & SqlTxt(xTIPO) & "', '" & SqlTxt(xNOMB) & "', '" & SqlTxt(xRIF1) & "', '" & xTOTA & "', '" & xExen & "', '" & xGrab & "', '" & xBimp & "', '" & xPimp & "', '" & SqlTxt(xNrRe) & "', '" & xIvaRet & "', '" & SqlTxt(xFecReten) & "')")
                    xTOTA = 0 : xIvaRet = 0 : xGrab = 0 : xExen = 0 : xPimp = 0 : xBimp = 0 : xNrRe = 0
                    .MoveNext()
                Loop
                .Close()
            End With
            xNrRe = 0

            ' Reached only when every statement above succeeded: the busy label is hidden, the
            ' buttons are unlocked and printing is allowed.
            Label7.Visible = False
            btImprimir.Enabled = True
            btSalir.Enabled = True
            xProcede = True

        Catch ex As Exception
            MessageBox.Show(Err.Description)
            xProcede = False
            btImprimir.Enabled = True
            btSalir.Enabled = True
            StaRecorset()
        End Try

    End Sub

    ''' <summary>
    ''' Sums the period's sales from VENHIS into totals and writes them onto this company's SIPTEMP
    ''' rows. The VENHIS query uses the same period as ActBDTemp but has no company filter.
    ''' </summary>
    Public Sub Ventas()
        Dim Maxi As Double
        Dim Base As Double
        Dim B_Gen As Double
        Dim vImp As Double
        Dim xRete As Double
        Dim xComp_Even As Double, xComp_gene As Double, xComp_rete As Double
        Try
            With Rs
                If Option1.Checked = True Then
                    .Open("Select *FROM VENHIS Where DatePart(Month,FEC_FAC) = '" & SqlTxt(nMes) & "' and DatePart(Year,Fec_FAC) = '" & SqlTxt(nAnio) & "' order by Nro_Fac asc", cn)
                ElseIf Option2.Checked = True Then
                    .Open("Select *FROM VENHIS Where FEC_FAC >= '" & DateTimePicker1.Value & "' and FEC_FAC <= '" & DateTimePicker2.Value & "' order by Nro_Fac asc", cn)
                End If
                ' Net price (Pvp_Bruto minus B_Desc) goes to the taxed total when P_Impuesto is
                ' above 0, and to the exempt total when it is 0. A negative P_Impuesto adds to
                ' neither.
                Do While Not .EOF
                    vImp = 0 : Base = 0 : xRete = 0 : B_Gen = 0
                    If .Fields("P_Impuesto").Value > 0 Then vImp = .Fields("Pvp_Bruto").Value - .Fields("B_Desc").Value
                    If .Fields("P_Impuesto").Value = 0 Then Base = .Fields("Pvp_Bruto").Value - .Fields("B_Desc").Value
                    ' P_RETE is a percentage of the tax amount. With B_Impuesto 160 and P_RETE 75,
                    ' the retention is 160 × 75 / 100 = 120. A null or zero P_RETE gives 0.
                    If Not IsDBNull(.Fields("P_RETE").Value) Then xRete = .Fields("P_RETE").Value
                    If xRete > 0 Then xRete = (.Fields("B_Impuesto").Value * xRete) / 100
                    B_Gen = .Fields("B_Impuesto").Value

                    ' Transactions of type 251 are negated before summing, so they reduce every
                    ' total.
                    If .Fields("TRANSAC").Value = 251 Then
                        vImp *= -1 : Base *= -1 : B_Gen *= -1 : xRete *= -1
                    End If
                    xComp_gene += vImp : xComp_Even += Base : Maxi += B_Gen : xComp_rete += xRete
                    .MoveNext()
                Loop
                .Close()
            End With
            ' Writes the totals on every SIPTEMP row whose COD_SUC is the company code, whatever
            ' user code the row carries, so the report can read them from any row. The additional
            ' and reduced columns are always 0.
            cn.Execute("Update SIPTEMP set Comp_Exen = '" & xComp_Even & "', Comp_Adic = '" & 0 & "', Comp_Redu = '" & 0 & "', Comp_Gene = '" & xComp_gene & "', Comp_Rete = '" & xComp_rete & "' Where cod_suc = '" & SqlTxt(xCProv) & "'")
            xComp_Even = 0 : xComp_gene = 0 : Maxi = 0 : xComp_rete = 0
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            xProcede = False
        End Try

    End Sub

    ''' <summary>
    ''' Drops both work tables entirely, including rows of other user codes. The next ArchTemporal
    ''' call recreates them. Errors are ignored.
    ''' </summary>
    Private Sub frmLibroCOM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        Try
            cn.Execute("Drop Table Cabecera")
            cn.Execute("Drop Table SIPTEMP")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmLibroCOM_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Opens the connection, then fills the company list in code order and preselects the company
    ''' whose code is xCod_Tit. When xCod_Tit is empty, it falls back to "00001".
    ''' </summary>
    Private Sub frmLibroCOM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call ConectADO()
        ' Takes the date text from its fourth character. With a day/month/year date string this
        ' gives month/year, the form month mode expects.
        Text1.Text = Mid(Today, 4, 9)
        Label5.Visible = False
        If xCod_Tit = vbNullString Then xCod_Tit = "00001"
        Try
            With Rs
                .Open("Select *FROM GEMPRESA order by Cod_EMP asc", cn)
                Do While Not .EOF
                    Combo1.Items.Add(.Fields("Nom_Emp").Value)
                    .MoveNext()
                Loop
                .Close()
            End With
            With Rs
                .Open("SELECT *FROM GEMPRESA WHERE COD_EMP = '" & SqlTxt(xCod_Tit) & "'")
                If Not .EOF Then
                    Combo1.Text = .Fields("NOM_EMP").Value
                End If
                .Close()
            End With

            ' Checking Option1 runs its handler, which sets xOrden to 1 and shows the month field.
            Option1.Checked = True

            DateTimePicker1.Value = Today
            DateTimePicker2.Value = Today
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the chosen company name back to its code in xCProv, which every query and update in
    ''' ActBDTemp and Ventas filters on. If several companies share a name, the first returned row's
    ''' code is used.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        Try
            With Rc
                .Open("Select *From GEMPRESA where nom_EMP = '" & SqlTxt(Combo1.Text) & "'", cn)
                If Not .EOF Then xCProv = .Fields("Cod_Emp").Value
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' ArchTemporal runs here and again inside ActBDTemp. Ventas runs even when ActBDTemp stopped
    ''' early, and the audit row is written whether or not the report opened.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ArchTemporal()
        ActBDTemp()
        Ventas()
        If xProcede Then
            rpLibroCOM.ShowDialog()
        End If
        ' The audit entry records the form caption, today's date and time, and the user as
        ' code-name.
        cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTxt(Me.Text) & "','REPORTE GENERADO',null,null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTxt(innCod_Usu) & "-" & SqlTxt(innNom_Usu) & "')")
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Month mode: hides the pickers and the busy label, and shows the month/year field and its
    ''' labels.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Option1.CheckedChanged
        xOrden = 1
        DateTimePicker1.Visible = False
        DateTimePicker2.Visible = False
        Label7.Visible = False
        Label2.Visible = True
        Label3.Visible = True
        Text1.Visible = True
    End Sub

    ''' <summary>
    ''' Range mode: shows both pickers and Label7 and hides the month/year field. ActBDTemp later
    ''' reads the picker values as the range bounds.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Option2.CheckedChanged
        xOrden = 2
        DateTimePicker1.Visible = True
        DateTimePicker2.Visible = True
        Label7.Visible = True
        Label2.Visible = False
        Label3.Visible = False
        Text1.Visible = False
    End Sub
End Class
