' Displays a report in ReportViewer1 that combines company, client, employee, order, payment,
' currency and fiscal data. Each lookup is keyed by the values already in the form's text boxes,
' and the results fill the typed dataset dsAbonos. On load, the form opens an OLE DB connection,
' calls Mostrar and closes the connection in Finally, so Mostrar runs while CnOleDB is open.
' Mostrar first reads the branch's margins, orientation and paper type from CONFIGFISCAL through
' Rs and Cn. It applies them to the viewer before refreshing. Escape closes the form.
Imports System.Math
Imports System.Data.OleDb

Public Class rpAbonos

    ''' <summary>
    ''' Opened in Load only for the duration of Mostrar, then closed in Finally.
    ''' </summary>
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Margins read from CONFIGFISCAL; they stay 0 when the branch has no row, and PageSettings
    ''' treats them as hundredths of an inch.
    ''' </summary>
    Dim xMargTop As Integer = 0
    Dim xMargBot As Integer = 0
    Dim xMargLef As Integer = 0
    Dim xMargRig As Integer = 0
    ''' <summary>
    ''' Paper type and orientation codes from CONFIGFISCAL; Nothing, or a value Mostrar does not
    ''' test, leaves the PageSettings default.
    ''' </summary>
    Dim xTpoPape As String = Nothing
    Dim xForPape As String = Nothing

    ''' <summary>
    ''' Escape closes the report through SalirReporte.
    ''' </summary>
    Private Sub rpAbonos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        'Si se presiona Ecape
        If e.KeyCode = Keys.Escape Then
            Call SalirReporte()
        End If
    End Sub

    Private Sub rpAbonos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ConectADO is called first; Mostrar reads CONFIGFISCAL through Rs and Cn, not through
        ' CnOleDB.
        Call ConectADO()

        Try
            CnOleDB = New OleDbConnection
            ' The server, instance and credentials come from globals; the database name is fixed.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Checking State avoids calling Close when Open itself failed.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Public Sub Mostrar()

        Try
            '////////////////////////////////////////////////////////////////////////////////////
            With Rs
                ' Single quotes in the branch code are doubled so the value stays inside the SQL
                ' literal; when no row matches, the x fields keep their previous values.
                .Open("SELECT *FROM CONFIGFISCAL WHERE COD_SUC = '" & Replace(CStr(Globalvariables.innCod_Suc), "'", "''") & "'", Cn)
                If Not .EOF Then
                    ' Values go straight into Integer and String fields, so a DBNull column
                    ' throws, lands in the Catch and skips the report refresh.
                    xMargTop = .Fields("MARGEN_SUPA").value
                    xMargBot = .Fields("MARGEN_INFA").value
                    xMargLef = .Fields("MARGEN_IZQA").value
                    xMargRig = .Fields("MARGEN_DERA").value
                    xTpoPape = .Fields("TIPO_PAPELA").value
                    xForPape = .Fields("FORMA_PAPELA").value
                End If
                .Close()
            End With
            '////////////////////////////////////////////////////////////////////////////////////
            '////////////////////////////////////////////////////////////////////////////////////
            Dim SQLTxT, xSQL1, xSQL2, xSQL3, xSQL4, xSQL5, xSQL6, xSQL7, xSQL8 As String
            '////////////////////////////////////////////////////////////////////////////////////
            'Datos de la empresa
            SQLTxT = Nothing
            ' Each block clears its DataTable before Fill so a repeated call replaces rows instead
            ' of appending them. OLE DB binds ? placeholders by position, so the parameter names
            ' are only labels.
            SQLTxT = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim daSQL1 As New OleDbDataAdapter(SQLTxT, CnOleDB)
            daSQL1.SelectCommand.Parameters.AddWithValue("@COD_SUC", txtCodSuc.Text)
            dsAbonos.Tables("CONTROL").Clear()
            daSQL1.Fill(dsAbonos, "CONTROL")
            '////////////////////////////////////////////////////////////////////////////////////
            'Datos del cliente
            SQLTxT = Nothing
            SQLTxT = "SELECT  *FROM DATOCLIE WHERE CED_CLIE = ?"
            Dim daSQL2 As New OleDbDataAdapter(SQLTxT, CnOleDB)
            daSQL2.SelectCommand.Parameters.AddWithValue("@CED_CLIE", txtCedula.Text)
            dsAbonos.Tables("DATOCLIE").Clear()
            daSQL2.Fill(dsAbonos, "DATOCLIE")
            '////////////////////////////////////////////////////////////////////////////////////
            'Datos del Empleado
            SQLTxT = Nothing
            SQLTxT = "SELECT *FROM EMPL WHERE COD_EMP = ?"
            Dim daSQL3 As New OleDbDataAdapter(SQLTxT, CnOleDB)
            daSQL3.SelectCommand.Parameters.AddWithValue("@COD_EMP", txtEmpleado.Text)
            dsAbonos.Tables("EMPL").Clear()
            daSQL3.Fill(dsAbonos, "EMPL")
            '////////////////////////////////////////////////////////////////////////////////////
            'Datos de la orden
            SQLTxT = Nothing
            SQLTxT = "SELECT *FROM SUORD WHERE NRO_ORDEN = ?"
            Dim daSQL4 As New OleDbDataAdapter(SQLTxT, CnOleDB)
            daSQL4.SelectCommand.Parameters.AddWithValue("@NRO_ORDEN", txtOrden.Text)
            dsAbonos.Tables("SUORD").Clear()
            daSQL4.Fill(dsAbonos, "SUORD")
            '////////////////////////////////////////////////////////////////////////////////////
            'Datos de los Pagos
            SQLTxT = Nothing
            ' Parameters must be added in placeholder order: sale type, order number, payment
            ' date. The date is passed as the text box string, so matching depends on the server
            ' converting it.
            SQLTxT = "SELECT *FROM PAGOS WHERE TIPO_VENTA = ? and NRO_DOCU = ? and FEC_PAGO = ?"
            Dim daSQL5 As New OleDbDataAdapter(SQLTxT, CnOleDB)
            daSQL5.SelectCommand.Parameters.AddWithValue("@TIPO_VENTA", txtTpoVta.Text)
            daSQL5.SelectCommand.Parameters.AddWithValue("@NRO_DOCU", txtOrden.Text)
            daSQL5.SelectCommand.Parameters.AddWithValue("@FEC_PAGO", txtFecPago.Text)
            dsAbonos.Tables("PAGOS").Clear()
            daSQL5.Fill(dsAbonos, "PAGOS")
            '////////////////////////////////////////////////////////////////////////////////////
            'Datos de la moneda
            SQLTxT = Nothing
            SQLTxT = "SELECT *FROM SUMON WHERE CODIGO = ?"
            Dim daSQL6 As New OleDbDataAdapter(SQLTxT, CnOleDB)
            daSQL6.SelectCommand.Parameters.AddWithValue("@CODIGO", txtCodMoneda.Text)
            dsAbonos.Tables("SUMON").Clear()
            daSQL6.Fill(dsAbonos, "SUMON")
            '////////////////////////////////////////////////////////////////////////////////////
            'Datos de la orden
            SQLTxT = Nothing
            ' SUORD_1 is filtered by the same order number as SUORD.
            SQLTxT = "SELECT *FROM SUORD_1 WHERE NRO_ORDEN = ?"
            Dim daSQL7 As New OleDbDataAdapter(SQLTxT, CnOleDB)
            daSQL7.SelectCommand.Parameters.AddWithValue("@NRO_ORDEN", txtOrden.Text)
            dsAbonos.Tables("SUORD_1").Clear()
            daSQL7.Fill(dsAbonos, "SUORD_1")
            '////////////////////////////////////////////////////////////////////////////////////
            'Configuración fiscal
            SQLTxT = Nothing
            ' Unlike the first query, this loads every CONFIGFISCAL row, not only the current
            ' branch's.
            SQLTxT = "SELECT *FROM CONFIGFISCAL"
            Dim daSQL8 As New OleDbDataAdapter(SQLTxT, CnOleDB)
            dsAbonos.Tables("CONFIGFISCAL").Clear()
            daSQL8.Fill(dsAbonos, "CONFIGFISCAL")
            '////////////////////////////////////////////////////////////////////////////////////
            Dim pst As New System.Drawing.Printing.PageSettings
            With pst
                .Margins.Top = xMargTop
                .Margins.Bottom = xMargBot
                .Margins.Left = xMargLef
                .Margins.Right = xMargRig
                ' V gives portrait and H landscape; any other code leaves the orientation
                ' unchanged.
                If xForPape = "V" Then
                    .Landscape = False
                ElseIf xForPape = "H" Then
                    .Landscape = True
                End If
                ' Sizes are in hundredths of an inch: 850 x 1100 is 8.5 x 11 in, and 850 x 1400 is
                ' 8.5 x 14 in.
                If xTpoPape = "Carta" Then
                    .PaperSize = New System.Drawing.Printing.PaperSize("Letter", 850, 1100)
                ElseIf xTpoPape = "Oficio" Then
                    .PaperSize = New System.Drawing.Printing.PaperSize("Job", 850, 1400)
                End If
            End With

            With Me.ReportViewer1
                ' Settings are applied before RefreshReport so the refreshed pages are rendered
                ' with them.
                .SetPageSettings(pst)
                .RefreshReport()
            End With

        Catch ex As Exception
            ' A failure in any query or in the page setup shows its message, and the viewer is not
            ' refreshed.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Public Sub SalirReporte()
        Me.Close()
    End Sub

End Class
