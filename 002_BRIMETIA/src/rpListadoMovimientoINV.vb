' Shows a per-user report in ReportViewer1 from the Cab_Arti and Articulo tables. On load it
' builds an OLE DB connection to the RALLELIA database from shared server, instance and login
' values, opens it and calls Mostrar. Mostrar fills both tables of dsListadoArticulo with rows
' whose COD_USU equals innCod_Usu, then refreshes the viewer. The connection is closed afterwards,
' so any later call to Mostrar relies on Fill reopening it. Escape closes the form.
Imports Microsoft.Reporting.WinForms
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data.SqlClient
Public Class rpListadoMovimientoINV
    Dim CnOleDB As OleDbConnection

    Private Sub rpListadoMovimientoINV_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub
    Private Sub rpListadoMovimientoINV_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" + NomServer + "\" + cInstanciaSQL + ";uid=" + cUserConexion + ";pwd=" + cUserPassword + ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Open or the connection string may have failed, so close only a connection that
            ' actually reached the open state.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub

    Public Sub Mostrar()
        Try
            Dim cSql As String = Nothing
            cSql = "SELECT *FROM Cab_Arti" & _
                   " WHERE COD_USU = ?"
            Dim da As New OleDb.OleDbDataAdapter(cSql, CnOleDB)
            ' OLE DB binds ? by position, so the name is ignored; appending an empty string passes
            ' the user code as text.
            da.SelectCommand.Parameters.AddWithValue("?", innCod_Usu & "")
            ' Clearing first keeps a repeated call from merging into rows left by the previous
            ' fill.
            dsListadoArticulo.Cab_Arti.Clear()
            da.Fill(dsListadoArticulo, "Cab_Arti")

            Dim cSql1 As String = Nothing
            cSql1 = "SELECT *FROM Articulo" & _
                   " WHERE COD_USU = ?"
            Dim da1 As New OleDb.OleDbDataAdapter(cSql1, CnOleDB)
            da1.SelectCommand.Parameters.AddWithValue("?", innCod_Usu & "")
            dsListadoArticulo.Articulo.Clear()
            da1.Fill(dsListadoArticulo, "Articulo")



            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
