' Prints a delivery-note report for one work order through ReportViewer1, filling the report's
' typed dataset from a SQL Server database. On load the form opens an OLE DB connection and calls
' Mostrar. Mostrar first runs bdTemporal, which rebuilds two scratch tables: Totaliza with the
' on-screen totals and VEHICULO with the order's insurer and vehicle details. bdTemporal also
' reads page margins and paper settings into the form's fields. Mostrar then fills each dataset
' table with a query keyed on the form's text boxes and applies the stored page layout before
' refreshing the viewer. Totaliza is dropped when the form closes, while VEHICULO is only emptied
' on the next run.
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Public Class rpNotaEntrega

    ''' <summary>
    ''' Opened in Load only around the call to Mostrar and closed afterwards; the data adapters in
    ''' Mostrar read the report tables through it.
    ''' </summary>
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Page layout read by bdTemporal from the branch's CONFIGFISCAL row and applied in Mostrar; a
    ''' null column leaves the field at its previous value, which is 0 or Nothing on the first run.
    ''' </summary>
    Dim xMargTop As Integer = 0
    Dim xMargBot As Integer = 0
    Dim xMargLef As Integer = 0
    Dim xMargRig As Integer = 0
    Dim xTpoPape As String = Nothing
    Dim xForPape As String = Nothing
    Dim xItemsFa As Integer

    ''' <summary>
    ''' Drops the scratch Totaliza table so the next opening of the report can create it again; any
    ''' failure, such as the table not existing, is ignored.
    ''' </summary>
    Private Sub rpNotaEntrega_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            Cn.Execute("DROP TABLE Totaliza")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub rpNotaEntrega_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpNotaEntrega_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Try
            CnOleDB = New OleDbConnection
            ' Server, instance and login come from values held outside this class; only the
            ' database name is fixed here.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;" & "driver={SQL Server};" & "server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"

            CnOleDB.Open()

            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Runs whether Mostrar succeeded or not, so the connection is closed once loading
            ' ends.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Turns a field or text value into text for a quoted SQL literal: Nothing and DBNull become an
    ''' empty string and each single quote is doubled, so it's becomes it''s.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As Object) As String
        If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
        Return Replace(CStr(valor), "'", "''")
    End Function

    Public Sub Mostrar()
        ' Must run first: it creates and fills Totaliza and VEHICULO and loads the margin and
        ' paper fields that the code below reads.
        bdTemporal()
        Try
            Dim CONTROL As String = Nothing
            CONTROL = "SELECT *FROM CONTROL WHERE COD_SUC = '" & SqlTexto(txtCodSuc.Text) & "'"
            Dim odCONTROL As New OleDbDataAdapter(CONTROL, CnOleDB)
            ' Each dataset table is cleared before Fill so rows from an earlier run are not kept
            ' alongside the new ones; the same pattern repeats for every table below.
            dsFacturaSerieOT.CONTROL.Clear()
            odCONTROL.Fill(dsFacturaSerieOT, "CONTROL")


            Dim DATOCLIE As String = Nothing
            DATOCLIE = "SELECT  *FROM DATOCLIE WHERE CED_CLIE = '" & SqlTexto(txtCedula.Text) & "'"
            Dim odDATOCLIE As New OleDbDataAdapter(DATOCLIE, CnOleDB)
            dsFacturaSerieOT.DATOCLIE.Clear()
            odDATOCLIE.Fill(dsFacturaSerieOT, "DATOCLIE")

            Dim EMPL As String = Nothing
            EMPL = "SELECT *FROM EMPL WHERE COD_EMP = '" & SqlTexto(txtEmpleado.Text) & "'"
            Dim odEMPL As New OleDbDataAdapter(EMPL, CnOleDB)
            dsFacturaSerieOT.EMPL.Clear()
            odEMPL.Fill(dsFacturaSerieOT, "EMPL")

            Dim SUORD As String = Nothing
            SUORD = "SELECT *FROM SUORD WHERE NRO_ORDEN = '" & SqlTexto(txtOrden.Text) & "'"
            Dim odSUORD As New OleDbDataAdapter(SUORD, CnOleDB)
            dsFacturaSerieOT.SUORD.Clear()
            odSUORD.Fill(dsFacturaSerieOT, "SUORD")

            Dim SUORD_1 As String = Nothing
            SUORD_1 = "SELECT *FROM SUORD_1 WHERE NRO_ORDEN = '" & SqlTexto(txtOrden.Text) & "'"
            Dim odSUORD_1 As New OleDbDataAdapter(SUORD_1, CnOleDB)
            dsFacturaSerieOT.SUORD_1.Clear()
            odSUORD_1.Fill(dsFacturaSerieOT, "SUORD_1")

            Dim PAGOS As String = Nothing
            ' Payments match on sale type, on the order number used as document number, and on the
            ' payment date exactly as typed in txtFecPago.
            PAGOS = "SELECT *FROM PAGOS WHERE TIPO_VENTA = '" & SqlTexto(txtTpoVta.Text) & "' and NRO_DOCU = '" & SqlTexto(txtOrden.Text) & "' and FEC_PAGO = '" & SqlTexto(txtFecPago.Text) & "'"
            Dim odPAGOS As New OleDbDataAdapter(PAGOS, CnOleDB)
            dsFacturaSerieOT.PAGOS.Clear()
            odPAGOS.Fill(dsFacturaSerieOT, "PAGOS")

            Dim SUMON As String = Nothing
            SUMON = "SELECT *FROM SUMON WHERE CODIGO = '" & SqlTexto(txtCodMoneda.Text) & "'"
            Dim odSUMON As New OleDbDataAdapter(SUMON, CnOleDB)
            dsFacturaSerieOT.SUMON.Clear()
            odSUMON.Fill(dsFacturaSerieOT, "SUMON")


            Dim IVA As String = Nothing
            IVA = "SELECT *FROM IVA WHERE TIPO = '" & SqlTexto(txtTpo_Imp.Text) & "'"
            Dim odIVA As New OleDbDataAdapter(IVA, CnOleDB)
            dsFacturaSerieOT.IVA.Clear()
            odIVA.Fill(dsFacturaSerieOT, "IVA")


            Dim Totaliza As String = Nothing
            ' Reads back the row bdTemporal just inserted, matched on the order number.
            Totaliza = "SELECT *FROM Totaliza WHERE DOCUMENTO = '" & SqlTexto(txtOrden.Text) & "'"
            Dim odTotaliza As New OleDbDataAdapter(Totaliza, CnOleDB)
            dsFacturaSerieOT.Totaliza.Clear()
            odTotaliza.Fill(dsFacturaSerieOT, "Totaliza")


            Dim CONFIGFISCAL As String = Nothing
            ' Loads every configuration row, not only the current branch's row as the lookup in
            ' bdTemporal does.
            CONFIGFISCAL = "SELECT *FROM CONFIGFISCAL"
            Dim odCONFIGFISCAL As New OleDbDataAdapter(CONFIGFISCAL, CnOleDB)
            dsFacturaSerieOT.CONFIGFISCAL.Clear()
            odCONFIGFISCAL.Fill(dsFacturaSerieOT, "CONFIGFISCAL")

            Dim VEHICULO As String = Nothing
            ' Left unfiltered because bdTemporal empties VEHICULO and inserts at most one row, for
            ' the current order.
            VEHICULO = "SELECT *FROM VEHICULO"
            Dim odVEHICULO As New OleDbDataAdapter(VEHICULO, CnOleDB)
            dsFacturaSerieOT.VEHICULO.Clear()
            odVEHICULO.Fill(dsFacturaSerieOT, "VEHICULO")

            Dim iPageSetup As New Printing.PageSettings
            With iPageSetup
                ' Margins are in hundredths of an inch, so a stored 50 gives a half-inch margin.
                .Margins.Top = xMargTop
                .Margins.Bottom = xMargBot
                .Margins.Left = xMargLef
                .Margins.Right = xMargRig
                ' Any value other than V or H leaves the default orientation of PageSettings.
                If xForPape = "V" Then
                    .Landscape = False
                ElseIf xForPape = "H" Then
                    .Landscape = True
                End If
                ' PaperSize takes hundredths of an inch, so 850 by 1100 is 8.5 by 11 inches and
                ' 850 by 1400 is 8.5 by 14; any other paper type keeps the default size.
                If xTpoPape = "Carta" Then
                    .PaperSize = New Printing.PaperSize("Letter", 850, 1100)
                ElseIf xTpoPape = "Oficio" Then
                    .PaperSize = New Printing.PaperSize("Job", 850, 1400)
                End If
            End With

            With ReportViewer1
                .SetPageSettings(iPageSetup)
                .RefreshReport()
            End With
        Catch ex As Exception
            ' An error in any query stops the remaining fills and the viewer refresh after this
            ' message is shown.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Public Sub SalirReporte()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Prepares the data Mostrar reads: it fills the page layout fields, replaces the contents of
    ''' Totaliza with one totals row, and replaces VEHICULO with at most one vehicle row for the
    ''' current order.
    ''' </summary>
    Public Sub bdTemporal()

        Try

            'Crear tabla Temporal
            Cn.Execute("CREATE TABLE Totaliza " _
                      & "(DOCUMENTO float null," _
                      & "CLAVE VARCHAR(6)   NULL," _
                      & "EXENTO float   NULL," _
                      & "GRAVABLE float   NULL," _
                      & "DESCUENTO float  NULL," _
                      & "IMPUESTO float  NULL," _
                      & "Total float NULL" _
                      & ")")

        Catch ex As Exception
            ' If Totaliza already exists, for example when Mostrar runs again before the form
            ' closes, the CREATE fails and this message is shown, but the work below still runs
            ' against the existing table.
            MessageBox.Show(ex.Message)
        End Try

        Try

            ' innCod_Suc selects the branch here, while Mostrar filters CONTROL by txtCodSuc; only
            ' the first matching row is read.
            Rs.Open("SELECT *FROM CONFIGFISCAL WHERE COD_SUC = '" & SqlTexto(innCod_Suc) & "'", Cn)

            If Not Rs.EOF Then

                If Not IsDBNull(Rs!MARGEN_SUPN.Value) Then xMargTop = Rs!MARGEN_SUPN.Value
                If Not IsDBNull(Rs!MARGEN_INFN.Value) Then xMargBot = Rs!MARGEN_INFN.Value
                If Not IsDBNull(Rs!MARGEN_IZQN.Value) Then xMargLef = Rs!MARGEN_IZQN.Value
                If Not IsDBNull(Rs!MARGEN_DERN.Value) Then xMargRig = Rs!MARGEN_DERN.Value
                If Not IsDBNull(Rs!TIPO_PAPELN.Value) Then xTpoPape = Rs!TIPO_PAPELN.Value
                If Not IsDBNull(Rs!FORMA_PAPELN.Value) Then xForPape = Rs!FORMA_PAPELN.Value

            End If

            Rs.Close()

            Dim Tal As String = Nothing

            ' CLAVE gets Taller when sTaller is x; otherwise Tal stays Nothing, which concatenates
            ' as an empty string, so CLAVE is stored as ''.
            If sTaller = "x" Then
                Tal = "Taller"

            End If

            ' Emptying first keeps exactly one row in Totaliza for the report.
            Cn.Execute("DELETE FROM Totaliza")

            Cn.Execute("Insert Into Totaliza(DOCUMENTO,EXENTO,GRAVABLE,DESCUENTO,IMPUESTO,Total, CLAVE) Values ('" & Convert.ToDouble(txtOrden.Text) & "','" & Convert.ToDouble(txtExen.Text) & "','" & Convert.ToDouble(txtGrab.Text) & "','" & Convert.ToDouble(txtDscto.Text) & "','" & Convert.ToDouble(txtImpu.Text) & "','" & Convert.ToDouble(txtTotal.Text) & "', '" & Tal & "')")

            Try
                ' A failure to create VEHICULO, such as when it already exists, is ignored without
                ' a message, unlike Totaliza above.
                Cn.Execute("CREATE TABLE VEHICULO " _
                & "(NRO_ORDEN float null," _
                & "COD_SEG VARCHAR(5) NULL," _
                & "NOM_SEG VARCHAR(50)  NULL," _
                & "BENEFICIARIO VARCHAR(100) NULL," _
                & "POLIZA VARCHAR(50)  NULL," _
                & "SINIESTRO VARCHAR(50)  NULL," _
                & "PLACA VARCHAR(15)  NULL," _
                & "SERIAL VARCHAR(50)  NULL," _
                & "MODELO VARCHAR(50) NULL," _
                & "MARCA VARCHAR(50)  NULL," _
                & "COLOR VARCHAR(50)  NULL," _
                & "KMH VARCHAR(30)  NULL," _
                & "AÑO VARCHAR(5)  NULL," _
                & "INFORME VARCHAR(MAX) NULL" _
                & ")")

            Catch ex As Exception

            End Try

            Try

                Cn.Execute("DELETE FROM VEHICULO")

                Dim nomseg As String = Nothing
                Dim cedseg As String = Nothing
                Dim info As String = Nothing
                Dim SERIAL As String = Nothing
                Dim MODELO As String = Nothing
                Dim MARCA As String = Nothing
                Dim COLOR As String = Nothing
                Dim KMH As String = Nothing
                Dim ANIO As String = Nothing

                ' Only the first insurance row for the order is used; without one, no VEHICULO row
                ' is written.
                Rs.Open("SELECT *FROM SUASEG WHERE NRO_ORDEN = '" & SqlTexto(txtOrden.Text) & "'", Cn)
                If Not Rs.EOF Then
                    If Not IsDBNull(Rs!COD_SEG.Value) Then
                        ' nomseg holds the insurer code at first and is replaced by the name from
                        ' SUSEG when one is found; cedseg holds the plate used to look up the
                        ' vehicle.
                        nomseg = Rs!COD_SEG.Value
                    End If

                    If Not IsDBNull(Rs!PLACA.Value) Then
                        cedseg = Rs!PLACA.Value
                    End If
                    If Not IsDBNull(Rs!INFORME.Value) Then
                        info = Rs!INFORME.Value
                    End If

                    Rc.Open("SELECT *FROM SUSEG WHERE COD_SEG = '" & SqlTexto(nomseg) & "'", Cn)
                    If Not Rc.EOF AndAlso Not IsDBNull(Rc!NOM_SEG.Value) Then
                        nomseg = Rc!NOM_SEG.Value
                    End If
                    Rc.Close()

                    ' Vehicle details stay Nothing, and are stored as empty strings, when the
                    ' plate is not found in SUVEHI.
                    Rc.Open("SELECT *FROM SUVEHI WHERE PLACA = '" & SqlTexto(cedseg) & "'", Cn)
                    If Not Rc.EOF Then

                        If Not IsDBNull(Rc!SERIAL.Value) Then
                            SERIAL = Rc!SERIAL.Value
                        End If
                        If Not IsDBNull(Rc!MODELO.Value) Then
                            MODELO = Rc!MODELO.Value
                        End If
                        If Not IsDBNull(Rc!MARCA.Value) Then
                            MARCA = Rc!MARCA.Value
                        End If
                        If Not IsDBNull(Rc!COLOR.Value) Then
                            COLOR = Rc!COLOR.Value
                        End If
                        If Not IsDBNull(Rc!KMH.Value) Then
                            KMH = Rc!KMH.Value
                        End If
                        If Not IsDBNull(Rc!AÑO.Value) Then
                            ANIO = Rc!AÑO.Value
                        End If

                    End If
                    Rc.Close()

                    ' Rs must still be open here because COD_SEG, BENEFICIARIO, POLIZA and
                    ' SINIESTRO are read straight from it; it is closed only after the insert.
                    Cn.Execute("Insert Into VEHICULO(NRO_ORDEN,COD_SEG,NOM_SEG,BENEFICIARIO,POLIZA,SINIESTRO,PLACA,SERIAL,MODELO,MARCA,COLOR,KMH,AÑO,INFORME) Values ('" & SqlTexto(txtOrden.Text) _
                                & "','" & SqlTexto(Rs!COD_SEG.Value) & "','" & SqlTexto(nomseg) & "','" & SqlTexto(Rs!BENEFICIARIO.Value) & "','" & SqlTexto(Rs!POLIZA.Value) _
                                & "','" & SqlTexto(Rs!SINIESTRO.Value) & "','" & SqlTexto(cedseg) & "','" & SqlTexto(SERIAL) _
                                & "','" & SqlTexto(MODELO) & "','" & SqlTexto(MARCA) & "','" & SqlTexto(COLOR) & "','" & SqlTexto(KMH) _
                                & "','" & SqlTexto(ANIO) & "','" & SqlTexto(info) & "')")

                End If
                Rs.Close()

            Catch ex As Exception
                ' Closes whichever of the two is still open, leaving both closed as on the normal
                ' path, then shows the message without writing a vehicle row.
                If Rc.State <> ADODB.ObjectStateEnum.adStateClosed Then Rc.Close()
                If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
                MessageBox.Show(ex.Message)
            End Try

        Catch ex As Exception
            ' Reached when the CONFIGFISCAL lookup or the Totaliza insert fails, in which case the
            ' VEHICULO step is skipped.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
