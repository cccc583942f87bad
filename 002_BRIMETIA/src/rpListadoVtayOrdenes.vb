' Shows a report of all sales rows, regardless of user. On load the form opens an OLE DB
' connection, and Mostrar loads every row of Cab_Arti and VENTAPRO into dsListadoVentas.
' ReportViewer1 is then refreshed to render those tables. The connection is closed once loading
' ends, and Escape closes the form.
Imports System.Data.OleDb

Public Class rpListadoVtayOrdenes

    Dim CnOleDB As OleDbConnection

    Private Sub rpListadoVtayOrdenes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoVtayOrdenes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection

            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" + Globalvariables.NomServer + "\" + Globalvariables.cInstanciaSQL + ";uid=" + Globalvariables.cUserConexion & ";pwd=" + Globalvariables.cUserPassword + ";database=RALLELIA"
            CnOleDB.Open()

            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Sub Mostrar()
        Try
            Dim sSQL As String
            sSQL = Nothing
            ' There is no WHERE clause, so every row of the table is loaded, not only the current
            ' user's.
            sSQL = "SELECT *FROM Cab_Arti"

            Dim dA1 As OleDbDataAdapter = New OleDbDataAdapter(sSQL, CnOleDB)
            dsListadoVentas.Cab_Arti.Clear()

            dA1.Fill(dsListadoVentas, "Cab_Arti")

            Dim sSQL2 As String
            sSQL2 = Nothing
            sSQL2 = "SELECT *FROM VENTAPRO"

            Dim dA2 As OleDbDataAdapter = New OleDbDataAdapter(sSQL2, CnOleDB)
            ' Emptied before each fill so that a repeated call replaces the rows instead of adding
            ' to them.
            dsListadoVentas.VENTAPRO.Clear()

            dA2.Fill(dsListadoVentas, "VENTAPRO")

            ' The refresh comes after both fills so the report reads complete tables.
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
