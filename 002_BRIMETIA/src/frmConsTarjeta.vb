' Lists every card with its bank from SUTAR and narrows the list by card name as the user types.
' Load opens a new OLE DB connection, Mostrar fills the form's DataView once, and Finally closes
' the connection, so later filtering works only on rows already in memory. A double-click sends
' the chosen name to frmActTarjetas and closes the form.
Imports System.Data.OleDb
Public Class frmConsTarjeta

    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Created once with the form. Mostrar sets its Table and TextChanged only changes its
    ''' RowFilter, so both act on the same rows.
    ''' </summary>
    Dim dv As New DataView

    Private Sub Mostrar()
        Try
            Dim SQL As String = Nothing
            SQL = "SELECT NOM_TARJ, NOM_BANCO FROM SUTAR ORDER BY NOM_TARJ"
            Dim dap As New OleDbDataAdapter(SQL, CnOleDB)
            Dim dta As New DataSet
            dap.Fill(dta)
            ' The name filter acts on this same view, so the grid stays bound to dv.
            dv.Table = dta.Tables(0)
            Datalista.DataSource = dv
            Datalista.Columns.Item(0).HeaderText = "Tarjeta"
            Datalista.Columns.Item(0).Width = 150
            Datalista.Columns.Item(1).HeaderText = "Banco"
            Datalista.Columns.Item(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmConsTarjeta_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmConsTarjeta_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' If Open throws, the connection stays closed, so Close runs only when it actually
            ' opened.
            If CnOleDB.State = ConnectionState.Open Then
                Call CnOleDB.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Hands the card name back to frmActTarjetas; checking its RadioButton1 loads the card there.
    ''' </summary>
    Private Sub Datalista_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        If Datalista.CurrentRow Is Nothing Then Exit Sub
        ' Convert.ToString turns a null card name into an empty string instead of throwing.
        Dim NomTarjeta As String = Convert.ToString(Datalista.CurrentRow.Cells(0).Value)
        With frmActTarjetas
            .txtCodigo.Text = NomTarjeta
            .RadioButton1.Checked = True
        End With
        Me.Close()
    End Sub

    Private Sub cmdsalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Each change replaces the whole filter on the loaded view, and the typed text goes
            ' through EscaparFiltro before it is placed inside the quoted LIKE pattern.
            dv.RowFilter = String.Format("NOM_TARJ LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
