' Form that shows a payment-detail report for one sale document. On load it opens an OLE DB
' connection to SQL Server from the global settings and calls Mostrar. Mostrar fills three tables
' of dsAbonos from the branch code, client ID, sale type and document number in the form's text
' boxes, then redraws the viewer. Escape closes the form.
Imports System.Data.OleDb

Public Class rpDetallePagos
    Dim CnOleDB As OleDb.OleDbConnection

    Private Sub rpDetallePagos_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Call SalirReporte()
        End If
    End Sub

    Private Sub rpDetallePagos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Lets the form's KeyUp see Escape even while a child control has focus.
        Me.KeyPreview = True
        Try
            CnOleDB = New System.Data.OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & Globalvariables.NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The report reads from dsAbonos, so the connection can close. A later call to Mostrar
            ' works because Fill opens a closed connection itself.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub

    Public Sub Mostrar()
        Try
            Dim sSQLCtrl As String = Nothing
            sSQLCtrl = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim daControl As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sSQLCtrl, CnOleDB)
            ' OLE DB matches ? placeholders by position, not by name.
            daControl.SelectCommand.Parameters.AddWithValue("@COD_SUC", txtCodSuc.Text)
            ' Fill appends rows, so each table is cleared first to stop repeated calls from
            ' stacking results.
            dsAbonos.CONTROL.Clear()
            daControl.Fill(dsAbonos, "CONTROL")

            Dim sSQLClie As String = Nothing
            sSQLClie = "SELECT  *FROM DATOCLIE WHERE CED_CLIE = ?"
            Dim daDatoClie As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sSQLClie, CnOleDB)
            daDatoClie.SelectCommand.Parameters.AddWithValue("@CED_CLIE", txtCedula.Text)
            dsAbonos.DATOCLIE.Clear()
            daDatoClie.Fill(dsAbonos, "DATOCLIE")


            Dim sSQLPagos As String = Nothing
            ' The filter leaves out rows whose Nro_Pago is 1.
            sSQLPagos = "SELECT *FROM PAGOS WHERE TIPO_VENTA = ? and NRO_DOCU = ? and Nro_Pago > '" & 1 & "'"
            Dim daPagos As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sSQLPagos, CnOleDB)
            daPagos.SelectCommand.Parameters.AddWithValue("@TIPO_VENTA", txtTpoVta.Text)
            ' Must follow the TIPO_VENTA parameter to match the order of the placeholders.
            daPagos.SelectCommand.Parameters.AddWithValue("@NRO_DOCU", txtOrden.Text)
            dsAbonos.PAGOS.Clear()
            daPagos.Fill(dsAbonos, "PAGOS")

            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Sub SalirReporte()
        Me.Close()
    End Sub
End Class
