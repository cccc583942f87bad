' Report form that on load opens an OLE DB connection to the RALLELIA database, fills the
' dsConciliacion tables TempConB and EdoCtaLBan with every row of the same-named database tables,
' and refreshes ReportViewer1. The connection is opened just before Mostrar and closed in Finally,
' so Mostrar only works while Load keeps it open. Escape closes the form.
Imports System.Data.OleDb
Public Class rpConciliacion
    ''' <summary>
    ''' Shared by Load and Mostrar; it is open only during Load.
    ''' </summary>
    Dim CnOleDB As OleDbConnection

    Private Sub rpConciliacion_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ''salir del reporte
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub
    Private Sub rpConciliacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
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
            Dim sQry1 As String = Nothing
            Dim cmdDatTmp As OleDbDataAdapter
            Dim cmdDatTmp1 As OleDbDataAdapter
            sQry1 = "SELECT *FROM TempConB"

            cmdDatTmp = New OleDbDataAdapter(sQry1, CnOleDB)
            ' Clearing first keeps rows from an earlier fill from being added twice.
            dsConciliacion.TempConB.Clear()
            cmdDatTmp.Fill(dsConciliacion, "TempConB")
            sQry1 = Nothing
            sQry1 = "SELECT  *FROM EdoCtaLBan"

            cmdDatTmp1 = New OleDbDataAdapter(sQry1, CnOleDB)
            dsConciliacion.EdoCtaLBan.Clear()
            cmdDatTmp1.Fill(dsConciliacion, "EdoCtaLBan")

            ' Refreshing after both fills lets the report render with both tables loaded.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)

        End Try
    End Sub
    Sub SalirReporte()
        Me.Close()
    End Sub
End Class
