' Shows a purchase report. On load it opens an OleDb connection from shared server settings, then
' Mostrar fills the dataset tables behind ReportViewer1 with lookups keyed by the form's text
' boxes, and refreshes the report. Totals typed on the form go through the scratch table Totaliza:
' bdTemporal creates it, Mostrar inserts one row, reads it back and drops it. CnOleDB must be open
' while Mostrar runs. It is closed again once the report has its data.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

Public Class rpComprasServicio

    Private CnOleDB As OleDbConnection

    Private Sub rpComprasServicio_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.KeyCode = Keys.Escape Then
            Call SalirReporte()
        End If

    End Sub

    Private Sub rpComprasServicio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Done before opening CnOleDB, so the Cn statements in Mostrar and bdTemporal can run.
        ConexionesBD.ConectADO()
        Try
            CnOleDB = New OleDbConnection()
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Closed whether Mostrar succeeded or not; the filled dataset tables stay in memory
            ' for the report.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub

    Sub Mostrar()
        ' Totaliza must exist before the DELETE and INSERT below run.
        Call bdTemporal()
        Try

            Cn.Execute("DELETE FROM Totaliza")
            Cn.Execute("Insert Into Totaliza(DOCUMENTO,EXENTO,GRAVABLE,DESCUENTO,IMPUESTO,Total) Values ('" & Convert.ToDouble(txtPedido.Text) & "','" & Convert.ToDouble(txtExen.Text) & "','" & Convert.ToDouble(txtGrab.Text) & "','" & Convert.ToDouble(txtDscto.Text) & "','" & Convert.ToDouble(txtImpu.Text) & "','" & Convert.ToDouble(txtTotal.Text) & "')")
            'DSCOMPRAS
            Dim qry As String = Nothing
            qry = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim myData1 As New OleDbDataAdapter(qry, CnOleDB)
            myData1.SelectCommand.Parameters.AddWithValue("?", txtCodSuc.Text)
            ' Each table is cleared before Fill, so rows from earlier runs are not merged with the
            ' new ones.
            dsCompras.CONTROL.Clear()
            myData1.Fill(dsCompras, "CONTROL")

            Dim qry1 As String = Nothing
            qry1 = "SELECT  *FROM PROVEEDO WHERE COD_PROV = ?"
            Dim myData2 As New OleDbDataAdapter(qry1, CnOleDB)
            myData2.SelectCommand.Parameters.AddWithValue("?", txtCodProv.Text)
            dsCompras.PROVEEDO.Clear()
            myData2.Fill(dsCompras, "PROVEEDO")

            Dim qry2 As String = Nothing
            qry2 = "SELECT *FROM EMPL WHERE COD_EMP = ?"
            Dim myData3 As New OleDbDataAdapter(qry2, CnOleDB)
            myData3.SelectCommand.Parameters.AddWithValue("?", txtEmpleado.Text)
            dsCompras.EMPL.Clear()
            myData3.Fill(dsCompras, "EMPL")

            Dim qry3 As String = Nothing
            qry3 = "SELECT *FROM SIPEDS WHERE NRO_PEDI = ?"
            Dim myData4 As New OleDbDataAdapter(qry3, CnOleDB)
            myData4.SelectCommand.Parameters.AddWithValue("?", txtPedido.Text)
            dsCompras.SIPEDS.Clear()
            myData4.Fill(dsCompras, "SIPEDS")

            Dim qry4 As String = Nothing
            qry4 = "SELECT *FROM SUMON WHERE CODIGO = ?"
            Dim myData5 As New OleDbDataAdapter(qry4, CnOleDB)
            myData5.SelectCommand.Parameters.AddWithValue("?", txtCodMoneda.Text)
            dsCompras.SUMON.Clear()
            myData5.Fill(dsCompras, "SUMON")

            Dim qry5 As String = Nothing
            qry5 = "SELECT *FROM IVA WHERE TIPO = ?"
            Dim myData6 As New OleDbDataAdapter(qry5, CnOleDB)
            myData6.SelectCommand.Parameters.AddWithValue("?", txtTpo_Imp.Text)
            dsCompras.IVA.Clear()
            myData6.Fill(dsCompras, "IVA")

            Dim qry6 As String = Nothing
            ' Uses the same converted order number that the INSERT stored in DOCUMENTO.
            qry6 = "SELECT *FROM Totaliza WHERE DOCUMENTO = '" & Convert.ToDouble(txtPedido.Text) & "'"
            Dim myData7 As New OleDbDataAdapter(qry6, CnOleDB)
            dsCompras.Totaliza.Clear()
            myData7.Fill(dsCompras, "Totaliza")

            ReportViewer1.RefreshReport()
            ' Runs only after every Fill succeeded, so the report keeps its data once the table is
            ' gone.
            Call Cn.Execute("DROP TABLE Totaliza")

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Sub SalirReporte()
        Me.Close()
    End Sub

    Sub bdTemporal()
        Try
            ' If Totaliza is still there from a failed run, CREATE fails and the message is shown.
            ' Mostrar then goes on with the existing table.
            Cn.Execute("CREATE TABLE Totaliza (DOCUMENTO float null,EXENTO float   NULL,GRAVABLE float   NULL,DESCUENTO float  NULL,IMPUESTO float  NULL,Total float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
