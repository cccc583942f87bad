' A lookup form that loads bank codes and names from the SUBAN table into a grid and narrows the
' list by name as the user types. On double-click it copies the chosen bank into the caller form
' picked by the global FormAct value, then closes. Load opens a connection, fills the DataView
' once through Mostrar, then closes the connection. Filtering then works on the DataView in
' memory, so no further queries run.
Imports System.Data.OleDb
Public Class frmConsBancos

    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Holds the loaded table for the form's lifetime; the grid binds to it, so RowFilter changes
    ''' show in the grid straight away.
    ''' </summary>
    Dim dv As New DataView
    Dim xValusers As Long

    Private Sub Mostrar()
        Try
            Dim SQL As String = Nothing
            SQL = "SELECT COD_BANC, NOM_BANC FROM SUBAN ORDER BY COD_BANC"
            Dim dap As New OleDbDataAdapter(SQL, CnOleDB)
            Dim dta As New DataSet
            dap.Fill(dta)
            ' Only the first result table is used; column 0 is the code and column 1 the name,
            ' matching the SELECT order.
            dv.Table = dta.Tables(0)
            Datalista.DataSource = dv
            Datalista.Columns.Item(0).Width = 80
            Datalista.Columns.Item(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmConsBancos_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmConsBancos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The connection closes here whether loading succeeded or failed; the filled DataSet
            ' stays usable after closing.
            If CnOleDB.State = ConnectionState.Open Then
                Call CnOleDB.Close()
            End If
        End Try

    End Sub

    Private Sub Datalista_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        ' Header clicks give RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim CodBanco As String = Convert.ToString(Datalista.Rows(e.RowIndex).Cells(0).Value)
        Dim NomBanco As String = Convert.ToString(Datalista.Rows(e.RowIndex).Cells(1).Value)

        ' 60 sets only the code and checks RadioButton1; 61 and 62 set both code and name. Any
        ' other value copies nothing, but the form still closes.
        If FormAct = 60 Then
            With frmActbancos
                .txtCodigo.Text = CodBanco
                .RadioButton1.Checked = True
            End With
        ElseIf FormAct = 61 Then
            With frmActCuentasBancarias
                .txtCodbanco.Text = CodBanco
                .txtBanco.Text = NomBanco
            End With
        ElseIf FormAct = 62 Then
            With frmActTarjetas
                .txtCodbanco.Text = CodBanco
                .txtBanco.Text = NomBanco
            End With
        End If
        Me.Close()

    End Sub

    Private Sub cmdsalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Typing "Nac" gives NOM_BANC LIKE '%Nac%', matching the text anywhere in the name;
            ' empty text gives '%%', which keeps every row.
            dv.RowFilter = String.Format("NOM_BANC LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Datalista_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub
End Class
