''' <summary>
''' Fills a monthly sales analysis report when the form loads. Load opens a SQL Server connection
''' and calls Mostrar, which copies every row of Cab_Ven1 and SUPRGANA into dsAnalVtasMensual and
''' then refreshes ReportViewer1. The connection is closed once that fill ends. Pressing Escape
''' closes the form.
''' </summary>
Public Class rpAnalVtaMes

    Private Sub rpAnalVtaMes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    ''' <summary>
    ''' Opened in Load and closed in its Finally block, so it is open only during the first fill.
    ''' </summary>
    Dim CnOleDB As OleDb.OleDbConnection

    Private Sub rpAnalVtaMes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection

            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1" & ";" & "driver={SQL Server};" & "server=" & NomServer & "\" & cInstanciaSQL & ";" & "uid=" & cUserConexion & ";" & "pwd=" & cUserPassword & ";" & "database=RALLELIA"
            CnOleDB.Open()
            Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Open may have failed, so Close runs only when the connection actually opened.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub
    Public Sub Mostrar()
        Try
            Dim Buscar As String = Nothing
            Dim MyDataAdapter As OleDb.OleDbDataAdapter
            ' No WHERE clause, so each call reads the whole table.
            Buscar = "SELECT *FROM Cab_Ven1"
            MyDataAdapter = New OleDb.OleDbDataAdapter(Buscar, CnOleDB)
            ' Emptied first so calling Mostrar again does not keep rows from the previous load.
            dsAnalVtasMensual.Cab_Ven1.Clear()
            MyDataAdapter.Fill(dsAnalVtasMensual, "Cab_Ven1")

            Dim Buscar1 As String = Nothing
            Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
            Buscar1 = "SELECT *FROM SUPRGANA"
            MyDataAdapter1 = New OleDb.OleDbDataAdapter(Buscar1, CnOleDB)
            dsAnalVtasMensual.SUPRGANA.Clear()
            MyDataAdapter1.Fill(dsAnalVtasMensual, "SUPRGANA")
            ' Refreshed after both tables hold their data.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
