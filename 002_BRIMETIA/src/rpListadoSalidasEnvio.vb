' Runs the same load as the plain outgoing listing. On load it opens an OLE DB connection to
' RALLELIA, then Mostrar fills Cab_Ord, filtered by innCod_Usu, and all of AJUSTEM into
' dsListadoAjusteSalida before refreshing ReportViewer1. Escape closes the form.
Imports System.Data.OleDb
Imports System.Windows.Forms.Keys

Public Class rpListadoSalidasEnvio
    Dim CnOleDB As OleDbConnection
    Private Sub rpListadoSalidasEnvio_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Only Escape is acted on; other key releases fall through without effect.
        If e.KeyCode = Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoSalidasEnvio_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Closing here frees the connection on success and on failure; a later Mostrar call
            ' still works, since Fill reopens a closed connection and closes it afterwards.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub
    Public Sub Mostrar()
        Try
            'consulta de la tabla Cab_Ord
            Dim Consultaclientes As String = Nothing
            Consultaclientes = "SELECT *FROM Cab_Ord WHERE COD_USU = ?"
            Dim adaptadorCliente As New OleDbDataAdapter(Consultaclientes, CnOleDB)
            ' The ? marker is bound by position, not by the @COD_USU name; a null user code
            ' becomes an empty string.
            adaptadorCliente.SelectCommand.Parameters.AddWithValue("@COD_USU", If(innCod_Usu, ""))
            ' Clearing before Fill keeps a repeated call from stacking duplicate rows onto the
            ' previous load.
            dsListadoAjusteSalida.Cab_Ord.Clear()
            adaptadorCliente.Fill(dsListadoAjusteSalida, "Cab_Ord")
            'consulta de la tabla AJUSTEM
            Dim ConsultaVentas_Det As String = Nothing
            ConsultaVentas_Det = "SELECT *FROM AJUSTEM"
            Dim adaptadorVentas_Det As New OleDbDataAdapter(ConsultaVentas_Det, CnOleDB)
            dsListadoAjusteSalida.AJUSTEM.Clear()
            adaptadorVentas_Det.Fill(dsListadoAjusteSalida, "AJUSTEM")
            ' The report is refreshed only once both tables hold their new rows.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
