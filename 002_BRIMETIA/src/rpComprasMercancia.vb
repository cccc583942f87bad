' Builds the data behind a purchase report form. On load it opens an OLE DB connection to SQL
' Server from global settings, and Mostrar fills each dsCompras table with one lookup keyed by a
' text box: branch, supplier, employee, order lines, currency and tax. Totals typed on the form
' are staged in a Totaliza table through ConexionesBD.Cn, read back over the OLE DB connection,
' then dropped. The connection is closed in Finally only after Mostrar returns, so every Fill
' relies on it being open.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Public Class rpComprasMercancia
    Dim CnOleDB As OleDbConnection
    Private Sub rpComprasMercancia_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then SalirReporte()

    End Sub
    Private Sub rpComprasMercancia_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Runs before Mostrar, which uses ConexionesBD.Cn for all Totaliza statements.
        ConexionesBD.ConectADO()
        Try
            Me.CnOleDB = New OleDbConnection
            Me.CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & Globalvariables.NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The state check skips Close when Open itself failed.
            If (CnOleDB.State = ConnectionState.Open) Then
                Me.CnOleDB.Close()
            End If
        End Try
    End Sub

    Sub Mostrar()

     
        ' The table must exist before the DELETE and INSERT below.
        bdTemporal()
        Try
            ConexionesBD.Cn.Execute("DELETE FROM Totaliza")
            ConexionesBD.Cn.Execute("Insert Into Totaliza(DOCUMENTO,EXENTO,GRAVABLE,DESCUENTO,IMPUESTO,Total) Values ('" & Convert.ToDouble(txtPedido.Text) & "','" & Convert.ToDouble(txtExen.Text) & "','" & Convert.ToDouble(txtGrab.Text) & "','" & Convert.ToDouble(txtDscto.Text) & "','" & Convert.ToDouble(txtImpu.Text) & "','" & Convert.ToDouble(txtTotal.Text) & "')")


            Dim sel As String
            sel = Nothing
            ' OLE DB binds "?" placeholders by position, so the parameter names added below do not
            ' matter.
            sel = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim da As New OleDbDataAdapter(sel, Me.CnOleDB)
            da.SelectCommand.Parameters.AddWithValue("@COD_SUC", txtCodSuc.Text)
            Me.dsCompras.CONTROL.Clear()
            da.Fill(Me.dsCompras, "CONTROL")

            Dim selPro As String

            selPro = Nothing
            selPro = "SELECT  *FROM PROVEEDO WHERE COD_PROV = ?"
            Dim dap As New OleDbDataAdapter(selPro, Me.CnOleDB)
            dap.SelectCommand.Parameters.AddWithValue("@COD_PROV", txtCodProv.Text)
            Me.dsCompras.PROVEEDO.Clear()
            dap.Fill(Me.dsCompras, "PROVEEDO")
            Dim SelEmplea As String
            SelEmplea = Nothing
            SelEmplea = "SELECT *FROM EMPL WHERE COD_EMP = ?"
            Dim dae As New OleDbDataAdapter(SelEmplea, Me.CnOleDB)
            dae.SelectCommand.Parameters.AddWithValue("@COD_EMP", txtEmpleado.Text)
            Me.dsCompras.EMPL.Clear()
            dae.Fill(Me.dsCompras, "EMPL")
            Dim SelSiped As String
            SelSiped = Nothing
            ' "A" selects SIPEDPRE and empty text selects SIPED. Any other value leaves SelSiped
            ' as Nothing, so the Fill fails and the Catch shows the error. Either query fills the
            ' SIPED table.
            If txtPreCarga.Text = "A" Then SelSiped = "SELECT *FROM SIPEDPRE WHERE NRO_PEDI = ?"
            If txtPreCarga.Text = Nothing Then SelSiped = "SELECT *FROM SIPED WHERE NRO_PEDI = ?"


            Dim das As New OleDbDataAdapter(SelSiped, Me.CnOleDB)
            das.SelectCommand.Parameters.AddWithValue("@NRO_PEDI", txtPedido.Text)
            Me.dsCompras.SIPED.Clear()
            das.Fill(Me.dsCompras, "SIPED")

            Dim SelMon As String
            SelMon = Nothing
            SelMon = "SELECT *FROM SUMON WHERE CODIGO = ?"
            Dim dam As New OleDbDataAdapter(SelMon, Me.CnOleDB)
            dam.SelectCommand.Parameters.AddWithValue("@CODIGO", txtCodMoneda.Text)
            Me.dsCompras.SUMON.Clear()
            dam.Fill(Me.dsCompras, "SUMON")

            Dim SelIva As String
            SelIva = Nothing
            SelIva = "SELECT *FROM IVA WHERE TIPO = ?"
            Dim daj As New OleDbDataAdapter(SelIva, Me.CnOleDB)
            daj.SelectCommand.Parameters.AddWithValue("@TIPO", txtTpo_Imp.Text)
            Me.dsCompras.IVA.Clear()
            daj.Fill(Me.dsCompras, "IVA")
            Dim SelTotaliza As String

            SelTotaliza = Nothing
            ' The number is concatenated back as text, so "1520" becomes '1520' and matches the
            ' float stored by the insert.
            SelTotaliza = "SELECT *FROM Totaliza WHERE DOCUMENTO = '" & Convert.ToDouble(txtPedido.Text) & "'"
            Dim dak As New OleDbDataAdapter(SelTotaliza, Me.CnOleDB)
            Me.dsCompras.Totaliza.Clear()
            dak.Fill(Me.dsCompras, "Totaliza")

            Me.ReportViewer1.RefreshReport()
            ' The table is dropped only after the report has its data. On an earlier exception it
            ' stays, and the next run's DELETE clears its old rows.
            ConexionesBD.Cn.Execute("DROP TABLE Totaliza")
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Sub SalirReporte()
        Me.Close()

    End Sub


    Sub bdTemporal()
        Try
            ' Errors are ignored, so an existing Totaliza table is reused.
            ConexionesBD.Cn.Execute("CREATE TABLE Totaliza (DOCUMENTO float null,EXENTO float   NULL,GRAVABLE float   NULL,DESCUENTO float  NULL,IMPUESTO float  NULL,Total float NULL)")
        Catch ex As Exception

        End Try
    End Sub

End Class
