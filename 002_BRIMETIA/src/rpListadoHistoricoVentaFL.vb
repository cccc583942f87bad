' Fills two tables of a dataset with the rows whose COD_USU equals the current user code and then
' redraws the report viewer from them. The Load handler builds and opens a connection to the
' RALLELIA database, calls Mostrar while it is open, and closes it in Finally. Any error is shown
' in a message box instead of being raised. Pressing Escape closes the form.
Imports Microsoft.Reporting.WinForms


Public Class rpListadoHistoricoVentaFL
    ''' <summary>
    ''' Stays Nothing until the Load handler assigns it, and Mostrar uses it without opening it.
    ''' </summary>
    Dim CnOleDB As OleDb.OleDbConnection

    Sub Mostrar()

        Try

            Dim cadSelect As String = Nothing
            cadSelect = "SELECT *FROM Cab_Arti WHERE COD_USU = ?"
            Dim dadaptador As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(cadSelect, CnOleDB)
            ' OleDb binds parameters by position rather than by name, so this value fills the
            ' single "?". A Nothing user code is sent as an empty string.
            dadaptador.SelectCommand.Parameters.AddWithValue("?", If(innCod_Usu, ""))
            ' Clearing first stops a repeated call from adding its rows onto, or merging them
            ' into, rows left by an earlier call.
            dsListadoVentas.Cab_Arti.Clear()
            dadaptador.Fill(dsListadoVentas, "Cab_Arti")

            Dim cadSelect2 As String = Nothing
            cadSelect2 = "SELECT *FROM costove1 WHERE COD_USU = ?"
            Dim dadaptador2 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(cadSelect2, CnOleDB)
            dadaptador2.SelectCommand.Parameters.AddWithValue("?", If(innCod_Usu, ""))
            dsListadoVentas.CostoVe1.Clear()
            dadaptador2.Fill(dsListadoVentas, "costove1")

            ' Runs only after both fills succeed, because an exception in either query jumps to
            ' the Catch and skips the refresh.
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

    Private Sub rpListadoHistoricoVentaFL_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoHistoricoVentaFL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            CnOleDB = New OleDb.OleDbConnection

            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"

            CnOleDB.Open()

            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Open may have thrown, so the connection is closed only if it actually reached the
            ' Open state.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub
End Class
