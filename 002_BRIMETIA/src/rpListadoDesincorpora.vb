' Loads CAB_ARTI and desin records for the current branch from SQL Server into the form's dataset
' and shows them in a report viewer. The Load handler opens one OleDb connection, Mostrar runs
' both branch-filtered queries through it and refreshes the report, and the Finally block closes
' the connection; pressing Escape closes the form.
Imports System.Data.OleDb
Imports Microsoft.Reporting

Partial Public Class rpListadoDesincorpora
    Private Sub rpListadoDesincorpora_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub
    Dim CnOleDB As OleDbConnection
    Private Sub rpListadoDesincorpora_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            CnOleDB = New Data.OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=" & "RALLELIA"
            CnOleDB.Open()

            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Close runs whenever the connection object exists, even if Open failed; closing an
            ' already closed connection does nothing.
            If CnOleDB IsNot Nothing Then CnOleDB.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Mostrar expects CnOleDB to have been created and opened by the Load handler first.
    ''' </summary>
    Sub Mostrar()
        Try

            Dim consulta As String = Nothing
            consulta = "SELECT *FROM CAB_ARTI WHERE COD_SUC = ?"
            Dim da As New OleDb.OleDbDataAdapter(consulta, CnOleDB)
            ' The "?" placeholder is bound by position, and appending "" turns an unset branch
            ' code into an empty string.
            da.SelectCommand.Parameters.AddWithValue("@COD_SUC", innCod_Suc & "")
            ' Clearing before Fill keeps a repeated call from doubling the rows.
            dsListadoVentas.Cab_Arti.Clear()
            da.Fill(Me.dsListadoVentas, "Cab_Arti")

            Dim consulta2 As String = Nothing
            consulta2 = "SELECT *FROM desin WHERE COD_SUC = ?"
            Dim da2 As New OleDb.OleDbDataAdapter(consulta2, CnOleDB)
            ' Both queries use the same branch code, so the report only gets rows from one branch.
            da2.SelectCommand.Parameters.AddWithValue("@COD_SUC", innCod_Suc & "")
            dsListadoVentas.Desin.Clear()
            da2.Fill(Me.dsListadoVentas, "desin")

            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
