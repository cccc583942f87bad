' Shows a report of orders and adjustments. On load it opens an OLE DB connection to the RALLELIA
' database from shared server and login settings, then calls Mostrar. Mostrar fills the Cab_Ord
' and AJUSTEM tables of dsListadoAjusteSalida and refreshes ReportViewer1 so the report renders
' from that data. Cab_Ord rows are limited to the user code in innCod_Usu, while AJUSTEM is read
' in full.
Imports System.Data.OleDb
Imports System.Windows.Forms.Keys

Public Class rpListadoSalidas
    Dim CnOleDB As OleDbConnection
    Private Sub rpListadoSalidas_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Escape is the only key handled here; any other key release does nothing.
        If e.KeyCode = Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoSalidas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The Finally closes the connection whether loading worked or not, yet Mostrar can
            ' still be called later, because Fill opens a closed connection itself and closes it
            ' again.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub
    Public Sub Mostrar()
        Try
            'consulta de la tabla Cab_Ord
            Dim Consultaclientes As String = Nothing
            Consultaclientes = "SELECT *FROM Cab_Ord WHERE COD_USU = ?"
            Dim adaptadorCliente As New OleDbDataAdapter(Consultaclientes, CnOleDB)
            ' OLE DB binds the ? placeholder by position, so the parameter name is not matched; a
            ' null innCod_Usu is sent as an empty string.
            adaptadorCliente.SelectCommand.Parameters.AddWithValue("@COD_USU", If(innCod_Usu, ""))
            ' Fill adds to rows already present, so clearing first stops repeated calls from
            ' duplicating them.
            dsListadoAjusteSalida.Cab_Ord.Clear()
            adaptadorCliente.Fill(dsListadoAjusteSalida, "Cab_Ord")
            'consulta de la tabla AJUSTEM
            Dim ConsultaVentas_Det As String = Nothing
            ConsultaVentas_Det = "SELECT *FROM AJUSTEM"
            Dim adaptadorVentas_Det As New OleDbDataAdapter(ConsultaVentas_Det, CnOleDB)
            dsListadoAjusteSalida.AJUSTEM.Clear()
            adaptadorVentas_Det.Fill(dsListadoAjusteSalida, "AJUSTEM")
            ' The refresh comes after both fills so the report reads complete data.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
