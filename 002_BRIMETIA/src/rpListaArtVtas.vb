''' <summary>
''' Fills a report with header rows from Cab_Arti and the VENTEMP rows with the largest CAN_ARTI.
''' The Load handler opens the connection, and Mostrar uses it to fill dsListaArtVtas and refresh
''' ReportViewer1. The connection is then closed, and Escape pressed in the viewer closes the form.
''' </summary>
Public Class rpListaArtVtas
    Dim CnOleDB As System.Data.OleDb.OleDbConnection

    Private Sub rpListaArtVtas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection()
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()

            Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)

        Finally
            If (CnOleDB.State = ConnectionState.Open) Then
                CnOleDB.Close()
            End If

        End Try
    End Sub
    Private Sub ReportViewer1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ReportViewer1.KeyUp
        If (e.KeyCode = Keys.Escape) Then
            SalirReporte()
        End If
    End Sub
    Sub Mostrar()
        Try
            Dim Cabecera As String = Nothing
            Cabecera = "SELECT *FROM Cab_Arti WHERE COD_SUC = ?"

            Dim da As New System.Data.OleDb.OleDbDataAdapter(Cabecera, CnOleDB)
            ' OleDb binds parameters by position, so the "?" name plays no part in matching.
            da.SelectCommand.Parameters.AddWithValue("?", innCod_Suc & "")
            dsListaArtVtas.Cab_Arti.Clear()
            da.Fill(dsListaArtVtas, "Cab_Arti")

            ' Text that is not a whole number makes Parse throw; the error is shown and VENTEMP
            ' stays unfilled, though Cab_Arti is already loaded.
            Dim NroRec As Integer = Integer.Parse(txtNroRec.Text.Trim())

            Dim VentaEmp As String = Nothing
            ' With 10, the query reads SELECT TOP 10 ..., keeping the ten rows with the highest
            ' can_arti.
            VentaEmp = "SELECT TOP " & NroRec.ToString() & " COD_SUC, TIPO_PRO, COD_ARTI, DES_ARTI, COS_ARTI, CAN_ARTI, PVP_ARTI FROM VENTEMP order by can_arti desc"

            Dim da2 As New System.Data.OleDb.OleDbDataAdapter(VentaEmp, CnOleDB)
            dsListaArtVtas.VENTEMP.Clear()
            da2.Fill(dsListaArtVtas, "VENTEMP")

            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)

        End Try

    End Sub
    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
