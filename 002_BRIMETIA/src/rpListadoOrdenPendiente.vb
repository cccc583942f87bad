' Shows a per-user report in ReportViewer1 from the Cab_Arti and SobTemp1 tables. The Load handler
' opens an OLE DB connection to the RALLELIA database, built from shared server, instance and
' login values, and calls Mostrar. Mostrar needs that connection object to exist, and fills the
' two dsListadoVentas tables with rows whose COD_USU matches innCod_Usu before refreshing the
' viewer. Pressing Escape closes the form.
Imports Microsoft.Reporting.WinForms
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data.SqlClient
Public Class rpListadoOrdenPendiente
    Dim CnOleDB As OleDbConnection

    Private Sub rpListadoOrdenPendiente_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub
    Private Sub rpListadoOrdenPendiente_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" + NomServer + "\" + cInstanciaSQL + ";uid=" + cUserConexion + ";pwd=" + cUserPassword + ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Checking State avoids closing a connection whose Open failed; by now Mostrar has
            ' finished reading.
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
            ' The ? placeholder is positional, and concatenating an empty string turns innCod_Usu
            ' into text.
            da.SelectCommand.Parameters.AddWithValue("?", innCod_Usu & "")
            dsListadoVentas.Cab_Arti.Clear()
            da.Fill(dsListadoVentas, "Cab_Arti")

            Dim cSql1 As String = Nothing
            cSql1 = "SELECT *FROM SobTemp1" & _
                   " WHERE COD_USU = ?"
            Dim da1 As New OleDb.OleDbDataAdapter(cSql1, CnOleDB)
            da1.SelectCommand.Parameters.AddWithValue("?", innCod_Usu & "")
            ' Emptying the table first stops repeated calls from piling rows onto the earlier
            ' result.
            dsListadoVentas.SobTemp1.Clear()
            da1.Fill(dsListadoVentas, "SobTemp1")



            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
