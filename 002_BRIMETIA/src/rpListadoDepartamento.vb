' Loads records for the current branch from the CONTROL table, plus all tipopro rows, from SQL
' Server into the form's dataset and shows them in a report viewer. The Load handler opens one
' OleDb connection, Mostrar fills both tables through it and refreshes the report, and the Finally
' block then closes the connection; pressing Escape closes the form.
Imports System.Data.OleDb
Imports Microsoft.Reporting

Partial Public Class rpListadoDepartamento
    Dim CnOleDB As OleDbConnection

    Private Sub rpListadoDepartamento_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub

    Private Sub rpListadoDepartamento_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            CnOleDB = New Data.OleDb.OleDbConnection
            ' Server, instance and login come from values held outside this class, read at load
            ' time.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=" & "RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The filled dataset keeps its rows after the connection closes.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Mostrar expects CnOleDB to have been created and opened by the Load handler first.
    ''' </summary>
    Sub Mostrar()
        Try
            Dim consulta As String = Nothing
            consulta = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim da As New OleDb.OleDbDataAdapter(consulta, CnOleDB)
            ' OleDb binds "?" placeholders by position, so the name is only a label; appending ""
            ' turns an unset branch code into an empty string rather than Nothing.
            da.SelectCommand.Parameters.AddWithValue("@COD_SUC", innCod_Suc & "")
            ' Clearing before Fill stops rows from an earlier call from being doubled.
            dsListadoDepartamento.control.Clear()
            da.Fill(Me.dsListadoDepartamento, "control")


            Dim consulta2 As String = Nothing
            consulta2 = "SELECT *FROM tipopro"
            Dim da2 As New OleDb.OleDbDataAdapter(consulta2, CnOleDB)
            dsListadoDepartamento.TIPOPRO.Clear()
            da2.Fill(Me.dsListadoDepartamento, "tipopro")
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
