' Loads a cash-closing report's dataset from the database and refreshes its viewer. On load, the
' form opens one OleDb connection and runs Mostrar to fill seven dataset tables. It then closes
' the connection whether or not loading failed. The two CAJA tables load whole, while the order,
' invoice, credit-note and commission tables are filtered by the date text in txtFecCierre.
' Pressing Escape closes the form.
Imports System.Data.OleDb
Public Class rpCuadreCaja
    ''' <summary>
    ''' Shared by Load and Mostrar, so Mostrar only works while Load holds it open.
    ''' </summary>
    Dim CnOleDB As OleDbConnection
    Private Sub rpCuadreCaja_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub
    Private Sub rpCuadreCaja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally

            ' The state is checked because Open itself may have failed. Closing only after Mostrar
            ' lets every Fill reuse the one open connection.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub
    Sub Mostrar()
        Try
            Dim SQL As String = Nothing
            SQL = "SELECT *FROM CAJA"
            Dim Tabla1 As New OleDb.OleDbDataAdapter(SQL, CnOleDB)
            ' Each table is cleared before Fill, so a reload replaces rows instead of appending
            ' them.
            dsCuadreCaja.CAJA.Clear()
            Tabla1.Fill(dsCuadreCaja, "CAJA")

            Dim SQL1 As String = Nothing
            SQL1 = "SELECT *FROM CAJA_1"
            Dim Tabla2 As New OleDb.OleDbDataAdapter(SQL1, CnOleDB)
            dsCuadreCaja.CAJA_1.Clear()
            Tabla2.Fill(dsCuadreCaja, "CAJA_1")

            Dim SQL2 As String = Nothing
            SQL2 = "SELECT *FROM SUORD WHERE FEC_ORDEN = ? and STATUS_VTAS = 'A'"
            Dim Tabla3 As New OleDb.OleDbDataAdapter(SQL2, CnOleDB)
            ' OleDb binds parameters by position, so the "?" name is ignored and the date goes as
            ' the raw textbox text.
            Tabla3.SelectCommand.Parameters.AddWithValue("?", txtFecCierre.Text)
            dsCuadreCaja.ORD_PROCE.Clear()
            Tabla3.Fill(dsCuadreCaja, "ORD_PROCE")

            Dim SQL3 As String = Nothing
            ' Orders with STATUS_VTAS 'C' are matched on FEC_FACT, while the 'A' orders above use
            ' FEC_ORDEN.
            SQL3 = "SELECT *FROM SUORD WHERE FEC_FACT = ? and STATUS_VTAS = 'C'"
            Dim Tabla4 As New OleDb.OleDbDataAdapter(SQL3, CnOleDB)
            Tabla4.SelectCommand.Parameters.AddWithValue("?", txtFecCierre.Text)
            dsCuadreCaja.ORD_CANCE.Clear()
            Tabla4.Fill(dsCuadreCaja, "ORD_CANCE")

            Dim SQL4 As String = Nothing
            SQL4 = "SELECT *FROM SUFAC WHERE FEC_FAC = ?"
            Dim Tabla5 As New OleDb.OleDbDataAdapter(SQL4, CnOleDB)
            Tabla5.SelectCommand.Parameters.AddWithValue("?", txtFecCierre.Text)
            dsCuadreCaja.SUFAC.Clear()
            Tabla5.Fill(dsCuadreCaja, "SUFAC")

            Dim SQL5 As String = Nothing
            SQL5 = "SELECT *FROM SUNOC WHERE FEC_NOTA = ?"
            Dim Tabla6 As New OleDb.OleDbDataAdapter(SQL5, CnOleDB)
            Tabla6.SelectCommand.Parameters.AddWithValue("?", txtFecCierre.Text)
            dsCuadreCaja.SUNOC.Clear()
            Tabla6.Fill(dsCuadreCaja, "SUNOC")

            Dim SQL6 As String = Nothing
            SQL6 = "SELECT *FROM tmpCOMIC WHERE FEC_CAN = ?"
            Dim Tabla7 As New OleDb.OleDbDataAdapter(SQL6, CnOleDB)
            Tabla7.SelectCommand.Parameters.AddWithValue("?", txtFecCierre.Text)
            dsCuadreCaja.COMISION.Clear()
            ' tmpCOMIC rows land in the table named COMISION, just as SUORD feeds both ORD_PROCE
            ' and ORD_CANCE.
            Tabla7.Fill(dsCuadreCaja, "COMISION")

            ' Reached only when all seven fills succeed; any failure skips the refresh and just
            ' shows the error.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
