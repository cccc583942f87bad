' On load, opens an OLE DB connection to SQL Server, fills three tables of dsComprRetencion with
' rows matching txtCodSuc, txtCodProv and txtIdCarga, and refreshes ReportViewer1. Mostrar relies
' on the connection that Load opens and then closes. Escape closes the form.
Imports System.Data.OleDb
Public Class rpPlanillaNcIVA
    Dim CnOleDB As OleDbConnection

    Private Sub rpPlanillaNcIVA_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If (e.KeyCode = Keys.Escape) Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpPlanillaNcIVA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection

            ' Server, instance and credentials come from values outside this class; the database
            ' name is fixed.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" + NomServer & "\" + cInstanciaSQL & ";uid=" + cUserConexion & ";pwd=" + cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Checked so a failed Open is not followed by Close.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub

    Sub Mostrar()
        Try
            Dim Consulta1 As String = Nothing
            ' OLE DB binds "?" by position, so the parameter name below does not affect matching.
            Consulta1 = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim Adap1 As New OleDbDataAdapter(Consulta1, CnOleDB)
            Adap1.SelectCommand.Parameters.AddWithValue("@COD_SUC", txtCodSuc.Text)
            ' Clearing first stops rows from an earlier fill piling up with the new ones.
            dsComprRetencion.CONTROL.Clear()
            Adap1.Fill(dsComprRetencion, "CONTROL")


            Dim Consulta As String = Nothing
            Consulta = "SELECT  *FROM PROVEEDO WHERE COD_PROV = ?"
            Dim Adapter As New OleDbDataAdapter(Consulta, CnOleDB)
            Adapter.SelectCommand.Parameters.AddWithValue("@COD_PROV", txtCodProv.Text)
            dsComprRetencion.PROVEEDO.Clear()
            Adapter.Fill(dsComprRetencion, "PROVEEDO")

            Dim Consulta2 As String = Nothing
            Consulta2 = "SELECT *FROM CTANC WHERE ID = ?"
            Dim Adap2 As New OleDbDataAdapter(Consulta2, CnOleDB)
            Adap2.SelectCommand.Parameters.AddWithValue("@ID", txtIdCarga.Text)
            dsComprRetencion.CTANC.Clear()
            Adap2.Fill(dsComprRetencion, "CTANC")

            ' Reached only if all three fills succeed; any error skips the refresh.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Sub SalirReporte()
        Me.Close()
    End Sub

End Class
