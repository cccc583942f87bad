' Loads the data for an adjustments report viewer. On load the form opens an OLE DB connection.
' Mostrar then fills dsListadoAjusteSalida with the current user's Cab_Ord rows and every AJUSTEM
' row, and refreshes the viewer. The connection is closed afterwards, and Escape closes the form.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms


Public Class rpListadoAjuste
    Dim CnOleDB As OleDbConnection

    Private Sub rpListadoAjuste_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then

            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoAjuste_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            ' The connection exists only for the load, so Mostrar must run between Open and the
            ' Finally close because both adapters use this field.
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};" & "server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()


            Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            If CnOleDB IsNot Nothing Then CnOleDB.Close()
        End Try

    End Sub

    Sub Mostrar()
        Try
            'Cab_ord
            Dim strSQL As String = Nothing
            strSQL = "SELECT *FROM Cab_Ord WHERE COD_USU = ?"
            Dim daNEW As OleDbDataAdapter
            daNEW = New OleDbDataAdapter(strSQL, CnOleDB)
            ' OLE DB binds the ? placeholder by position, so the parameter name is only a label; a
            ' null user code is sent as "", matching only rows whose COD_USU is empty.
            daNEW.SelectCommand.Parameters.AddWithValue("COD_USU", If(innCod_Usu, ""))
            ' Clearing first keeps a repeated call from appending duplicate rows.
            dsListadoAjusteSalida.Cab_Ord.Clear()
            daNEW.Fill(dsListadoAjusteSalida, "Cab_Ord")

            'AJUSTEM
            Dim strSQLX As String = Nothing
            strSQLX = "SELECT *FROM AJUSTEM"
            Dim daNEWX As OleDbDataAdapter
            daNEWX = New OleDbDataAdapter(strSQLX, CnOleDB)
            dsListadoAjusteSalida.AJUSTEM.Clear()
            daNEWX.Fill(dsListadoAjusteSalida, "AJUSTEM")


            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
