''' <summary>
''' Opens an OLE DB connection to the RALLELIA SQL Server database when the form loads, then fills
''' the CONTROL, EMPL and AJUSTE tables of dsAjusteInv using the branch, employee and document text
''' boxes as filters, and refreshes ReportViewer1. CnOleDB is shared, so Mostrar expects the
''' connection the load handler has already opened. Pressing Escape closes the form.
''' </summary>
Public Class rpAjusteInv
    Private CnOleDB As OleDb.OleDbConnection

    Private Sub rpAjusteInv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Windows.Forms.Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpAjusteInv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection
            ' Server and instance are joined with a backslash to form a named-instance address,
            ' and the credentials come from variables defined outside this class.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};" & _
                                                      "server=" & NomServer & "\" & cInstanciaSQL & _
                                                        ";uid=" & cUserConexion & _
                                                       ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The connection is closed whether or not loading failed, so it is not held open while
            ' the report is shown.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub

    Sub Mostrar()
        Try
            Dim cSQL As String = Nothing
            Dim cSQLEMPL As String = Nothing
            Dim cSQLAJU As String = Nothing

            cSQL = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim da As New OleDb.OleDbDataAdapter(cSQL, CnOleDB)
            ' OLE DB binds ? markers by position, so the order of parameters matters more than
            ' their names.
            da.SelectCommand.Parameters.AddWithValue("COD_SUC", txtCodSuc.Text)
            ' Each table is cleared before it is filled so rows from an earlier call are replaced,
            ' not appended.
            Me.dsAjusteInv.CONTROL.Clear()
            da.Fill(Me.dsAjusteInv, "CONTROL")

            cSQLEMPL = Nothing
            cSQLEMPL = "SELECT *FROM EMPL WHERE COD_EMP = ?"
            Dim da1 As New OleDb.OleDbDataAdapter(cSQLEMPL, CnOleDB)
            da1.SelectCommand.Parameters.AddWithValue("COD_EMP", txtEmpleado.Text)
            Me.dsAjusteInv.EMPL.Clear()
            da1.Fill(Me.dsAjusteInv, "EMPL")

            cSQLAJU = Nothing
            cSQLAJU = "SELECT *FROM AJUSTE WHERE NRO_PEDI = ?"
            Dim da2 As New OleDb.OleDbDataAdapter(cSQLAJU, CnOleDB)
            da2.SelectCommand.Parameters.AddWithValue("NRO_PEDI", txtDocumento.Text)
            Me.dsAjusteInv.AJUSTE.Clear()
            da2.Fill(Me.dsAjusteInv, "AJUSTE")

            ' The report refreshes only after all three fills, so it renders the complete dataset.
            ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Public Sub SalirReporte()
        Me.Close()
    End Sub

End Class
