''' <summary>
''' Loads two SQL Server tables into a report when the form opens, and closes the form on Escape.
''' The Load handler opens the connection, and Mostrar uses it to fill dsLibros from Cabecera and
''' LibrVen and to refresh ReportViewer1. The connection is then closed.
''' </summary>
Public Class rpLibroVENFl
    Dim CnOleDB As System.Data.OleDb.OleDbConnection

    Private Sub rpLibroVEN_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If (e.KeyCode = Keys.Escape) Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpLibroVEN_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection()
            ' Server, instance and login come from values defined outside this class; only the
            ' database name is fixed.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()

            ' Mostrar needs the open connection; Finally closes it whether loading succeeded or
            ' failed.
            Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)

        Finally
            If (CnOleDB.State = ConnectionState.Open) Then
                CnOleDB.Close()
            End If

        End Try
    End Sub
    Sub Mostrar()
        Try
            Dim Cabecera As String = Nothing
            Cabecera = "SELECT *FROM Cabecera"

            Dim da As New System.Data.OleDb.OleDbDataAdapter(Cabecera, CnOleDB)
            ' Clearing first keeps repeated calls from stacking new rows on old ones.
            dsLibros.Cabecera.Clear()
            da.Fill(dsLibros, "Cabecera")

            Dim LibroVen As String = Nothing
            LibroVen = "SELECT *FROM LibrVen"

            Dim da2 As New System.Data.OleDb.OleDbDataAdapter(LibroVen, CnOleDB)
            dsLibros.LibrVen.Clear()
            da2.Fill(dsLibros, "LibrVen")

            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)

        End Try

    End Sub
    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
