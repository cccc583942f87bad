' Builds a temporary table, tmpSUCTA, by copying every SUCTA row and adding the bank name from
' SUBAN and the company name from GEMPRESA, then shows that table in the grid through a DataView.
' On Load the OleDb connection is opened and ArchTemporal runs, which ends by calling Mostrar;
' Mostrar reads through that connection, so it must run before the Finally block closes it. Typing
' in TextBox1 filters the view by bank name. Double-clicking a row passes its account code to
' frmActCuentasBancarias, and closing the form drops the temporary table.
Imports System.Data.OleDb

Public Class frmConsCuentaBanco
    Private CnOleDB As OleDbConnection
    Private dv As DataView
    Private xValusers As Long

    Public Sub New()
        ' The DataView exists from construction, so the filter handler never sees Nothing, even if
        ' loading fails.
        dv = New DataView
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal, for example O'Neil
    ''' becomes O''Neil; concatenating with "" turns Nothing into an empty string.
    ''' </summary>
    Private Function TextoSQL(ByVal valor As Object) As String
        Return Replace(valor & "", "'", "''")
    End Function

    Public Sub ArchTemporal()

        Try
            ' Errors are swallowed so that a table left from an earlier run is reused; the DELETE
            ' below then empties it.
            cn.Execute("CREATE TABLE tmpSUCTA (COD_CTA NVARCHAR(05) ,COD_BANC nVARCHAR(3) ,NOM_BANC nVARCHAR(30) ,COD_EMP nVARCHAR(5) ,NOM_EMP nVARCHAR(100) ,NRO_CTA nVARCHAR(20) ,SAL_INI  float,SAL_FIN float , FECHA smalldatetime , STATUS nvarchar(1) , FEC_ANULA nvarchar(10) , OBS nvarchar(200) )")

        Catch ex As Exception

        End Try

        cn.Execute("DELETE FROM tmpSUCTA")
        Dim wNomBanc As String = Nothing
        Dim wNomEmp As String = Nothing
        Dim xCuenta As String
        Dim wCodEmp As String
        Dim wFecAnula As String
        rs.Open("SELECT *FROM SUCTA", cn)
        Do While Not rs.EOF
            ' Null codes become Nothing, which TextoSQL turns into an empty string in the lookup
            ' queries below.
            If Not IsDBNull(rs.Fields("COD_BANC").Value) Then
                xCuenta = rs.Fields("COD_BANC").Value
            Else
                xCuenta = Nothing
            End If
            If Not IsDBNull(rs.Fields("COD_EMP").Value) Then
                wCodEmp = rs.Fields("COD_EMP").Value
            Else
                wCodEmp = Nothing
            End If
            If Not IsDBNull(rs.Fields("FEC_ANULA").Value) Then
                wFecAnula = rs.Fields("FEC_ANULA").Value
            Else
                wFecAnula = Nothing
            End If

            ' Reset for each row so that a name found for the previous row does not carry over
            ' when this row's lookup finds nothing.
            wNomBanc = Nothing
            wNomEmp = Nothing
            ' Only the first matching bank row is read.
            rc.Open("SELECT *FROM SUBAN WHERE COD_BANC = '" & TextoSQL(xCuenta) & "'", cn)
            If Not rc.EOF Then
                If Not IsDBNull(rc.Fields("NOM_BANC").Value) Then
                    wNomBanc = rc.Fields("NOM_BANC").Value
                End If
            End If
            rc.Close()

            rc.Open("SELECT *FROM GEMPRESA WHERE COD_EMP = '" & TextoSQL(wCodEmp) & "'", cn)

            If Not rc.EOF Then
                If Not IsDBNull(rc.Fields("NOM_EMP").Value) Then
                    wNomEmp = rc.Fields("NOM_EMP").Value
                End If
            End If
            rc.Close()

            ' Every value, including balances and the date, is passed as a quoted text literal and
            ' relies on the database converting it into the float and smalldatetime columns.
            cn.Execute("INSERT INTO tmpSUCTA (COD_CTA,COD_BANC,NOM_BANC,COD_EMP,NOM_EMP,NRO_CTA,SAL_INI,SAL_FIN,FECHA,STATUS,FEC_ANULA,OBS) VALUES ('" & TextoSQL(rs.Fields("COD_CTA").Value) & "', '" & TextoSQL(rs.Fields("COD_BANC").Value) & "', '" & TextoSQL(wNomBanc) & "', '" & TextoSQL(rs.Fields("COD_EMP").Value) & "', '" & TextoSQL(wNomEmp) & "', '" & TextoSQL(rs.Fields("NRO_CTA").Value) & "', '" & TextoSQL(rs.Fields("SAL_INI").Value) & "', '" & TextoSQL(rs.Fields("SAL_FIN").Value) & "', '" & TextoSQL(rs.Fields("FECHA").Value) & "', '" & TextoSQL(rs.Fields("STATUS").Value) & "', '" & TextoSQL(wFecAnula) & "', '" & TextoSQL(rs.Fields("OBS").Value) & "')")
            rs.MoveNext()
        Loop
        rs.Close()
        ' Runs only after the loop, so the grid reads the fully filled table.
        Mostrar()

    End Sub

    Private Sub Mostrar()
        Try
            Dim sSQL As String = Nothing

            sSQL = "SELECT COD_CTA,COD_BANC,NOM_BANC,COD_EMP,NOM_EMP,NRO_CTA,SAL_INI,SAL_FIN,FECHA,STATUS,FEC_ANULA,OBS FROM tmpSUCTA ORDER BY COD_CTA"

            ' Uses CnOleDB, which Load opened; the filled DataSet stays in memory after that
            ' connection closes.
            Dim da As New OleDbDataAdapter(sSQL, CnOleDB)
            Dim ds As New DataSet
            da.Fill(ds)
            ' Replacing the view's table keeps any RowFilter already on dv, so the filter applies
            ' to the new rows.
            dv.Table = ds.Tables(0)

            Datalista.DataSource = dv

            ' Indexes follow the SELECT column order: 6 and 7 are SAL_INI and SAL_FIN, 8 is FECHA
            ' and 10 is FEC_ANULA.
            Datalista.Columns(0).Width = 70
            Datalista.Columns(1).Width = 70
            Datalista.Columns(2).Width = 100
            Datalista.Columns(3).Width = 70
            Datalista.Columns(4).Width = 120
            Datalista.Columns(5).Width = 80
            Datalista.Columns(6).Width = 80
            Datalista.Columns(7).Width = 80
            Datalista.Columns(8).Width = 80
            Datalista.Columns(9).Width = 50
            Datalista.Columns(10).Width = 80
            Datalista.Columns(11).Width = 150

            Datalista.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            ' N2 shows two decimals with group separators, for example 1234.5 as 1,234.50 under an
            ' English culture.
            Datalista.Columns(6).DefaultCellStyle.Format = "N2"
            Datalista.Columns(7).DefaultCellStyle.Format = "N2"


            Datalista.Columns(8).DefaultCellStyle.Format = "d"
            Datalista.Columns(10).DefaultCellStyle.Format = "d"

        Catch ex As Exception
            ' Err.Description carries the message of the exception just caught.
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    Private Sub frmConsCuentaBanco_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Errors are ignored, so closing still succeeds when the table was never created.
            cn.Execute("Drop Table tmpSUCTA")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub frmConsCuentaBanco_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Closing here also raises FormClosed, which drops the temporary table.
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmConsCuentaBanco_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ConectADO()
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()

            ArchTemporal()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Closed in both the success and the failure case; the grid keeps showing the
            ' DataView's in-memory data.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try

    End Sub


    Private Sub Datalista_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        ' Cell 0 holds COD_CTA, the first column in Mostrar's SELECT.
        Dim wNumCta As String = Convert.ToString(Datalista.CurrentRow.Cells(0).Value)

        ' Fills the code box on the default instance of frmActCuentasBancarias and checks
        ' RadioButton1 before this form closes.
        With frmActCuentasBancarias
            .txtCodigo.Text = wNumCta
            .RadioButton1.Checked = True
        End With
        Me.Close()
    End Sub


    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        Try
            ' This filters the DataView in memory, with no query to the database. Quotes are
            ' doubled and wildcard characters bracketed, so the typed text is matched as written.
            dv.RowFilter = String.Format("NOM_BANC LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub Datalista_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub
End Class
