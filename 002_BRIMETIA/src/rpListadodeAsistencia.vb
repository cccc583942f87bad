' Loads one branch's attendance rows into a typed dataset and shows them in a report viewer. On
' load, a connection is built from shared server, instance and credential values and opened.
' Mostrar then fills tmpASISTEN and tmpASISTEN_1, both filtered by the current branch code, and
' Finally closes the connection. Escape closes the form.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient

Public Class rpListadodeAsistencia
    Dim CnOleDB As OleDbConnection

    Private Sub rpListadodeAsistencia_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If

    End Sub

    Private Sub rpListadodeAsistencia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Created first so that the Finally block has a connection object whose State it can
            ' check.
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = ("Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA")
            CnOleDB.Open()

            Call Mostrar()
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
            Dim _cadenaSQL As String = Nothing

            _cadenaSQL = "SELECT *FROM tmpASISTEN " _
                 & "WHERE COD_SUC = ?"

            Dim DaCab_Arti As New OleDb.OleDbDataAdapter(_cadenaSQL, Me.CnOleDB)
            ' The single ? is bound by position; a Nothing branch code is passed as an empty
            ' string.
            DaCab_Arti.SelectCommand.Parameters.AddWithValue("?", If(innCod_Suc, ""))

            ' Emptied before Fill, because Fill appends and would otherwise mix in rows from an
            ' earlier load.
            Me.dsListadodeAsistencia.tmpASISTEN.Clear()

            DaCab_Arti.Fill(Me.dsListadodeAsistencia, "tmpASISTEN")


            Dim strSQL As String = Nothing

            strSQL = "SELECT *FROM tmpASISTEN_1 " _
                 & "WHERE COD_SUC = ?"

            Dim da As New OleDb.OleDbDataAdapter(strSQL, Me.CnOleDB)
            da.SelectCommand.Parameters.AddWithValue("?", If(innCod_Suc, ""))

            Me.dsListadodeAsistencia.tmpASISTEN_1.Clear()

            da.Fill(Me.dsListadodeAsistencia, "tmpASISTEN_1")

            ' The viewer is refreshed only after both tables are filled. An exception in either
            ' Fill skips this step and shows the error text instead.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

End Class
