' Loads a supplier-return report. On load it opens an OleDb connection to SQL Server, fills five
' dataset tables filtered by the values in the form's text boxes, and refreshes the viewer.
' Pressing Escape closes the form.
Imports System.Data.OleDb
Imports System.Math
Public Class rpDevolucionProv

    ''' <summary>
    ''' Shared by Load and Mostrar. It is created and opened in Load and closed in Load's Finally
    ''' block.
    ''' </summary>
    Dim CnOleDB As OleDbConnection
    Private Sub rpDevolucionProv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Call SalirReporte()
        End If
    End Sub
    Private Sub rpDevolucionProv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            ' Server and instance are joined with a backslash, e.g. NomServer "SRV" and
            ' cInstanciaSQL "SQL" give server=SRV\SQL. The database name is fixed.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Runs even when Mostrar fails, so the connection is never left open after loading.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub
    Public Sub Mostrar()
        Try
            Dim sSql As String = Nothing,
                sSql1 As String = Nothing,
                sSql2 As String = Nothing,
                sSql3 As String = Nothing,
                sSql4 As String = Nothing
            'Creamos la instruccion para llenar la tabla
            sSql = "SELECT *FROM CONTROL WHERE COD_SUC = ?"

            Dim DaControl As New OleDbDataAdapter(sSql, CnOleDB)
            ' OleDb parameters bind by position, so the "?" name is ignored and the text box value
            ' fills the single placeholder.
            DaControl.SelectCommand.Parameters.AddWithValue("?", txtCodSuc.Text)
            ' Fill appends rows, so clearing first keeps rows from a previous call from
            ' accumulating.
            Me.dsDevolProv.CONTROL.Clear()
            DaControl.Fill(dsDevolProv, "CONTROL")
            '---------------------------------------------------------
            sSql1 = Nothing
            sSql1 = "SELECT  *FROM PROVEEDO WHERE COD_PROV = ?"

            Dim DaProveedor As New OleDbDataAdapter(sSql1, CnOleDB)
            DaProveedor.SelectCommand.Parameters.AddWithValue("?", txtCodProv.Text)
            Me.dsDevolProv.PROVEEDO.Clear()
            DaProveedor.Fill(dsDevolProv, "PROVEEDO")
            '-------------------------------------------------------------
            sSql2 = Nothing
            sSql2 = "SELECT *FROM EMPL WHERE COD_EMP = ?"

            Dim DaEmpl As New OleDbDataAdapter(sSql2, CnOleDB)
            DaEmpl.SelectCommand.Parameters.AddWithValue("?", txtEmpleado.Text)
            Me.dsDevolProv.EMPL.Clear()
            DaEmpl.Fill(dsDevolProv, "EMPL")
            '--------------------------------------------------------
            sSql3 = Nothing
            sSql3 = "SELECT *FROM HIDEV_0 WHERE NRO_DEV = ?"

            Dim DaDevol0 As New OleDbDataAdapter(sSql3, CnOleDB)
            DaDevol0.SelectCommand.Parameters.AddWithValue("?", txtDevolucion.Text)
            Me.dsDevolProv.HIDEV_0.Clear()
            DaDevol0.Fill(dsDevolProv, "HIDEV_0")
            '-------------------------------------------------------
            sSql4 = Nothing
            sSql4 = "SELECT *FROM HIDEV_1 WHERE NRO_DEV = ?"

            Dim DaDevol1 As New OleDbDataAdapter(sSql4, CnOleDB)
            ' Header and detail tables are filtered by the same return number, keeping them
            ' matched.
            DaDevol1.SelectCommand.Parameters.AddWithValue("?", txtDevolucion.Text)
            Me.dsDevolProv.HIDEV_1.Clear()
            DaDevol1.Fill(dsDevolProv, "HIDEV_1")

            ' Refreshed only after all five tables are filled, so the report renders from the
            ' complete dataset.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' The error is shown and not rethrown, so Load still reaches its Finally.
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Public Sub SalirReporte()
        Me.Close()
    End Sub
End Class
