' Fills two tables of the same typed dataset for the current user, the article header rows and the
' commission rows, then refreshes one report viewer over both. On load it opens a SQL Server
' connection from the Globalvariables settings, runs Mostrar on it, and then closes it. Pressing
' Escape closes the form.
Imports System.Windows.Input
Imports System.Resources

Public Class rpListadoComision

    Private CnOleDB As OleDb.OleDbConnection

    Private Sub rpListadoComision_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & Globalvariables.NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The Finally block runs whether Mostrar succeeded or threw, so the connection is
            ' closed either way.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub

    Private Sub rpListadoComision_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Call SalirReporte()
        End If
    End Sub

    Public Sub Mostrar()
        Try
            Dim consulta As String = Nothing
            consulta = "SELECT *FROM Cab_Arti WHERE COD_USU = ?"
            Dim Data As New OleDb.OleDbDataAdapter(consulta, CnOleDB)
            ' The ? placeholder is bound by position. A Nothing user code is sent as an empty
            ' string.
            Data.SelectCommand.Parameters.AddWithValue("@COD_USU", If(Globalvariables.innCod_Usu, ""))
            ' The table is cleared so that each Mostrar call replaces the rows instead of
            ' appending them.
            dsListadoVentas.Cab_Arti.Clear()
            Data.Fill(dsListadoVentas, "Cab_Arti")

            Dim consulta2 As String = Nothing
            consulta2 = "SELECT *FROM TempComi WHERE COD_USU = ?"
            Dim Data2 As New OleDb.OleDbDataAdapter(consulta2, CnOleDB)
            ' The same user code filters both queries, so the two tables describe the same user.
            Data2.SelectCommand.Parameters.AddWithValue("@COD_USU", If(Globalvariables.innCod_Usu, ""))
            dsListadoVentas.TempComi.Clear()
            Data2.Fill(dsListadoVentas, "TempComi")

            ' The viewer is refreshed once, after both fills, so the report never shows one table
            ' updated without the other.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

End Class
