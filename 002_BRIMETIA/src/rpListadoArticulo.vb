' Shows the current user's Articulo rows in a report viewer. On load it opens a SQL Server
' connection built from the Globalvariables settings, calls Mostrar to fill the typed dataset, and
' then closes the connection. Pressing Escape closes the form.
Imports System.Windows.Input
Imports System.Resources

Public Class rpListadoArticulo

    Private CnOleDB As OleDb.OleDbConnection

    Private Sub rpListadoArticulo_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Call SalirReporte()
        End If
    End Sub

    Private Sub rpListadoArticulo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & Globalvariables.NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The Finally block runs whether Mostrar succeeds or throws, so the connection is
            ' closed after the fill either way.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try

    End Sub

    Public Sub Mostrar()
        Try
            Dim consulta As String = Nothing
            consulta = "SELECT *FROM Articulo WHERE COD_USU = ?"
            Dim Data As New OleDb.OleDbDataAdapter(consulta, CnOleDB)
            ' OLE DB binds ? placeholders by position, not by the name given here. If passes an
            ' empty string when the user code is Nothing.
            Data.SelectCommand.Parameters.AddWithValue("@COD_USU", If(Globalvariables.innCod_Usu, ""))
            ' The table is cleared first so that a repeated Mostrar call replaces the rows instead
            ' of adding to them.
            dsListadoArticulo.Articulo.Clear()
            Data.Fill(dsListadoArticulo, "Articulo")
            ' The viewer is refreshed only after Fill, so the report renders the rows just loaded.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

End Class
