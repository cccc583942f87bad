''' <summary>
''' Fills a daily sales analysis report when the form loads. Load opens a SQL Server connection and
''' calls Mostrar, which loads the CONTROL rows for the branch code in txtCodSuc and the VENTEMP
''' rows for the date in txtFecCierre into dsAnalisisVtaDia, then refreshes ReportViewer1. The
''' connection is closed right after that first fill. Pressing Escape closes the form.
''' </summary>
Public Class rpAnalVtaDia

    Private Sub rpAnalVtaDia_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If

    End Sub

    ''' <summary>
    ''' Opened only for the duration of Load; afterwards it stays closed but is not disposed.
    ''' </summary>
    Dim CnOledb As OleDb.OleDbConnection
    Private Sub rpAnalVtaDia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            CnOledb = New OleDb.OleDbConnection

            CnOledb.ConnectionString = "Provider=SQLOLEDB.1" & ";" & "driver={SQL Server};" & "server=" & NomServer & "\" & cInstanciaSQL & ";" & "uid=" & cUserConexion & ";" & "pwd=" & cUserPassword & ";" & "database=RALLELIA"
            CnOledb.Open()
            Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Checked because Open itself may have thrown, leaving the connection closed.
            If CnOledb.State = ConnectionState.Open Then
                CnOledb.Close()
            End If
        End Try

    End Sub

    Public Sub Mostrar()
        Try
            Dim Buscar As String = Nothing
            Dim MyDataAdapter As OleDb.OleDbDataAdapter
            ' OleDb binds "?" markers by position, so the name given to AddWithValue is not used
            ' for matching.
            Buscar = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            MyDataAdapter = New OleDb.OleDbDataAdapter(Buscar, CnOledb)
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@COD_SUC", txtCodSuc.Text)
            ' Cleared before Fill so a repeated call replaces the earlier rows instead of leaving
            ' them beside the new ones.
            dsAnalisisVtaDia.CONTROL.Clear()
            MyDataAdapter.Fill(dsAnalisisVtaDia, "CONTROL")

            Dim Buscar1 As String = Nothing
            Dim MyDataAdapter1 As OleDb.OleDbDataAdapter
            Buscar1 = "SELECT *FROM VENTEMP WHERE FEC_FAC = ?"
            MyDataAdapter1 = New OleDb.OleDbDataAdapter(Buscar1, CnOledb)
            ' The date goes in as the raw textbox string, so its format must be one the server can
            ' compare with FEC_FAC.
            MyDataAdapter1.SelectCommand.Parameters.AddWithValue("@FEC_FAC", txtFecCierre.Text)
            dsAnalisisVtaDia.VENTEMP.Clear()
            MyDataAdapter1.Fill(dsAnalisisVtaDia, "VENTEMP")
            ' Runs only after both tables are filled, so the report sees the two sets together.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub
    
End Class
