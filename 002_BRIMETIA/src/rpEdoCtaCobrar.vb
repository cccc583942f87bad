' Shows a report form: the load handler connects to the RALLELIA database with the shared server
' and login settings, then calls Mostrar to fill three tables of dsCaja1 and refresh
' ReportViewer1, and closes the connection in its Finally block. Each table is filtered by the
' current text of one form text box, and pressing Escape closes the form.
Imports System.Data.OleDb

Public Class rpEdoCtaCobrar
    Private CnOleDB As OleDbConnection

    Private Sub rpEdoCtaCobrar_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub

    Private Sub rpEdoCtaCobrar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()

            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            If (CnOleDB.State = ConnectionState.Open) Then CnOleDB.Close()
        End Try
    End Sub

    Public Sub Mostrar()
        Try
            'Tabla CONTROL'
            Dim StrQuery As String = Nothing
            StrQuery = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim daControl As New OleDbDataAdapter(StrQuery, CnOleDB)
            ' Values are bound to the ? placeholders by position rather than by the @ name, so a
            ' query with more placeholders needs its values added in the same order as in the SQL.
            daControl.SelectCommand.Parameters.AddWithValue("@COD_SUC", txtCodSuc.Text)
            ' Clearing before Fill stops rows from an earlier Mostrar call from accumulating in
            ' the table the report reads.
            dsCaja1.CONTROL.Clear()
            daControl.Fill(dsCaja1, "CONTROL")

            '-----------------------------------
            'Tabla EMPL'
            Dim StrQuery2 As String = Nothing
            StrQuery2 = "SELECT *FROM EMPL WHERE COD_EMP = ?"
            Dim daControl2 As New OleDbDataAdapter(StrQuery2, CnOleDB)
            daControl2.SelectCommand.Parameters.AddWithValue("@COD_EMP", txtEmpl.Text)
            dsCaja1.EMPL.Clear()
            daControl2.Fill(dsCaja1, "EMPL")
            '-----------------------------------
            'Tabla S081122'
            Dim StrQuery3 As String = Nothing
            StrQuery3 = "SELECT *FROM S081122 WHERE CED_CLIE = ?"
            Dim daControl3 As New OleDbDataAdapter(StrQuery3, CnOleDB)
            daControl3.SelectCommand.Parameters.AddWithValue("@CED_CLIE", txtCedula.Text)
            dsCaja1.S081122.Clear()
            daControl3.Fill(dsCaja1, "S081122")

            ' The refresh comes after all three fills, so the report renders only once every table
            ' holds its filtered rows.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
