' Shows a report of the current user's sales rows. On load the form opens an OLE DB connection,
' and Mostrar fills the dsListadoVentas tables Cab_Arti and VENTAPRO with rows whose COD_USU
' equals Globalvariables.innCod_Usu. ReportViewer1 is then refreshed to render those tables. The
' connection is closed once loading ends, and Escape closes the form.
Imports System.Data.OleDb

Public Class rpListadoVentaPro

    ''' <summary>
    ''' Assigned in Load before Mostrar is called, since Mostrar uses it as it stands.
    ''' </summary>
    Dim CnOleDB As OleDbConnection

    Private Sub rpListadoVentaPro_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoVentaPro_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection

            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" + Globalvariables.NomServer + "\" + Globalvariables.cInstanciaSQL + ";uid=" + Globalvariables.cUserConexion & ";pwd=" + Globalvariables.cUserPassword + ";database=RALLELIA"
            CnOleDB.Open()

            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Runs on success or failure; the filled dataset keeps the rows after the connection
            ' closes.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Sub Mostrar()
        Try
            Dim sSQL As String
            sSQL = Nothing
            sSQL = "SELECT *FROM Cab_Arti WHERE COD_USU = ?"

            Dim dA1 As OleDbDataAdapter = New OleDbDataAdapter(sSQL, CnOleDB)
            ' OLE DB binds "?" placeholders by position, and appending an empty string passes the
            ' user code as text.
            dA1.SelectCommand.Parameters.AddWithValue("?", Globalvariables.innCod_Usu & "")
            ' Cleared first so rows left from an earlier fill do not pile up alongside the new
            ' ones.
            dsListadoVentas.Cab_Arti.Clear()

            dA1.Fill(dsListadoVentas, "Cab_Arti")

            Dim sSQL2 As String
            sSQL2 = Nothing
            sSQL2 = "SELECT *FROM VENTAPRO WHERE COD_USU = ?"

            Dim dA2 As OleDbDataAdapter = New OleDbDataAdapter(sSQL2, CnOleDB)
            dA2.SelectCommand.Parameters.AddWithValue("?", Globalvariables.innCod_Usu & "")
            dsListadoVentas.VENTAPRO.Clear()

            dA2.Fill(dsListadoVentas, "VENTAPRO")

            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
