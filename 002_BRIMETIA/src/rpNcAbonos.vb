' Shows a report in ReportViewer1 for one note, using values already placed in the form's text
' boxes. On load it runs ConectADO, opens an OLE DB connection to the RALLELIA database and calls
' Mostrar. Mostrar reads the branch's page layout from CONFIGFISCAL through the shared recordset
' Rs on Cn. It then fills six tables of dsNcAbonos and applies margins, orientation and paper size
' before rendering. Pressing Escape closes the form.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

Public Class rpNcAbonos

    ''' <summary>
    ''' Used by the six data adapters; Load opens it before Mostrar and closes it in its Finally
    ''' block.
    ''' </summary>
    Dim CnOleDB As OleDbConnection

    ''' <summary>
    ''' These layout values stay at 0 or Nothing when CONFIGFISCAL has no row for the branch, giving
    ''' zero margins and leaving paper and orientation unchanged.
    ''' </summary>
    Dim xMargTop As Integer = 0
    Dim xMargBot As Integer = 0
    Dim xMargLef As Integer = 0
    Dim xMargRig As Integer = 0
    Dim xTpoPape As String = Nothing
    Dim xForPape As String = Nothing
    'Para permitir Salir con Escape
    Private Sub rpNcAbonos_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub

    Private Sub rpNcAbonos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs first because Mostrar reads CONFIGFISCAL through Rs and Cn rather than through
        ' CnOleDB.
        ConectADO()
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" &
                   NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion &
                   ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' State is checked because Open or Mostrar may have thrown before the connection was
            ' ever opened.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub
    Public Sub Mostrar()
        Try

            With Rs
                ' Single quotes in the branch code are doubled so the value stays inside the SQL
                ' literal.
                .Open("SELECT *FROM CONFIGFISCAL WHERE COD_SUC = '" & Replace(CStr(innCod_Suc), "'", "''") & "'", Cn)
                If Not .EOF Then
                    xMargTop = .Fields("MARGEN_SUPA").Value
                    xMargBot = .Fields("MARGEN_INFA").Value
                    xMargLef = .Fields("MARGEN_IZQA").Value
                    xMargRig = .Fields("MARGEN_DERA").Value
                    xTpoPape = .Fields("TIPO_PAPELA").Value
                    xForPape = .Fields("FORMA_PAPELA").Value
                End If
                .Close()
            End With

            Dim strSql1 As String = Nothing
            strSql1 = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim daSql1 As New OleDbDataAdapter(strSql1, CnOleDB)
            ' OLE DB parameters are positional, so the "?" name is ignored and only the order of
            ' added values matters.
            daSql1.SelectCommand.Parameters.AddWithValue("?", txtCodSuc.Text)
            ' Each table is cleared before its Fill so that calling Mostrar again replaces rows
            ' instead of adding to them.
            dsNcAbonos.CONTROL.Clear()
            daSql1.Fill(dsNcAbonos, "CONTROL")

            Dim strSql2 As String = Nothing
            strSql2 = "SELECT  *FROM DATOCLIE WHERE CED_CLIE = ?"
            Dim daSql2 As New OleDbDataAdapter(strSql2, CnOleDB)
            daSql2.SelectCommand.Parameters.AddWithValue("?", txtCedula.Text)
            dsNcAbonos.DATOCLIE.Clear()
            daSql2.Fill(dsNcAbonos, "DATOCLIE")

            Dim strSql3 As String = Nothing
            strSql3 = "SELECT *FROM EMPL WHERE COD_EMP = ?"
            Dim daSql3 As New OleDbDataAdapter(strSql3, CnOleDB)
            daSql3.SelectCommand.Parameters.AddWithValue("?", txtEmpleado.Text)
            dsNcAbonos.EMPL.Clear()
            daSql3.Fill(dsNcAbonos, "EMPL")

            Dim strSql4 As String = Nothing
            strSql4 = "SELECT *FROM SUNOC WHERE NRO_NOTA = ?"
            Dim daSql4 As New OleDbDataAdapter(strSql4, CnOleDB)
            daSql4.SelectCommand.Parameters.AddWithValue("?", txtNota.Text)
            dsNcAbonos.SUNOC.Clear()
            daSql4.Fill(dsNcAbonos, "SUNOC")

            Dim strSql5 As String = Nothing
            strSql5 = "SELECT *FROM SIMOTIVO WHERE COD_MOTIVO = ?"
            Dim daSql5 As New OleDbDataAdapter(strSql5, CnOleDB)
            daSql5.SelectCommand.Parameters.AddWithValue("?", txtMotivo.Text)
            dsNcAbonos.SIMOTIVO.Clear()
            daSql5.Fill(dsNcAbonos, "SIMOTIVO")

            Dim strSql6 As String = Nothing
            strSql6 = "SELECT *FROM SUMON WHERE CODIGO = ?"
            Dim daSql6 As New OleDbDataAdapter(strSql6, CnOleDB)
            daSql6.SelectCommand.Parameters.AddWithValue("?", txtCodMoneda.Text)
            dsNcAbonos.SUMON.Clear()
            daSql6.Fill(dsNcAbonos, "SUMON")

            ' Margins and PaperSize are in hundredths of an inch, so a stored margin of 50 means
            ' half an inch.
            Dim objPrintSettings As New System.Drawing.Printing.PageSettings
            With objPrintSettings
                .Margins.Top = xMargTop
                .Margins.Bottom = xMargBot
                .Margins.Left = xMargLef
                .Margins.Right = xMargRig
                ' Any value other than "V" or "H" keeps the default orientation.
                If xForPape = "V" Then
                    .Landscape = False
                ElseIf xForPape = "H" Then
                    .Landscape = True
                End If
                If xTpoPape = "Carta" Then
                    ' 850 x 1100 hundredths is 8.5 x 11 inches.
                    .PaperSize = New System.Drawing.Printing.PaperSize("Letter", 850, 1100)
                ElseIf xTpoPape = "Oficio" Then
                    ' 850 x 1400 hundredths is 8.5 x 14 inches.
                    .PaperSize = New System.Drawing.Printing.PaperSize("Job", 850, 1400)
                End If
            End With

            With ReportViewer1
                ' The settings are applied before RefreshReport so the render uses them.
                .SetPageSettings(objPrintSettings)
                .RefreshReport()
            End With

        Catch ex As Exception
            ' Err.Description holds the message of the exception just caught.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Public Sub SalirReporte()
        Me.Close()
    End Sub
End Class
