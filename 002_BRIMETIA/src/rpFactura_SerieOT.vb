' Shows a printable invoice report for one work order, with its totals recomputed in a second
' currency. Load opens an ADO connection through ConectADO and an OleDb connection built from
' global server settings. Mostrar first calls bdTemporal, which creates the work tables VEHICULO
' and Totaliza, reads page setup from CONFIGFISCAL and writes one row per table for the order.
' Mostrar then fills eleven tables of dsFacturaSerieOT, applies the page settings and refreshes
' ReportViewer1. FormClosed drops both work tables, and the text boxes must hold the order's
' values before Load runs.
Imports Microsoft.Reporting.WinForms
Public Class rpFactura_SerieOT

    ''' <summary>
    ''' Open only while Load runs: Mostrar's adapters use it, and Load's Finally closes it
    ''' afterwards.
    ''' </summary>
    Private CnOledb As OleDb.OleDbConnection

    ''' <summary>
    ''' These page fields keep 0 and Nothing unless bdTemporal finds a CONFIGFISCAL row for
    ''' innCod_Suc, so without one the report gets zero margins and the default paper.
    ''' </summary>
    Dim xMargTop As Integer = 0
    Dim xMargBot As Integer = 0
    Dim xMargLef As Integer = 0
    Dim xMargRig As Integer = 0
    Dim xTpoPape As String = Nothing
    Dim xForPape As String = Nothing

    ''' <summary>
    ''' Each DROP has its own Try, so a missing Totaliza does not stop VEHICULO from being dropped;
    ''' any error is ignored.
    ''' </summary>
    Private Sub rpFactura_SerieOT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ConexionesBD.Cn.Execute("DROP TABLE Totaliza")
        Catch ex As Exception
        End Try

        Try
            ConexionesBD.Cn.Execute("Drop Table VEHICULO")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub rpFactura_SerieOT_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' SalirReporte closes the form, which raises FormClosed and drops the work tables.
        If e.KeyCode = Keys.Escape Then Call SalirReporte()
    End Sub

    Private Sub rpFactura_SerieOT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before the OleDb connection is opened, because bdTemporal, reached through Mostrar,
        ' runs its statements through cn and ConexionesBD.Cn.
        ConectADO()

        Try
            CnOledb = New OleDb.OleDbConnection
            ' Server, instance, user and password come from global variables; the database name is
            ' fixed in the string.
            CnOledb.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOledb.Open()

            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' If Open itself failed the state is not Open, so Close is skipped and no second error
            ' is raised here.
            If CnOledb.State = ConnectionState.Open Then
                CnOledb.Close()
            End If
        End Try
    End Sub

    Sub Mostrar()

        ' Must run before the fills, because the Totaliza and VEHICULO fills read what it writes.
        ' If Totaliza does not exist, the fill raises an error, which skips the remaining fills,
        ' the page setup and the refresh.
        Call bdTemporal()

        Try
            Dim Sql1 As String = Nothing
            Dim Sql2 As String = Nothing
            Dim Sql3 As String = Nothing
            Dim Sql4 As String = Nothing
            Dim Sql5 As String = Nothing
            Dim Sql6 As String = Nothing
            Dim Sql7 As String = Nothing
            Dim Sql8 As String = Nothing
            Dim Sql9 As String = Nothing
            Dim Sql10 As String = Nothing
            Dim Sql11 As String = Nothing

            '.:.CONTROL.:.
            Sql1 = Nothing
            ' OleDb binds ? placeholders by position, so the order of the AddWithValue calls
            ' matters and the parameter names are not used to match.
            Sql1 = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim Da1 As New OleDb.OleDbDataAdapter(Sql1, CnOledb)
            Da1.SelectCommand.Parameters.AddWithValue("@COD_SUC", txtCodSuc.Text)
            ' Each table is cleared before its Fill so that running Mostrar again replaces rows
            ' instead of appending to them.
            dsFacturaSerieOT.CONTROL.Clear()
            Da1.Fill(dsFacturaSerieOT, "CONTROL")

            '.:.DATOCLIE.:.
            Sql2 = Nothing
            Sql2 = "SELECT  *FROM DATOCLIE WHERE CED_CLIE = ?"
            Dim Da2 As New OleDb.OleDbDataAdapter(Sql2, CnOledb)
            Da2.SelectCommand.Parameters.AddWithValue("@CED_CLIE", txtCedula.Text)
            dsFacturaSerieOT.DATOCLIE.Clear()
            Da2.Fill(dsFacturaSerieOT, "DATOCLIE")

            '.:.EMPL.:.
            Sql3 = Nothing
            Sql3 = "SELECT *FROM EMPL WHERE COD_EMP = ?"
            Dim Da3 As New OleDb.OleDbDataAdapter(Sql3, CnOledb)
            Da3.SelectCommand.Parameters.AddWithValue("@COD_EMP", txtEmpleado.Text)
            dsFacturaSerieOT.EMPL.Clear()
            Da3.Fill(dsFacturaSerieOT, "EMPL")

            '.:.SuORD.:.
            Sql4 = Nothing
            Sql4 = "SELECT *FROM SUORD WHERE NRO_ORDEN = ?"
            Dim Da4 As New OleDb.OleDbDataAdapter(Sql4, CnOledb)
            Da4.SelectCommand.Parameters.AddWithValue("@NRO_ORDEN", txtOrden.Text)
            dsFacturaSerieOT.SUORD.Clear()
            Da4.Fill(dsFacturaSerieOT, "SUORD")

            '.:.SuORD_1.:.
            Sql5 = Nothing
            Sql5 = "SELECT *FROM SUORD_1 WHERE NRO_ORDEN = ?"
            Dim Da5 As New OleDb.OleDbDataAdapter(Sql5, CnOledb)
            Da5.SelectCommand.Parameters.AddWithValue("@NRO_ORDEN", txtOrden.Text)
            dsFacturaSerieOT.SUORD_1.Clear()
            Da5.Fill(dsFacturaSerieOT, "SUORD_1")

            '.:.PAGOS.:.
            Sql6 = Nothing
            ' Bound in order: sale type, then the order number as NRO_DOCU, then the payment date
            ' passed as text, leaving its conversion to the server.
            Sql6 = "SELECT *FROM PAGOS WHERE TIPO_VENTA = ? and NRO_DOCU = ? and FEC_PAGO = ?"
            Dim Da6 As New OleDb.OleDbDataAdapter(Sql6, CnOledb)
            Da6.SelectCommand.Parameters.AddWithValue("@TIPO_VENTA", txtTpoVta.Text)
            Da6.SelectCommand.Parameters.AddWithValue("@NRO_DOCU", txtOrden.Text)
            Da6.SelectCommand.Parameters.AddWithValue("@FEC_PAGO", txtFecPago.Text)
            dsFacturaSerieOT.PAGOS.Clear()
            Da6.Fill(dsFacturaSerieOT, "PAGOS")

            '.:.SUMON.:.
            Sql7 = Nothing
            Sql7 = "SELECT *FROM SUMON WHERE CODIGO = ?"
            Dim Da7 As New OleDb.OleDbDataAdapter(Sql7, CnOledb)
            Da7.SelectCommand.Parameters.AddWithValue("@CODIGO", txtCodMoneda.Text)
            dsFacturaSerieOT.SUMON.Clear()
            Da7.Fill(dsFacturaSerieOT, "SUMON")

            '.:.IVA.:.
            Sql8 = Nothing
            Sql8 = "SELECT *FROM IVA WHERE TIPO = ?"
            Dim Da8 As New OleDb.OleDbDataAdapter(Sql8, CnOledb)
            Da8.SelectCommand.Parameters.AddWithValue("@TIPO", txtTpo_Imp.Text)
            dsFacturaSerieOT.IVA.Clear()
            Da8.Fill(dsFacturaSerieOT, "IVA")

            '.:.Totaliza.:.
            Sql9 = Nothing
            ' Picks up the single row bdTemporal inserted, matched on the order number stored in
            ' DOCUMENTO.
            Sql9 = "SELECT *FROM Totaliza WHERE DOCUMENTO = ?"
            Dim Da9 As New OleDb.OleDbDataAdapter(Sql9, CnOledb)
            Da9.SelectCommand.Parameters.AddWithValue("@DOCUMENTO", txtOrden.Text)
            dsFacturaSerieOT.Totaliza.Clear()
            Da9.Fill(dsFacturaSerieOT, "Totaliza")

            '.:.CONFIGFISCAL.:.
            Sql10 = Nothing
            ' Loads every branch's row, unlike bdTemporal, which reads only the row for
            ' innCod_Suc.
            Sql10 = "SELECT *FROM CONFIGFISCAL"
            Dim Da10 As New OleDb.OleDbDataAdapter(Sql10, CnOledb)
            dsFacturaSerieOT.CONFIGFISCAL.Clear()
            Da10.Fill(dsFacturaSerieOT, "CONFIGFISCAL")

            '.:.VEHICULO.:.
            Sql11 = Nothing
            ' Needs no filter, because bdTemporal empties VEHICULO and inserts at most one row.
            Sql11 = "SELECT *FROM VEHICULO"
            Dim Da11 As New OleDb.OleDbDataAdapter(Sql11, CnOledb)
            dsFacturaSerieOT.VEHICULO.Clear()
            Da11.Fill(dsFacturaSerieOT, "VEHICULO")

            'Aqui es donde verdadermanete voy configurar los margenes del informe

            'Le pasamos a iPageSetup el tamaño de papel que tiene en ese momento la impresora
            Dim iPageSetup As New System.Drawing.Printing.PageSettings

            With iPageSetup
                ' PageSettings margins are in hundredths of an inch, so a stored 50 gives half an
                ' inch.
                .Margins.Top = xMargTop
                .Margins.Bottom = xMargBot
                .Margins.Left = xMargLef
                .Margins.Right = xMargRig

                ' Any FORMA_PAPEL other than "V" or "H" leaves the orientation at its default.
                If xForPape = "V" Then
                    .Landscape = False
                ElseIf xForPape = "H" Then
                    .Landscape = True
                End If

                If xTpoPape = "Carta" Then
                    ' PaperSize sizes are in hundredths of an inch: 850 by 1100 is 8.5 by 11
                    ' inches, and 850 by 1400 below is 8.5 by 14; any other TIPO_PAPEL keeps the
                    ' default size.
                    .PaperSize = New System.Drawing.Printing.PaperSize("Letter", 850, 1100)
                ElseIf xTpoPape = "Oficio" Then
                    .PaperSize = New System.Drawing.Printing.PaperSize("Job", 850, 1400)
                End If

            End With

            With ReportViewer1
                ' The settings are applied before RefreshReport so that the render uses them.
                .SetPageSettings(iPageSetup)
                .RefreshReport()
            End With

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Sub SalirReporte()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns "" for Nothing or DBNull and otherwise doubles each single quote so the value can
    ''' sit inside a '...' literal: O'Neil becomes O''Neil. CStr turns numeric field values into
    ''' text first.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As Object) As String
        If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
        Return CStr(valor).Replace("'", "''")
    End Function

    Sub bdTemporal()
        Try
            ' Fails when the table already exists; that error is ignored, and the existing table
            ' is emptied later by DELETE FROM VEHICULO.
            ConexionesBD.Cn.Execute("CREATE TABLE VEHICULO (NRO_ORDEN float null,COD_SEG VARCHAR(5) NULL,NOM_SEG VARCHAR(50)  NULL,BENEFICIARIO VARCHAR(100) NULL,POLIZA VARCHAR(50)  NULL,SINIESTRO VARCHAR(50)  NULL,PLACA VARCHAR(15)  NULL,SERIAL VARCHAR(50)  NULL,MODELO VARCHAR(50) NULL,MARCA VARCHAR(50)  NULL,COLOR VARCHAR(50)  NULL,KMH VARCHAR(30)  NULL,AÑO VARCHAR(5)  NULL,INFORME VARCHAR(MAX) NULL)")
        Catch ex As Exception
        End Try


        Try
            ' Unlike VEHICULO, a failure here, such as the table already existing, is shown to the
            ' user. ActIGTF has no length, which SQL Server takes as one character, enough for
            ' "x".
            ConexionesBD.Cn.Execute("CREATE TABLE Totaliza " & _
                                     "(DOCUMENTO float null," & _
                                     "ActIGTF varchar   NULL," & _
                                     "PAGO_IGTF float   NULL," & _
                                     "PAGO_IGTFDola float   NULL," & _
                                     "EXENTO float   NULL," & _
                                     "EXENTO2 float   NULL," & _
                                     "GRAVABLE float   NULL," & _
                                     "GRAVABLE2 float   NULL," & _
                                     "DESCUENTO float  NULL," & _
                                     "DESCUENTO2 float  NULL," & _
                                     "IMPUESTO float  NULL," & _
                                     "IMPUESTO2 float  NULL," & _
                                     "Total float  NULL," & _
                                     "Total2 float  NULL," & _
                                     "P_IGTF float  NULL," & _
                                     "B_IGTF float  NULL," & _
                                     "D_IGTF float  NULL," & _
                                     "Clave varchar(6) NULL)")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            ' The local variable refers to the global Rs object, so Open and Close act on that
            ' shared recordset; setting the local to Nothing does not clear Rs.
            Dim rsConfigFiscal1 As ADODB.Recordset = Rs

            rsConfigFiscal1.Open("SELECT *FROM CONFIGFISCAL WHERE COD_SUC = '" & SqlTexto(innCod_Suc) & "'", cn)

            ' Only the first matching row is used. A DBNull in any of these columns raises an
            ' error that the empty Catch absorbs, leaving the later fields unchanged.
            If Not rsConfigFiscal1.EOF Then
                xMargTop = rsConfigFiscal1.Fields("MARGEN_SUP").Value
                xMargBot = rsConfigFiscal1.Fields("MARGEN_INF").Value
                xMargLef = rsConfigFiscal1.Fields("MARGEN_IZQ").Value
                xMargRig = rsConfigFiscal1.Fields("MARGEN_DER").Value
                xTpoPape = rsConfigFiscal1.Fields("TIPO_PAPEL").Value
                xForPape = rsConfigFiscal1.Fields("FORMA_PAPEL").Value
            End If

            rsConfigFiscal1.Close()
            rsConfigFiscal1 = Nothing

        Catch ex As Exception
        End Try

        Try
            Dim sTll As String = Nothing
            ' Strips the percent sign from the global IVA text: "16%" becomes "16".
            Dim NumIvas As String = Replace(IVA, "%", "", Start:=1, Compare:=vbBinaryCompare)

            ' Each second-currency amount is the first amount times txtTasa: with txtExen 100 and
            ' txtTasa 36.5, txtExen2 becomes 3650.
            txtExen2.Text = (Convert.ToDouble(txtExen.Text) * Convert.ToDouble(txtTasa.Text))
            txtGrab2.Text = (Convert.ToDouble(txtGrab.Text) * Convert.ToDouble(txtTasa.Text))
            txtDscto2.Text = (Convert.ToDouble(txtDscto.Text) * Convert.ToDouble(txtTasa.Text))
            ' Tax is recomputed from the converted taxable amount instead of converting txtImpu: a
            ' txtGrab2 of 3650 at 16 gives 584.
            txtImpu2.Text = Convert.ToDouble(txtGrab2.Text) * Convert.ToDouble(NumIvas) / 100

            txtExen2.Text = FormatNumber(txtExen2.Text, 2)
            txtGrab2.Text = FormatNumber(txtGrab2.Text, 2)
            txtImpu2.Text = FormatNumber(txtImpu2.Text, 2)
            txtDscto2.Text = FormatNumber(txtDscto2.Text, 2)
            ' The discount is not subtracted: 3650 + 3650 + 584 gives 7884.
            txtTotal2.Text = Convert.ToDouble(txtExen2.Text) + Convert.ToDouble(txtGrab2.Text) + Convert.ToDouble(txtImpu2.Text)

            ' Otherwise sTll stays Nothing, which concatenates as an empty string.
            If sTaller = "x" Then sTll = "Taller"

            Dim Imp_IGTF As Double
            Dim pIGTF_Bs As Double
            Dim pIGTF_Dolar As Double

            ' When sIGTF is not "x", the IGTF rate and both IGTF amounts stay 0 and are stored as
            ' 0. An empty IVA table or a rate not yet set also leaves the rate at 0.
            If sIGTF = "x" Then
                Dim rsIVA As ADODB.Recordset = Rs

                rsIVA.Open("Select *From IVA", cn)

                ' Only the first IVA row's IMP_IGTF is read.
                If Not rsIVA.EOF AndAlso Not IsDBNull(rsIVA.Fields("IMP_IGTF").Value) Then Imp_IGTF = CDbl(rsIVA.Fields("IMP_IGTF").Value)
                rsIVA.Close()
                rsIVA = Nothing
                pIGTF_Bs = CDbl(txtIGTF.Text)
                pIGTF_Dolar = CDbl(txtIGTFDolar.Text)
            End If

            ' Emptied first, so Totaliza holds only this document's row.
            cn.Execute("DELETE FROM Totaliza")
            ' P_IGTF receives the rate, B_IGTF the Bs amount, D_IGTF the dollar amount, and
            ' ActIGTF the sIGTF flag. Clave gets "Taller" or "", and "Taller" is exactly the six
            ' characters Clave allows. If any text box is not numeric, the whole block is skipped
            ' and Totaliza stays empty; the error is shown.
            cn.Execute("Insert Into Totaliza(DOCUMENTO,EXENTO,EXENTO2,GRAVABLE,GRAVABLE2,DESCUENTO,DESCUENTO2,IMPUESTO,IMPUESTO2,Total,Total2,P_IGTF,B_IGTF,Clave,PAGO_IGTF,D_IGTF,PAGO_IGTFDola,ActIGTF) " & _
                       "Values ('" & Convert.ToDouble(txtOrden.Text) & "','" & Convert.ToDouble(txtExen.Text) & "','" & Convert.ToDouble(txtExen2.Text) & "','" & Convert.ToDouble(txtGrab.Text) & "','" & Convert.ToDouble(txtGrab2.Text) & _
                                                         "','" & Convert.ToDouble(txtDscto.Text) & "','" & Convert.ToDouble(txtDscto2.Text) & "','" & Convert.ToDouble(txtImpu.Text) & "','" & Convert.ToDouble(txtImpu2.Text) & _
                                                         "','" & Convert.ToDouble(txtTotal.Text) & "','" & Convert.ToDouble(txtTotal2.Text) & "','" & CDbl(Imp_IGTF) & _
                                                         "','" & CDbl(pIGTF_Bs) & "','" & sTll & "','" & Convert.ToDouble(txtPagoIGTF.Text) & _
                                                         "','" & CDbl(pIGTF_Dolar) & "','" & Convert.ToDouble(txtPagoIGTFDolar.Text) & "','" & sIGTF & "')")

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try


        Try
            ' Emptied first; if SUASEG has no row for the order, VEHICULO stays empty and the
            ' report shows no vehicle data.
            cn.Execute("DELETE FROM VEHICULO")

            Dim COD_SEG As String = Nothing
            Dim COLOR As String = Nothing
            Dim KMH As String = Nothing
            Dim Año As String = Nothing
            Dim INFORME As String = Nothing
            Dim PLACA As String = Nothing
            Dim MODELO As String = Nothing
            Dim MARCA As String = Nothing
            Dim SERIAL As String = Nothing

            Dim rs_SUASEG As ADODB.Recordset = Rs
            ' The order number is matched as a quoted string.
            rs_SUASEG.Open("SELECT *FROM SUASEG WHERE NRO_ORDEN = '" & SqlTexto(txtOrden.Text) & "'", cn)

            If Not rs_SUASEG.EOF Then
                ' COD_SEG first holds the insurer code and is later replaced with the insurer
                ' name.
                If Not IsDBNull(rs_SUASEG.Fields("COD_SEG").Value) Then COD_SEG = rs_SUASEG.Fields("COD_SEG").Value
                If Not IsDBNull(rs_SUASEG.Fields("PLACA").Value) Then PLACA = rs_SUASEG.Fields("PLACA").Value

                If Not IsDBNull(rs_SUASEG.Fields("INFORME").Value) Then INFORME = rs_SUASEG.Fields("INFORME").Value

                ' rc is another shared recordset; it is reused for both lookups and closed between
                ' them.
                rc.Open("SELECT *FROM SUSEG WHERE COD_SEG = '" & SqlTexto(COD_SEG) & "'", cn)
                ' With no SUSEG match, COD_SEG keeps the code, so NOM_SEG receives the code
                ' instead of a name.
                If Not rc.EOF Then COD_SEG = rc.Fields("NOM_SEG").Value
                rc.Close()

                ' Vehicle details are found through the plate from SUASEG; any column that is
                ' DBNull, or a plate with no match, leaves its value as Nothing.
                rc.Open("SELECT *FROM SUVEHI WHERE PLACA = '" & SqlTexto(PLACA) & "'", cn)
                If Not rc.EOF Then
                    If Not IsDBNull(rc.Fields("SERIAL").Value) Then SERIAL = rc.Fields("SERIAL").Value
                    If Not IsDBNull(rc.Fields("MODELO").Value) Then MODELO = rc.Fields("MODELO").Value
                    If Not IsDBNull(rc.Fields("MARCA").Value) Then MARCA = rc.Fields("MARCA").Value
                    If Not IsDBNull(rc.Fields("COLOR").Value) Then COLOR = rc.Fields("COLOR").Value
                    If Not IsDBNull(rc.Fields("KMH").Value) Then KMH = rc.Fields("KMH").Value
                    If Not IsDBNull(rc.Fields("AÑO").Value) Then Año = rc.Fields("AÑO").Value
                End If

                rc.Close()

                ' The COD_SEG column gets the raw code from SUASEG and NOM_SEG gets the looked-up
                ' name. Every value passes through SqlTexto, so missing values are stored as empty
                ' strings, and NRO_ORDEN is sent as quoted text into a float column.
                cn.Execute("Insert Into VEHICULO(NRO_ORDEN,COD_SEG,NOM_SEG,BENEFICIARIO,POLIZA,SINIESTRO,PLACA,SERIAL,MODELO,MARCA,COLOR,KMH,AÑO,INFORME) " & _
                           "Values ('" & SqlTexto(txtOrden.Text) & "','" & SqlTexto(rs_SUASEG.Fields("COD_SEG").Value) & "','" & SqlTexto(COD_SEG) & "','" & SqlTexto(rs_SUASEG.Fields("BENEFICIARIO").Value) & "','" & _
                                         SqlTexto(rs_SUASEG.Fields("POLIZA").Value) & "','" & SqlTexto(rs_SUASEG.Fields("SINIESTRO").Value) & "','" & SqlTexto(PLACA) & "','" & SqlTexto(SERIAL) & "','" & SqlTexto(MODELO) & "','" & SqlTexto(MARCA) & "','" & SqlTexto(COLOR) & "','" & SqlTexto(KMH) & "','" & SqlTexto(Año) & "','" & SqlTexto(INFORME) & "')")

            End If

            rs_SUASEG.Close()
            rs_SUASEG = Nothing

        Catch ex As Exception
        End Try

    End Sub

    Private Sub ReportViewer1_Load(sender As System.Object, e As System.EventArgs) Handles ReportViewer1.Load

    End Sub

End Class
