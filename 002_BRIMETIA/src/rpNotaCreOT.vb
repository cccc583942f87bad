' Builds and shows a credit-note report in a WinForms ReportViewer. On load it opens the shared
' ADO connection and a separate OLE DB connection. Mostrar then calls bdTemporal, which creates
' two work tables (Totaliza and NcDetalle) through the ADO connection, fills them with this note's
' totals and lines, and reads the branch's print margins and paper into the form fields. Mostrar
' next loads ten tables of the typed dataset through parameterized OLE DB queries keyed on the
' form's text boxes, including the two work tables. It then applies the page settings and
' refreshes the report, and closing the form drops both work tables.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports System.Drawing.Printing

Public Class rpNotaCreOT

    ''' <summary>
    ''' OLE DB connection used only for the dataset fills; the Load handler opens it and closes it
    ''' again once Mostrar returns or fails.
    ''' </summary>
    Dim CnOleDB As OleDbConnection

    ''' <summary>
    ''' Print margins copied from CONFIGFISCAL by bdTemporal and applied to the report page in
    ''' Mostrar; they stay 0 when the branch has no configuration row.
    ''' </summary>
    Dim xMargTop As Integer = 0
    Dim xMargBot As Integer = 0
    Dim xMargLef As Integer = 0
    Dim xMargRig As Integer = 0
    ''' <summary>
    ''' Paper type ("Carta" or "Oficio") and orientation ("V" or "H") from CONFIGFISCAL; any other
    ''' value, including Nothing, leaves that page setting at its default.
    ''' </summary>
    Dim xTpoPape As String = Nothing
    Dim xForPape As String = Nothing

    ''' <summary>
    ''' Drops the two work tables built by bdTemporal; each drop has its own empty Catch, so a
    ''' missing table stops neither the other drop nor the close.
    ''' </summary>
    Private Sub rpNotaCreOT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            Cn.Execute("DROP TABLE Totaliza")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("DROP TABLE NcDetalle")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Escape closes the form through SalirReporte, which in turn raises FormClosed and drops the
    ''' work tables.
    ''' </summary>
    Private Sub rpNotaCreOT_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Call SalirReporte()
        End If
    End Sub

    ''' <summary>
    ''' ConectADO must run first because bdTemporal, called from Mostrar, uses the ADO connection
    ''' Cn. The OLE DB connection is closed in Finally whether the fills succeed or not; the report
    ''' then reads the already filled dataset.
    ''' </summary>
    Private Sub rpNotaCreOT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call ConectADO()
        Try
            CnOleDB = New System.Data.OleDb.OleDbConnection
            ' The OLE DB reads of NcDetalle and Totaliza see tables that bdTemporal writes through
            ' Cn, so those two fills only find rows when Cn points at this same database.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub


    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Order matters: bdTemporal runs before any fill so that Totaliza and NcDetalle exist and hold
    ''' this note's rows, and so the margin and paper fields are loaded before the page settings
    ''' below are built. Each dataset table is cleared before its Fill so reopening the report does
    ''' not append rows to earlier results.
    ''' </summary>
    Sub Mostrar()

        'Eliminar todas las tablas temporales para crearla en esta transacción
        Call bdTemporal()

        Try
            Dim cConsulta As String = Nothing
            Dim odat_Ctrol As OleDbDataAdapter
            Dim cConsulta2 As String = Nothing
            Dim odat_clie As OleDbDataAdapter
            Dim cConsulta3 As String = Nothing
            Dim odat_Vende As OleDbDataAdapter
            Dim cConsulta4 As String = Nothing
            Dim odat_Orden As OleDbDataAdapter
            Dim cConsulta5 As String = Nothing
            Dim odat_Factu As OleDbDataAdapter
            Dim cConsulta6 As String = Nothing
            Dim odat_Moneda As OleDbDataAdapter
            Dim cConsulta7 As String = Nothing
            Dim odat_Impuesto As OleDbDataAdapter
            Dim cConsulta8 As String = Nothing
            Dim odat_Total As OleDbDataAdapter
            Dim cConsulta10 As String = Nothing
            Dim odat_Motivo As OleDbDataAdapter
            Dim cConsulta11 As String = Nothing
            Dim odat_Pagos As OleDbDataAdapter

            cConsulta = Nothing
            ' OLE DB parameters are positional: each "?" takes the next added value in order,
            ' whatever name is passed to AddWithValue.
            cConsulta = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            odat_Ctrol = New OleDbDataAdapter(cConsulta, CnOleDB)
            odat_Ctrol.SelectCommand.Parameters.AddWithValue("?", txtCodSuc.Text)

            'limpia tabla del dataset
            dsNcAbonos.CONTROL.Clear()
            'tablas
            odat_Ctrol.Fill(dsNcAbonos, "CONTROL")

            cConsulta2 = Nothing
            cConsulta2 = "SELECT  *FROM DATOCLIE WHERE CED_CLIE = ?"
            odat_clie = New OleDbDataAdapter(cConsulta2, CnOleDB)
            odat_clie.SelectCommand.Parameters.AddWithValue("?", txtCedula.Text)

            'limpia tabla del dataset
            dsNcAbonos.DATOCLIE.Clear()
            'tablas
            odat_clie.Fill(dsNcAbonos, "DATOCLIE")

            cConsulta3 = Nothing
            cConsulta3 = "SELECT *FROM EMPL WHERE COD_EMP = ?"
            odat_Vende = New OleDbDataAdapter(cConsulta3, CnOleDB)
            odat_Vende.SelectCommand.Parameters.AddWithValue("?", txtEmpleado.Text)

            'limpia tabla del dataset
            dsNcAbonos.EMPL.Clear()
            'tablas
            odat_Vende.Fill(dsNcAbonos, "EMPL")

            cConsulta4 = Nothing
            cConsulta4 = "SELECT *FROM SUNOC WHERE NRO_NOTA = ?"
            odat_Orden = New OleDbDataAdapter(cConsulta4, CnOleDB)
            odat_Orden.SelectCommand.Parameters.AddWithValue("?", txtNota.Text)

            'limpia tabla del dataset
            dsNcAbonos.SUNOC.Clear()
            'tablas
            odat_Orden.Fill(dsNcAbonos, "SUNOC")
            'NcDetalle
            cConsulta5 = Nothing
            ' NcDetalle and Totaliza (below) are the work tables just rebuilt by bdTemporal, so
            ' these reads return the lines and totals of the current note.
            cConsulta5 = "SELECT *FROM NcDetalle WHERE NRO_NOTA = ?"
            odat_Factu = New OleDbDataAdapter(cConsulta5, CnOleDB)
            odat_Factu.SelectCommand.Parameters.AddWithValue("?", txtNota.Text)

            'limpia tabla del dataset
            dsNcAbonos.NcDetalle.Clear()
            'tablas
            odat_Factu.Fill(dsNcAbonos, "NcDetalle")

            cConsulta6 = Nothing
            cConsulta6 = "SELECT *FROM SUMON WHERE CODIGO = ?"
            odat_Moneda = New OleDbDataAdapter(cConsulta6, CnOleDB)
            odat_Moneda.SelectCommand.Parameters.AddWithValue("?", txtCodMoneda.Text)

            'limpia tabla del dataset
            dsNcAbonos.SUMON.Clear()
            'tablas
            odat_Moneda.Fill(dsNcAbonos, "SUMON")

            cConsulta7 = Nothing
            cConsulta7 = "SELECT *FROM IVA WHERE TIPO = ?"
            odat_Impuesto = New OleDbDataAdapter(cConsulta7, CnOleDB)
            odat_Impuesto.SelectCommand.Parameters.AddWithValue("?", txtTpo_Imp.Text)

            'limpia tabla del dataset
            dsNcAbonos.IVA.Clear()
            'tablas
            odat_Impuesto.Fill(dsNcAbonos, "IVA")

            cConsulta8 = Nothing
            cConsulta8 = "SELECT *FROM Totaliza WHERE DOCUMENTO = ?"
            odat_Total = New OleDbDataAdapter(cConsulta8, CnOleDB)
            odat_Total.SelectCommand.Parameters.AddWithValue("?", txtNota.Text)

            'limpia tabla del dataset
            dsNcAbonos.Totaliza.Clear()
            'tablas
            odat_Total.Fill(dsNcAbonos, "Totaliza")

            cConsulta10 = Nothing
            cConsulta10 = "SELECT *FROM SIMOTIVO WHERE COD_MOTIVO = ?"
            odat_Motivo = New OleDbDataAdapter(cConsulta10, CnOleDB)
            odat_Motivo.SelectCommand.Parameters.AddWithValue("?", txtMotivo.Text)

            'limpia tabla del dataset
            dsNcAbonos.SIMOTIVO.Clear()
            'tablas
            odat_Motivo.Fill(dsNcAbonos, "SIMOTIVO")

            cConsulta11 = Nothing
            ' Three positional parameters, supplied in the order of the placeholders: sale type,
            ' document number, then the payment date as the text box string.
            cConsulta11 = "SELECT *FROM PAGOS WHERE TIPO_VENTA = ? and NRO_DOCU = ? and FEC_PAGO = ?"
            odat_Pagos = New OleDbDataAdapter(cConsulta11, CnOleDB)
            odat_Pagos.SelectCommand.Parameters.AddWithValue("?", txtTpoVta.Text)
            odat_Pagos.SelectCommand.Parameters.AddWithValue("?", txtDoc.Text)
            odat_Pagos.SelectCommand.Parameters.AddWithValue("?", txtFecPago.Text)

            'limpia tabla del dataset
            dsNcAbonos.PAGOS.Clear()
            'tablas
            odat_Pagos.Fill(dsNcAbonos, "PAGOS")

            'DejarPagina
            Dim prtSettings As PageSettings = New PageSettings
            ' PageSettings margins and paper sizes are in hundredths of an inch, so the stored
            ' margin values are taken in those units.
            With prtSettings
                .Margins.Top = xMargTop
                .Margins.Bottom = xMargBot
                .Margins.Left = xMargLef
                .Margins.Right = xMargRig
                If xForPape = "V" Then
                    .Landscape = False
                ElseIf xForPape = "H" Then
                    .Landscape = True
                End If
                ' 850 x 1100 is 8.5 x 11 inches and 850 x 1400 is 8.5 x 14 inches; any other paper
                ' type keeps the default size.
                If xTpoPape = "Carta" Then
                    .PaperSize = New PaperSize("Letter", 850, 1100)
                ElseIf xTpoPape = "Oficio" Then
                    .PaperSize = New PaperSize("Job", 850, 1400)
                End If
            End With

            ' The page settings are set before RefreshReport so the rendered pages use them.
            With ReportViewer1
                .SetPageSettings(prtSettings)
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
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil; concatenating with "" turns Nothing into an empty string.
    ''' </summary>
    Private Function TextoSQL(ByVal valor As Object) As String
        Return Replace(CStr(valor & ""), "'", "''")
    End Function

    ''' <summary>
    ''' Prepares the work data for the report: creates Totaliza and NcDetalle, reads the print
    ''' configuration, writes one totals row for the note and copies the note's lines with product
    ''' descriptions into NcDetalle. Errors are shown in a message box rather than raised, so
    ''' Mostrar always goes on to load the dataset with whatever rows were written.
    ''' </summary>
    Sub bdTemporal()
        'creacion de tabla Totaliza
        Try
            ' CREATE fails when the table already exists; the error is shown and the code goes on
            ' to empty and reuse the existing table.
            Cn.Execute("CREATE TABLE Totaliza (DOCUMENTO float null," & _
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
                                            "D_IGTF float  NULL," & _
                                            "P_IGTF float  NULL," & _
                                            "B_IGTF float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        'creacion de tabla NcDetalle
        Try
            ' Same pattern as Totaliza; the column list matches the fields copied from SUNOC_1 in
            ' the loop below.
            Cn.Execute("CREATE TABLE NcDetalle (NRO_NOTA float null," & _
                                                    "COD_SUC nvarchar(3) NULL," & _
                                                    "NRO_FAC float   NULL," & _
                                                    "TIPODOC nvarchar(2)  NULL," & _
                                                    "COD_ARTI nvarchar(7)  NULL," & _
                                                    "DES_ARTI nvarchar(250)  NULL," & _
                                                    "CAN_ARTI float  NULL," & _
                                                    "PRE_ARTI float  NULL," & _
                                                    "P_IMPUESTO float  NULL," & _
                                                    "B_IMPUESTO float  NULL," & _
                                                    "B_DESC float  NULL," & _
                                                    "P_DESC float  NULL," & _
                                                    "PVP_BRUTO float  NULL," & _
                                                    "PVP_NETO float  NULL," & _
                                                    "CONTROL float  NULL," & _
                                                    "TIPO_DIVI nvarchar(3)  NULL," & _
                                                    "TASA_CAMB float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        'producto
        Dim xDesPro
        Dim xCodPro

        Try

            'Totaliza

            Dim xP_IGTF As Double
            Dim xD_IGTF As Double
            Dim xMoneda As Double

            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ''''MARGENES PARA IMPRIMIR'''''''''
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            With Rs
                ' Only the first row for the branch is read; the Integer fields take the stored
                ' values through implicit conversion.
                .Open("SELECT *FROM CONFIGFISCAL WHERE COD_SUC = '" & TextoSQL(Globalvariables.innCod_Suc) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If .EOF = False Then
                    xMargTop = .Fields("MARGEN_SUP").Value
                    xMargBot = .Fields("MARGEN_INF").Value
                    xMargLef = .Fields("MARGEN_IZQ").Value
                    xMargRig = .Fields("MARGEN_DER").Value
                    xTpoPape = .Fields("TIPO_PAPEL").Value
                    xForPape = .Fields("FORMA_PAPEL").Value
                End If
                .Close()
            End With

            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ''''GRABAR EN TABLA TOTALIZA '''''''''
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Dim xIvaT As String
            ' Any conversion or SQL error up to the insert lands in the Catch below, which shows the
            ' message; no totals row is written and the report shows no totals for this note.
            Try
                ' Strips the percent sign so a rate such as "16%" becomes 16 for the tax
                ' calculation.
                xIvaT = Replace(Globalvariables.IVA, "%", "")
                'Calculo de impuesto
                txtExen2.Text = Convert.ToDouble(txtExen.Text) * Convert.ToDouble(txtTasa.Text) 'monto exento neto en divisas
                txtGrab2.Text = Convert.ToDouble(txtGrab.Text) * Convert.ToDouble(txtTasa.Text)
                txtDscto2.Text = Convert.ToDouble(txtDscto.Text) * Convert.ToDouble(txtTasa.Text)
                txtImpu2.Text = (Convert.ToDouble(txtGrab2.Text) * Convert.ToDouble(xIvaT)) / 100
                ' Rounding to two decimals before the total makes Total2 the sum of the amounts as
                ' displayed.
                txtExen2.Text = FormatNumber(txtExen2.Text, 2) 'monto exento neto en divisas
                txtGrab2.Text = FormatNumber(txtGrab2.Text, 2)
                txtImpu2.Text = FormatNumber(txtImpu2.Text, 2)
                txtDscto2.Text = FormatNumber(txtDscto2.Text, 2)
                ' Total2 adds exempt, taxable and tax; the converted discount is stored but not
                ' subtracted here. With the figures above and no exempt amount, Total2 is 3650 +
                ' 584 = 4234.
                txtTotal2.Text = Convert.ToDouble(txtExen2.Text) + Convert.ToDouble(txtGrab2.Text) + Convert.ToDouble(txtImpu2.Text)
                'Limpiar tabla temporal
                Cn.Execute("DELETE FROM Totaliza")
                'GRABAR IGTF
                If Globalvariables.sIGTF = "x" Then

                    ' IGTF values are read only when the flag is "x"; otherwise the three locals
                    ' keep 0 and are written as 0. Only the first IVA row supplies the IGTF rate.
                    With Rs
                        .Open("Select *From IVA", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                        If .EOF = False Then
                            xP_IGTF = .Fields("IMP_IGTF").Value
                        End If
                        .Close()
                    End With

                    ' Assigning text to a Double converts implicitly, so a non-numeric entry
                    ' throws and lands in the Catch below.
                    xD_IGTF = txtIGTF.Text
                    xMoneda = txtIGTFDolar.Text

                End If
                'Limpiar tabla temporal
                Cn.Execute("DELETE FROM Totaliza")
                ' The table is cleared again right before the insert so it holds exactly this
                ' note's row. Column mapping: the rate goes into P_IGTF, txtIGTF into B_IGTF,
                ' txtIGTFDolar into D_IGTF, txtPagoIGTF into PAGO_IGTF, txtPagoIGTFDolar into
                ' PAGO_IGTFDola, and the flag into ActIGTF.
                Cn.Execute("Insert Into Totaliza(DOCUMENTO,EXENTO,EXENTO2,GRAVABLE,GRAVABLE2,DESCUENTO,DESCUENTO2,IMPUESTO,IMPUESTO2,Total,Total2,P_IGTF,B_IGTF,PAGO_IGTF,D_IGTF,PAGO_IGTFDola,ActIGTF) Values ('" & Convert.ToDouble(txtNota.Text) & "','" & Convert.ToDouble(txtExen.Text) & "','" & Convert.ToDouble(txtExen2.Text) & "','" & Convert.ToDouble(txtGrab.Text) & "','" & Convert.ToDouble(txtGrab2.Text) & "','" & Convert.ToDouble(txtDscto.Text) & "','" & Convert.ToDouble(txtDscto2.Text) & "','" & Convert.ToDouble(txtImpu.Text) & "','" & Convert.ToDouble(txtImpu2.Text) & "','" & Convert.ToDouble(txtTotal.Text) & "','" & Convert.ToDouble(txtTotal2.Text) & "','" & xP_IGTF & "','" & xD_IGTF & "','" & Convert.ToDouble(txtPagoIGTF.Text) & "','" & xMoneda & "','" & Convert.ToDouble(txtPagoIGTFDolar.Text) & "','" & TextoSQL(Globalvariables.sIGTF) & "')")

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

            'Actualiza Tabla de Detalle
            Cn.Execute("DELETE FROM NcDetalle")

            'insertar valores en NcDetalle
            With Rs
                ' NcDetalle was emptied just above, then gets one row per line of the note in
                ' SUNOC_1, in reading order.
                .Open("SELECT *FROM SUNOC_1 where Nro_Nota = '" & TextoSQL(txtNota.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                While .EOF = False
                    xCodPro = .Fields("COD_ARTI").Value
                    With Rx
                        ' Rx looks up each line's description by article code; the outer Rs stays
                        ' open on the note lines meanwhile.
                        .Open("SELECT *FROM PRODUCTO Where COD_ARTI = '" & TextoSQL(xCodPro) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                        If .EOF = False Then
                            xDesPro = .Fields("DES_ARTI").Value
                        Else
                            ' TextoSQL turns Nothing into "", so a code with no product row is
                            ' inserted with an empty DES_ARTI rather than NULL.
                            xDesPro = Nothing
                        End If
                        .Close()
                    End With

                    ' Numeric fields are copied as quoted text and text fields go through
                    ' TextoSQL; the description comes from PRODUCTO, not from SUNOC_1.
                    Cn.Execute("INSERT INTO NcDetalle (NRO_NOTA,COD_SUC,NRO_FAC,TIPODOC,COD_ARTI,DES_ARTI,CAN_ARTI,PRE_ARTI,P_IMPUESTO,B_IMPUESTO,B_DESC,P_DESC,PVP_BRUTO,PVP_NETO,CONTROL,TIPO_DIVI,TASA_CAMB) Values ('" & .Fields("NRO_NOTA").Value & "', '" & TextoSQL(.Fields("COD_SUC").Value) & "', '" & .Fields("NRO_FAC").Value & "', '" & TextoSQL(.Fields("TIPODOC").Value) & "', '" & TextoSQL(.Fields("COD_ARTI").Value) & "', '" & TextoSQL(xDesPro) & "', '" & .Fields("CAN_ARTI").Value & "', '" & .Fields("PRE_ARTI").Value & "', '" & .Fields("P_IMPUESTO").Value & "', '" & .Fields("B_IMPUESTO").Value & "', '" & .Fields("B_DESC").Value & "', '" & .Fields("P_DESC").Value & "', '" & .Fields("PVP_BRUTO").Value & "', '" & .Fields("PVP_NETO").Value & "', '" & .Fields("CONTROL").Value & "', '" & TextoSQL(.Fields("TIPO_DIVI").Value) & "', '" & .Fields("TASA_CAMB").Value & "')")

                    .MoveNext()
                End While

                .Close()
            End With

        Catch ex As Exception
            ' Closes whichever recordset the failure left open so Rs and Rx can be reopened on the
            ' next run; rows inserted before the failure stay in NcDetalle.
            MessageBox.Show(ex.Message)
            If Rx.State = ADODB.ObjectStateEnum.adStateOpen Then Rx.Close()
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try

    End Sub

End Class
