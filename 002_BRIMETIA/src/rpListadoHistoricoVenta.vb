' Loads the data behind a sales listing report into dsListadoVentas and redraws ReportViewer1, and
' Escape closes the form. Load builds the connection from global server and login values, opens it
' and calls Mostrar. The Finally block closes the connection however Mostrar ends. Mostrar fills
' Cab_Arti and then costove1, and both queries filter on the same innCod_Usu value.
Imports System.Data.OleDb


Public Class rpListadoHistoricoVenta

    ''' <summary>
    ''' Shared by Load and Mostrar; replaced with a new connection on every load.
    ''' </summary>
    Dim CnOleDB As OleDbConnection

    '----------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------
    '---------------------------------[PROCEDIMIENTOS]-------------------------------------------
    '----------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------
    Private Sub rpListadoHistoricoVenta_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoHistoricoVenta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            ' Only the server, instance and login change between runs; the database part always
            ' names the same database.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};" + _
                                        "server=" & NomServer & "\" & cInstanciaSQL & ";" + _
                                        "uid=" & cUserConexion & ";" & _
                                        "pwd=" & cUserPassword & ";" & _
                                        "database=RALLELIA"
            CnOleDB.Open()
            Me.Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Guarded by State because Open itself may be what failed, leaving nothing to close.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    '----------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------
    '---------------------------[FUNCIONES | SUBRUTINAS |  ]--------------------------
    '----------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------

    Public Sub Mostrar()
        Try
            Dim SQL As String = Nothing
            ' The ? is positional under OLE DB; the parameter's name below does not matter, only
            ' the order in which parameters are added.
            SQL = "SELECT *FROM Cab_Arti WHERE COD_USU = ?"
            Dim da As New OleDbDataAdapter(SQL, CnOleDB)
            ' Appending an empty string sends the value as text and turns a Nothing global into an
            ' empty string.
            da.SelectCommand.Parameters.AddWithValue("@COD_USU", innCod_Usu & "")
            ' Emptied first because Fill appends rows and does not replace them.
            dsListadoVentas.Cab_Arti.Clear()
            da.Fill(Me.dsListadoVentas, "Cab_Arti")

            Dim SQL2 As String = Nothing
            SQL2 = "SELECT *FROM costove1 WHERE COD_USU = ?"
            Dim da2 As New OleDbDataAdapter(SQL2, CnOleDB)
            ' Uses the same user value as the first query, so both tables describe the same user.
            da2.SelectCommand.Parameters.AddWithValue("@COD_USU", innCod_Usu & "")
            dsListadoVentas.CostoVe1.Clear()
            da2.Fill(Me.dsListadoVentas, "costove1")

            ' Refreshes only after both tables are loaded, so the report reads them together.
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' Shows the error; tables filled before the failure keep their new rows and the viewer
            ' is left unrefreshed.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

End Class
