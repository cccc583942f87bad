' Loads the Articulo rows of user innCod_Usu into a typed dataset and shows them in a
' ReportViewer. The Load handler opens a connection, and Mostrar queries and refreshes the report
' while it is open. The connection is closed in Finally, and Escape closes the form.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class rpListadoValorizado
    Private CnOleDB As OleDbConnection

    Private Sub rpListadoValorizado_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoValorizado_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"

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
            Dim sql As String = Nothing
            sql = "SELECT *FROM Articulo WHERE COD_USU = ?"
            Dim da As New OleDbDataAdapter(sql, CnOleDB)
            da.SelectCommand.Parameters.AddWithValue("@COD_USU", If(innCod_Usu, ""))
            ' Fill adds the query result to whatever the table already holds, so clearing first
            ' keeps rows from an earlier fill out of the report.
            dsListadoArticulo.Articulo.Clear()
            da.Fill(dsListadoArticulo, "Articulo")
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

End Class
