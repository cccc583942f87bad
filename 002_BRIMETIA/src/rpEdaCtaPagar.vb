' Loads a report form: on load it opens an OleDb connection to the RALLELIA database from shared
' server and login settings, then calls Mostrar to fill two tables of dsCtasxPagar and refresh
' ReportViewer1, and finally closes the connection. Mostrar uses the CnOleDB field that the load
' handler creates, and pressing Escape closes the form.
Imports System.Data.OleDb

Public Class rpEdaCtaPagar
    Private CnOleDB As OleDbConnection

    Private Sub rpEdaCtaPagar_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub

    Private Sub rpEdaCtaPagar_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()

            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' This runs whether or not Mostrar succeeded, and the State check skips Close when
            ' Open itself failed.
            If (CnOleDB.State = ConnectionState.Open) Then CnOleDB.Close()
        End Try
    End Sub

    Public Sub Mostrar()
        Try
            'Tabla de la Empresa'
            Dim StrQuery As String = Nothing
            StrQuery = "SELECT *FROM GEMPRESA WHERE COD_EMP = ?"
            Dim daControl As New OleDbDataAdapter(StrQuery, CnOleDB)
            ' OleDb binds ? placeholders by position, so the @ name is ignored, and the company
            ' filter value is the text of txtCodSuc.
            daControl.SelectCommand.Parameters.AddWithValue("@COD_EMP", txtCodSuc.Text)
            dsCtasxPagar.GEMPRESA.Clear()
            daControl.Fill(dsCtasxPagar, "GEMPRESA")

            '-----------------------------------
            'Tabla tmpCtaPagar'
            Dim StrQuery2 As String = Nothing
            StrQuery2 = "SELECT  *FROM tmpCTAPAG"
            Dim daControl2 As New OleDbDataAdapter(StrQuery2, CnOleDB)
            ' Clearing first stops rows from an earlier Mostrar call from piling up in the table
            ' the report reads.
            dsCtasxPagar.tmpCTAPAG.Clear()
            daControl2.Fill(dsCtasxPagar, "tmpCTAPAG")
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Public Sub SalirReporte()
        Me.Close()
    End Sub
End Class
