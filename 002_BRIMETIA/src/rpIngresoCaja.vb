' Shows a cash receipt report. On load it opens an OLE DB connection to the RALLELIA database, and
' Mostrar reads every row of cab_ord1 and PAGTE1 into dsIngresoCaja with no filter. The viewer
' refreshes once both tables are filled, and the connection is closed in Finally whether or not
' loading failed.
Imports System.Data.OleDb
Public Class rpIngresoCaja
    Dim CnOleDB As OleDb.OleDbConnection

    Private Sub rpIngresoCaja_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub

    Private Sub rpIngresoCaja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;" & _
                                         "driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try

    End Sub

    Sub Mostrar()
        Try
            Dim strSql As String

            strSql = Nothing
            strSql = "SELECT *FROM cab_ord1"
            Dim DataAdapter As New OleDbDataAdapter(strSql, CnOleDB)
            ' Clearing first stops rows from an earlier fill from staying in the table next to the
            ' new ones.
            dsIngresoCaja.Cab_Ord1.Clear()
            DataAdapter.Fill(dsIngresoCaja, "cab_ord1")

            strSql = Nothing
            strSql = "SELECT *FROM PAGTE1"
            Dim DataAdapter1 As New OleDbDataAdapter(strSql, CnOleDB)
            dsIngresoCaja.PAGTE1.Clear()
            DataAdapter1.Fill(dsIngresoCaja, "PAGTE1")

            ' The refresh comes after both fills so the report reads both tables complete.
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
