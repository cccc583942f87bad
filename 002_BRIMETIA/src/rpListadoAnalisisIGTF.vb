' Loads the data for the IGTF analysis report viewer. The load handler opens an OLE DB connection.
' Mostrar fills dsListadoVentas with the current user's Cab_Arti rows and all pagte1 rows, then
' refreshes the viewer. The connection is closed in Finally, and Escape closes the form.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms


Public Class rpListadoAnalisisIGTF
    Dim CnOleDB As OleDbConnection

    Private Sub rpListadoAnalisisIGTF_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoAnalisisIGTF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};" & "server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()

            Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The connection is closed only when it is open; errors raised inside Mostrar are
            ' shown there and never reach this handler's Catch.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub


    Sub Mostrar()
        Try
            'Cab_Arti
            Dim strSQL As String = Nothing
            strSQL = "SELECT *FROM Cab_Arti WHERE COD_USU = ?"
            Dim daNEW As OleDbDataAdapter
            daNEW = New OleDbDataAdapter(strSQL, CnOleDB)
            ' The ? is matched by position; a null innCod_Usu is sent as "".
            daNEW.SelectCommand.Parameters.AddWithValue("COD_USU", If(innCod_Usu, ""))
            dsListadoVentas.Cab_Arti.Clear()
            daNEW.Fill(dsListadoVentas, "Cab_Arti")

            'pagte1
            Dim strSQLX As String = Nothing
            strSQLX = "SELECT *FROM pagte1"
            Dim daNEWX As OleDbDataAdapter
            daNEWX = New OleDbDataAdapter(strSQLX, CnOleDB)
            ' Emptied before Fill so that reloading does not stack rows.
            dsListadoVentas.PagTe1.Clear()
            daNEWX.Fill(dsListadoVentas, "pagte1")

            ' The report is rendered only after both tables are filled, so it reads the new rows.
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
