' Shows a report of the Articulo rows that belong to the user code innCod_Usu. Load opens the
' connection and calls Mostrar, which refills the typed dataset and refreshes the viewer before
' the Finally block closes the connection. Escape closes the form.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class rpListadoUbicacion
    Private CnOleDB As OleDbConnection

    Private Sub rpListadoUbicacion_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoUbicacion_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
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
            ' OleDb binds parameters by position to the ? marker, so the name given here is not
            ' matched. The If operator turns a Nothing code into an empty string so that a value
            ' is still supplied.
            da.SelectCommand.Parameters.AddWithValue("@COD_USU", If(innCod_Usu, ""))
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
