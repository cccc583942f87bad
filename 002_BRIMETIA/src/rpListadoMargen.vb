' Loads the Articulo rows for the current user code into a dataset and refreshes the report viewer
' that shows them. The Load handler opens a connection to the RALLELIA database, runs Mostrar
' while it is open, and closes it in Finally. Escape closes the form.
Imports Microsoft.Reporting.WinForms

Public Class rpListadoMargen

    Dim CnOleDB As OleDb.OleDbConnection

    Private Sub rpListadoMargen_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoMargen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            CnOleDB = New OleDb.OleDbConnection

            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"

            CnOleDB.Open()

            ' Mostrar relies on CnOleDB already being open. The Finally below closes it whether
            ' the query succeeds or fails.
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

            Dim cadSelect As String = Nothing
            cadSelect = "SELECT *FROM Articulo WHERE COD_USU = ?"


            Dim dadaptador As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(cadSelect, CnOleDB)
            ' The "?" is a positional placeholder. A Nothing innCod_Usu is sent as an empty
            ' string, so only rows whose COD_USU is empty would match.
            dadaptador.SelectCommand.Parameters.AddWithValue("?", If(innCod_Usu, ""))
            ' Emptied before each Fill so that a reload replaces the earlier rows instead of
            ' adding to them.
            dsListadoArticulo.Articulo.Clear()
            dadaptador.Fill(dsListadoArticulo, "Articulo")

            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
