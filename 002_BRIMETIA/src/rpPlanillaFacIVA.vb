' Loads a report form: on load it opens an OLE DB connection to SQL Server, fills three tables of
' the dsComprRetencion dataset and refreshes the report viewer. The three queries are keyed by the
' values already in the txtCodSuc, txtCodProv and txtIdCarga text boxes. Mostrar needs the
' connection opened by Load, which closes it afterwards. Pressing Escape closes the form.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data

Public Class rpPlanillaFacIVA

    Private CnOleDB As OleDbConnection

    Private Sub rpPlanillaFacIVA_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpPlanillaFacIVA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            ' The server part is built as server\instance, and the credentials come from shared
            ' variables.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" + NomServer + "\" + cInstanciaSQL + ";uid=" + cUserConexion + ";pwd=" + cUserPassword + ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)

        Finally
            ' Runs whether or not Mostrar succeeded, so the connection is never left open after
            ' loading.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If

        End Try
    End Sub

    Sub Mostrar()
        Try
            'Tabla de período
            Dim consulta As String = Nothing
            consulta = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim dataAdapter1 As New OleDbDataAdapter(consulta, CnOleDB)
            ' OLE DB placeholders are positional, so the "?" name is ignored and the text box
            ' string fills the only parameter.
            dataAdapter1.SelectCommand.Parameters.AddWithValue("?", txtCodSuc.Text)
            ' Fill appends rows, so clearing first keeps only the rows matching the current
            ' filter.
            dsComprRetencion.CONTROL.Clear()
            dataAdapter1.Fill(dsComprRetencion, "CONTROL")

            Dim consulta1 As String = Nothing
            consulta1 = "SELECT  *FROM PROVEEDO WHERE COD_PROV = ?"
            Dim dataAdapter2 As New OleDbDataAdapter(consulta1, CnOleDB)
            dataAdapter2.SelectCommand.Parameters.AddWithValue("?", txtCodProv.Text)
            dsComprRetencion.PROVEEDO.Clear()
            dataAdapter2.Fill(dsComprRetencion, "PROVEEDO")

            Dim consulta2 As String = Nothing
            consulta2 = "SELECT *FROM CTAPAG WHERE ID = ?"
            Dim dataAdapter3 As New OleDbDataAdapter(consulta2, CnOleDB)
            dataAdapter3.SelectCommand.Parameters.AddWithValue("?", txtIdCarga.Text)
            dsComprRetencion.CTAPAG.Clear()
            dataAdapter3.Fill(dsComprRetencion, "CTAPAG")

            ' Runs only after all three fills, so the report renders with the complete data.
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' Errors are caught here, so the Catch in Load never sees a failed query.
            MessageBox.Show(Err.Description)

        End Try


    End Sub

    Sub SalirReporte()
        Me.Close()
    End Sub

End Class
