' Shows the rows of TeEdoP_1 in a ReportViewer. The Load handler opens a connection, and Mostrar
' fills the typed dataset from it and refreshes the viewer. The connection is then closed again
' whether or not an error occurred, and Escape closes the form.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class rpListadoTransferencia
    Private CnOleDB As OleDbConnection

    Private Sub rpListadoTransferencia_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoTransferencia_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"

            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' A failed Open leaves the connection closed, hence the check. When Open succeeds,
            ' Fill reuses the open connection and leaves it open, so it is released here.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub


    Sub Mostrar()
        Try
            Dim sql As String = Nothing
            sql = "SELECT *FROM TeEdoP_1"
            Dim da As New OleDbDataAdapter(sql, CnOleDB)
            dsListadoChequera.TeEdoP_1.Clear()
            da.Fill(dsListadoChequera, "TeEdoP_1")
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

End Class
