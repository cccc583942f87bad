' Fills a report form with one user's ROTAVEN and VENTAS rows when it opens. The Load handler
' opens an OLE DB connection to RALLELIA, and Mostrar loads both tables into dsListadoRotVe and
' refreshes the viewer. The Finally block then closes the connection again. Pressing Escape closes
' the form.
Imports System.Data.OleDb

Public Class rpListadoRotVe

    Dim CnOleDB As OleDb.OleDbConnection

    Private Sub rpListadoRotVe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The connection is closed only if it is still open, while the dataset keeps the
            ' filled rows for the report.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Private Sub rpListadoRotVe_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub

    Sub Mostrar()
        Try
            Dim Consulta As String = Nothing
            Consulta = "SELECT *FROM ROTAVEN WHERE COD_USU = ?"
            Dim DaP As New OleDbDataAdapter(Consulta, CnOleDB)
            ' OLE DB binds ? by position, and the user code is passed as text.
            DaP.SelectCommand.Parameters.AddWithValue("?", "" & innCod_Usu)
            ' Clearing before Fill keeps rows from an earlier load from being duplicated.
            dsListadoRotVe.ROTAVEN.Clear()
            DaP.Fill(dsListadoRotVe, "ROTAVEN")
            Dim cUsuario As String = Nothing
            cUsuario = "SELECT *FROM VENTAS WHERE COD_USU = ?"
            Dim DaV As New OleDbDataAdapter(cUsuario, CnOleDB)
            ' Each adapter needs its own parameter, and both tables are restricted to the same
            ' user code.
            DaV.SelectCommand.Parameters.AddWithValue("?", "" & innCod_Usu)
            dsListadoRotVe.VENTAS.Clear()
            DaV.Fill(dsListadoRotVe, "VENTAS")
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

End Class
