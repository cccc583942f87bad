' Shows every TeEdoP_1 row, with no per-user filter, in a report viewer. On load it opens a SQL
' Server connection from the Globalvariables settings, runs Mostrar on it, and then closes it.
' Pressing Escape closes the form.
Imports System.Windows.Input
Imports System.Resources

Public Class rpListadoChequera

    Private CnOleDB As OleDb.OleDbConnection

    Private Sub rpListadoChequera_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Call SalirReporte()
        End If
    End Sub

    Private Sub rpListadoChequera_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & Globalvariables.NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The Finally block runs on success and on failure alike, so the connection is
            ' released after the fill.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try

    End Sub

    Public Sub Mostrar()
        Try
            Dim consulta As String = Nothing
            consulta = "SELECT *FROM TeEdoP_1"
            Dim Data As New OleDb.OleDbDataAdapter(consulta, CnOleDB)
            ' Clearing before Fill keeps repeated Mostrar calls from piling up duplicate rows.
            dsListadoChequera.TeEdoP_1.Clear()
            Data.Fill(dsListadoChequera, "TeEdoP_1")
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Any failure in the query or the fill is reported in a message box rather than passed
            ' on to Load.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

End Class
