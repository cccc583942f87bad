' Loads the data for an inventory-outflow report. On load, the form builds an OLE DB connection to
' SQL Server from global server, instance and credential settings, then calls Mostrar. Mostrar
' fills six tables of the typed dataset dsSalidaInv, each filtered by a value read from a text box
' on the form, and then refreshes ReportViewer1. The connection stays open only while the form
' loads. Pressing Escape closes the form through SalirReporte.
Imports System.Data.OleDb

Public Class rpSalidasInv
    ''' <summary>
    ''' Created and opened in Load. Mostrar runs all its adapters on it, so the connection must
    ''' exist before Mostrar is called.
    ''' </summary>
    Private CnOleDB As OleDbConnection

    Private Sub rpSalidasInv_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If (e.KeyCode = Keys.Escape) Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpSalidasInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;" + _
            "driver={SQL Server};server=" + Globalvariables.NomServer + "\" + Globalvariables.cInstanciaSQL + ";" + _
            "uid=" + Globalvariables.cUserConexion + ";" + _
            "pwd=" + Globalvariables.cUserPassword + ";database=RALLELIA"

            ' Opened once here so that the six fills in Mostrar share one open connection.
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The state is checked because an error can occur before Open succeeds. The connection
            ' is closed only if it was actually opened.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Sub Mostrar()
        Dim sConsulta As String
        Dim sConsulta1 As String
        Dim sConsulta2 As String
        Dim sConsulta3 As String
        Dim sConsulta4 As String
        Dim sConsulta5 As String
        Try
            sConsulta = Nothing
            sConsulta = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim adapter As New OleDbDataAdapter(sConsulta, CnOleDB)
            ' OLE DB binds parameters by position, so the "?" name is ignored. The order of the
            ' AddWithValue calls must match the order of the placeholders.
            adapter.SelectCommand.Parameters.AddWithValue("?", txtCodSuc.Text)
            ' Clearing the table first means a repeated call replaces the rows instead of adding
            ' to them.
            dsSalidaInv.CONTROL.Clear()
            adapter.Fill(dsSalidaInv, "CONTROL")

            sConsulta1 = Nothing
            sConsulta1 = "SELECT *FROM EMPL WHERE COD_EMP = ?"
            Dim adapter1 As New OleDbDataAdapter(sConsulta1, CnOleDB)
            adapter1.SelectCommand.Parameters.AddWithValue("?", txtEmpleado.Text)
            dsSalidaInv.EMPL.Clear()
            adapter1.Fill(dsSalidaInv, "EMPL")

            sConsulta2 = Nothing
            sConsulta2 = "SELECT *FROM SALIDA WHERE NRO_DOC = ?"
            Dim adapter2 As New OleDbDataAdapter(sConsulta2, CnOleDB)
            adapter2.SelectCommand.Parameters.AddWithValue("?", txtDocumento.Text)
            dsSalidaInv.SALIDA.Clear()
            adapter2.Fill(dsSalidaInv, "SALIDA")

            sConsulta3 = Nothing
            sConsulta3 = "SELECT *FROM INVTRA WHERE NRO_DOC = ?" + "  and Transac = ?"
            Dim adapter3 As New OleDbDataAdapter(sConsulta3, CnOleDB)
            ' The first value binds to NRO_DOC and the second to Transac.
            adapter3.SelectCommand.Parameters.AddWithValue("?", txtDocumento.Text)
            adapter3.SelectCommand.Parameters.AddWithValue("?", txtTransac.Text)
            dsSalidaInv.INVTRA.Clear()
            adapter3.Fill(dsSalidaInv, "INVTRA")

            sConsulta4 = Nothing
            sConsulta4 = "SELECT *FROM SALIDAS WHERE COD_SALIDA = ?"
            Dim adapter4 As New OleDbDataAdapter(sConsulta4, CnOleDB)
            adapter4.SelectCommand.Parameters.AddWithValue("?", txtsalida.Text)
            dsSalidaInv.SALIDAS.Clear()
            adapter4.Fill(dsSalidaInv, "SALIDAS")

            sConsulta5 = Nothing
            sConsulta5 = "SELECT *FROM NOM_CATE WHERE COD_USO = '08' AND COD_DEFI = ?"
            Dim adapter5 As New OleDbDataAdapter(sConsulta5, CnOleDB)
            adapter5.SelectCommand.Parameters.AddWithValue("?", txtNom_Cate.Text)
            dsSalidaInv.NOM_CATE.Clear()
            adapter5.Fill(dsSalidaInv, "NOM_CATE")

            ' The report is refreshed only after all six fills finish. If any fill throws, the
            ' refresh is skipped and the error text is shown instead.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Public, so code outside this form can close the report. The Escape handler also calls it.
    ''' </summary>
    Public Sub SalirReporte()
        Me.Close()
    End Sub
End Class
