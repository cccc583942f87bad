' Loads the data for a supplier listing report when the form opens. The Load handler opens an OLE
' DB connection to the RALLELIA database on the configured SQL Server instance. Mostrar then fills
' dsListadoProveedor with the CONTROL rows for the current branch code and the PROVEEDO rows, and
' refreshes the viewer. Pressing Escape closes the form.
Imports System.Data.OleDb

Public Class rpListadoProveedor
    Dim CnOleDB As OleDb.OleDbConnection

    Private Sub rpListadoProveedor_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub

    Private Sub rpListadoProveedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection
            ' The server, instance and credentials come from values declared outside this class.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The connection is disposed as soon as Mostrar returns, so Mostrar must finish all
            ' its reads during this call.
            If CnOleDB IsNot Nothing Then CnOleDB.Dispose()
        End Try
    End Sub
    Sub Mostrar()
        Try
            Dim Consulta As String = Nothing
            'EMPRESAS
            Consulta = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim DaP As New OleDbDataAdapter(Consulta, CnOleDB)
            ' OLE DB binds ? by position, and concatenating with an empty string passes the branch
            ' code as text.
            DaP.SelectCommand.Parameters.AddWithValue("?", "" & innCod_Suc)
            ' Clearing before Fill keeps rows from an earlier load from being added twice.
            dsListadoProveedor.CONTROL.Clear()
            DaP.Fill(dsListadoProveedor, "CONTROL")
            'PROVEEDOR
            Dim cUsuario As String = Nothing
            ' Suppliers whose name contains super are left out of the listing, and no parameter is
            ' needed because the query has no ?.
            cUsuario = "SELECT *FROM PROVEEDO where NOT NOM_PROV LIKE '%super%'"
            Dim DaV As New OleDbDataAdapter(cUsuario, CnOleDB)
            dsListadoProveedor.PROVEEDO.Clear()
            DaV.Fill(dsListadoProveedor, "PROVEEDO")
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub SalirReporte()
        Me.Close()
    End Sub

End Class
