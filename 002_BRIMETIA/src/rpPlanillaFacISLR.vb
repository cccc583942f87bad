' Loads a withholding report for a single record: on load it opens an OLE DB connection to the SQL
' Server database, and Mostrar fills four tables of dsComprRetencion using keys read from the
' form's text boxes. It then refreshes ReportViewer1, and the connection is closed afterwards. The
' text boxes must hold their keys before Load runs. Escape closes the form.
Imports Microsoft.Reporting.WinForms

Public Class rpPlanillaFacISLR
    '********  COMENTARIOS ******************************************************************
    '1.- Descargar en Dataset : SUPAG.xsd , PROVEEDO.xsd , CONTROL.xsd , CTAPAG.xsd
    '2.- Descargar en Reporte : RetencionFacISLR.rdlc 
    '3.- Colocar en Evento Active del Reporte : Me.ReportViewer1.RefreshReport()
    '****************************************************************************************
    Dim CnOleDB As System.Data.OleDb.OleDbConnection

    Private Sub rpPlanillaFacISLR_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Any key other than Escape is ignored here.
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub

    Private Sub rpPlanillaFacISLR_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try

            ' The connection is kept in a field because Mostrar uses it and expects it to be
            ' already open.
            CnOleDB = New System.Data.OleDb.OleDbConnection

            CnOleDB.ConnectionString = ("Provider=SQLOLEDB.1;driver={SQL Server};server=" + NomServer + "\" + cInstanciaSQL + ";uid=" + cUserConexion + ";pwd=" + cUserPassword + ";database=RALLELIA")

            Call CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' This runs whether Mostrar succeeded or failed, and the state check skips Close when
            ' Open itself threw.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Sub Mostrar()

        Try
            Dim Sql1 As String = Nothing
            ' OLE DB binds positional ? markers by order, so the "@COD_SUC" name given below does
            ' not affect binding.
            Sql1 = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim adp1 As New System.Data.OleDb.OleDbDataAdapter(Sql1, CnOleDB)
            adp1.SelectCommand.Parameters.AddWithValue("@COD_SUC", txtCodSuc.Text)

            ' Clearing first stops rows from an earlier call from staying in the table.
            dsComprRetencion.CONTROL.Clear()
            adp1.Fill(dsComprRetencion, "CONTROL")


            Dim Sql2 As String = Nothing
            Sql2 = "SELECT  *FROM PROVEEDO WHERE COD_PROV = ?"
            Dim adp2 As New System.Data.OleDb.OleDbDataAdapter(Sql2, CnOleDB)
            adp2.SelectCommand.Parameters.AddWithValue("@COD_PROV", txtCodProv.Text)
            Me.dsComprRetencion.PROVEEDO.Clear()
            adp2.Fill(Me.dsComprRetencion, "PROVEEDO")

            Dim sql3 As String = Nothing
            sql3 = "SELECT *FROM CTAPAG WHERE ID = ?"
            Dim adp3 As New System.Data.OleDb.OleDbDataAdapter(sql3, CnOleDB)
            adp3.SelectCommand.Parameters.AddWithValue("@ID", txtIdCarga.Text)
            Me.dsComprRetencion.CTAPAG.Clear()
            adp3.Fill(Me.dsComprRetencion, "CTAPAG")

            Dim sql4 As String = Nothing
            sql4 = "SELECT *FROM SUPAG WHERE COD_PAGO = ?"
            Dim adp4 As New System.Data.OleDb.OleDbDataAdapter(sql4, CnOleDB)
            adp4.SelectCommand.Parameters.AddWithValue("@COD_PAGO", txtCodPago.Text)
            Me.dsComprRetencion.SUPAG.Clear()
            adp4.Fill(Me.dsComprRetencion, "SUPAG")

            ' The refresh comes after all four fills, so the report renders every table together.
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Public Sub SalirReporte()
        Me.Close()
    End Sub


End Class
