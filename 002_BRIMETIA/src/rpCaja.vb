' Fills the typed dataset dsCaja with one company row, the cash lines of one transaction and the
' rows of one account, then refreshes the report viewer. The Load handler opens the OLE DB
' connection, calls Mostrar and closes the connection in Finally, so Mostrar runs only while it is
' open. Its filter values are read from the form's text boxes. Pressing Escape closes the form.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Public Class rpCaja
    Dim CnOleDB As OleDbConnection
    Private Sub rpCaja_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpCaja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New System.Data.OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & _
             ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()

        Catch EX As Exception
            MessageBox.Show(Err.Description)
        Finally
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub
    Sub Mostrar()
        Try
            Dim Select_Str As String = Nothing
            Select_Str = "SELECT *FROM GEMPRESA WHERE COD_EMP = ?"
            Dim Da As OleDbDataAdapter = New OleDbDataAdapter(Select_Str, CnOleDB)
            ' OLE DB matches ? placeholders by position, not by name, so each value must be added
            ' in placeholder order.
            Da.SelectCommand.Parameters.AddWithValue("@COD_EMP", txtCodEmpresa.Text)
            ' Fill appends rows, so the table is cleared first to keep earlier results from mixing
            ' in.
            dsCaja.GEMPRESA.Clear()
            Da.Fill(dsCaja, "GEMPRESA")

            Dim queryString As [String] = Nothing
            Dim queryString1 As [String] = Nothing
            queryString = "SELECT  *FROM ITCAJA WHERE IdTrans = ?"

            Dim command As OleDbDataAdapter = New OleDbDataAdapter(queryString, CnOleDB)
            command.SelectCommand.Parameters.AddWithValue("@IdTrans", txtId.Text)
            dsCaja.ITCAJA.Clear()
            command.Fill(dsCaja, "ITCAJA")

            queryString1 = "SELECT *FROM SUBAN WHERE NRO_CTA = ?"
            Dim command1 As OleDbDataAdapter = New OleDbDataAdapter(queryString1, CnOleDB)
            command1.SelectCommand.Parameters.AddWithValue("@NRO_CTA", txtNroCta.Text)
            dsCaja.SUBAN.Clear()
            command1.Fill(dsCaja, "SUBAN")

            ' The viewer re-renders only after all three tables are filled.
            Me.ReportViewer1.RefreshReport()

        Catch EX As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Sub SalirReporte()
        Me.Close()
    End Sub
End Class
