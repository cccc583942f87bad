' Report form that, when loaded, opens an OLE DB connection to a SQL Server database and fills
' four tables of a typed dataset, each filtered by a text box value. It then refreshes the report
' viewer and closes the connection. Pressing Escape closes the form.
Imports System.Data.OleDb

Public Class rpDesincorpora
    ''' <summary>
    ''' Shared by the Load handler and Mostrar. It is open only while Load runs.
    ''' </summary>
    Dim CnOleDB As OleDbConnection

    Private Sub rpDesincorpora_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub


    Private Sub rpDesincorpora_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()

            ' Mostrar runs inside the Try, before Finally closes the connection, so all four fills
            ' use the open connection.
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The state check avoids closing a connection that failed to open.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Sub Mostrar()
        Try
            'CONTROL
            Dim strSQL As String = Nothing
            strSQL = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim daCONTROL As New OleDbDataAdapter(strSQL, CnOleDB)
            ' OLE DB binds "?" placeholders by position, not by name, so each value must be added
            ' in query order.
            daCONTROL.SelectCommand.Parameters.AddWithValue("?", txtCodSuc.Text)
            ' Clearing first keeps rows from an earlier call from piling up with the new ones,
            ' because Fill adds to what the table already holds.
            Me.dsDesincorporaOT.CONTROL.Clear()
            daCONTROL.Fill(dsDesincorporaOT, "CONTROL")

            'DATOCLIE
            Dim strSQL1 As String = Nothing
            strSQL1 = "SELECT  *FROM DATOCLIE WHERE CED_CLIE = ?"
            Dim daFACTURA As New OleDbDataAdapter(strSQL1, CnOleDB)
            daFACTURA.SelectCommand.Parameters.AddWithValue("?", txtCedula.Text)
            Me.dsDesincorporaOT.DATOCLIE.Clear()
            daFACTURA.Fill(dsDesincorporaOT, "DATOCLIE")

            'SUDESSOB
            Dim strSQL2 As String = Nothing
            strSQL2 = "SELECT *FROM SUDESSOB WHERE NRO_ORDEN = ?"
            Dim daSUDESSOB As New OleDbDataAdapter(strSQL2, CnOleDB)
            daSUDESSOB.SelectCommand.Parameters.AddWithValue("?", txtOrden.Text)
            Me.dsDesincorporaOT.SUDESSOB.Clear()
            daSUDESSOB.Fill(dsDesincorporaOT, "SUDESSOB")

            'SUDESSO1
            Dim strSQL3 As String = Nothing
            strSQL3 = "SELECT *FROM SUDESSO1 WHERE NRO_ORDEN = ?"
            Dim daSUDESSO1 As New OleDbDataAdapter(strSQL3, CnOleDB)
            ' The same order number filters both SUDESSOB and SUDESSO1.
            daSUDESSO1.SelectCommand.Parameters.AddWithValue("?", txtOrden.Text)
            Me.dsDesincorporaOT.SUDESSO1.Clear()
            daSUDESSO1.Fill(dsDesincorporaOT, "SUDESSO1")



            'Mostrar Reporte
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Err.Description holds the message of the exception just caught.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

  
    Public Sub SalirReporte()
        Me.Close()
    End Sub
End Class
