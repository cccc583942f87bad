' Loads two SQL Server tables into the form's dataset and shows them in a report viewer: Load
' opens an OLE DB connection from shared global settings, Mostrar fills both tables and refreshes
' the report, and the connection is then closed; pressing Escape closes the form.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class rpIngresoCajaDetalle

    Dim CnOleDB As OleDbConnection
    Private Sub rpIngresoCajaDetalle_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.KeyCode = Keys.Escape Then

            Call SalirReporte()

        End If

    End Sub

    Private Sub rpIngresoCajaDetalle_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & Globalvariables.NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The connection is closed whether or not loading failed, so it stays open only while
            ' Load runs.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If

        End Try

    End Sub
#Region "Manos a la obra"

    Public Sub Mostrar()
        Try
            Dim str As String = Nothing
            str = "SELECT *FROM cab_ord1"
            Dim datCab_ord1 As OleDbDataAdapter = New OleDbDataAdapter(str, CnOleDB)
            ' Clearing first keeps repeated calls from stacking rows, since Fill appends to what
            ' the table already holds.
            dsIngresoCaja.Cab_Ord1.Clear()
            datCab_ord1.Fill(dsIngresoCaja, "cab_ord1")


            Dim str1 As String = Nothing
            str1 = "SELECT *FROM PAGTE1"
            Dim datPAGTE1 As OleDbDataAdapter = New OleDbDataAdapter(str1, CnOleDB)
            dsIngresoCaja.PAGTE1.Clear()
            datPAGTE1.Fill(dsIngresoCaja, "PAGTE1")
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' If the first Fill fails, the second table is not loaded and the report is not
            ' refreshed.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()

        Me.Close()

    End Sub

#End Region

End Class
