' Lists saved quotations newest first in a grid that can be filtered by client name, and on
' double-click hands the chosen number to an open quotation form. At load the form opens its own
' OLE DB connection, fills a DataView once through Mostrar and closes the connection again.
' Filtering then works only on the rows already in memory, so no query runs while typing. A
' double-click passes the number only when FormAct is 1, and it always resets FormAct to 0 and
' closes the form.
Imports System.Data.OleDb

''' <summary>
''' Saved quotations (SUPRE). With FormAct 1 a double-click loads the chosen one into the
''' quotation form that opened it (frmpresupuestoTaller when sTaller is "x", else frmpresupuesto).
''' </summary>
Public Class ConsultaPresupuesto
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Kept as a field so TextBox1_TextChanged sets RowFilter on the same view that Mostrar bound
    ''' to the grid.
    ''' </summary>
    Dim dv As New DataView

    Private Sub Mostrar()
        Try
            Dim SQL As String = "SELECT NRO_PRE, FEC_PRE, CEDULA, NOM_CLIE, MON_VEN FROM SUPRE ORDER BY NRO_PRE DESC"
            Dim dap As New OleDbDataAdapter(SQL, CnOleDB)
            Dim dta As New DataSet
            dap.Fill(dta)
            dv.Table = dta.Tables(0)
            Datalista.DataSource = dv
            ' Column indexes follow the SELECT column order, so changing the column list also
            ' means changing these header lines.
            Datalista.Columns.Item(0).HeaderText = "Número"
            Datalista.Columns.Item(1).HeaderText = "Fecha"
            Datalista.Columns.Item(2).HeaderText = "Cédula/Rif"
            Datalista.Columns.Item(3).HeaderText = "Cliente"
            Datalista.Columns.Item(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Datalista.Columns.Item(4).HeaderText = "Monto"
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub ConsultaPresupuesto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = Nothing
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The connection is closed even after an error. The DataSet already holds the rows, so
            ' the grid and filter keep working without it.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Private Sub ConsultaPresupuesto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub Datalista_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        If Datalista.CurrentRow Is Nothing Then Exit Sub
        Dim NroPre As String = Convert.ToString(Datalista.CurrentRow.Cells(0).Value)
        Try
            If FormAct = 1 Then
                If sTaller = "x" Then
                    With frmpresupuestoTaller
                        .txtPresu.Text = NroPre
                        .BusPresu()
                        .Panel6.Visible = False
                    End With
                Else
                    With frmpresupuesto
                        .txtPresu.Text = NroPre
                        .BusPresu()
                        .Panel6.Visible = False
                    End With
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
        ' Reached even when loading failed or FormAct was not 1, so the flag is cleared on every
        ' double-click.
        FormAct = 0
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' The typed text goes through EscaparFiltro before it is placed inside the quoted LIKE
            ' pattern. An empty box gives '%%', which matches any name.
            dv.RowFilter = String.Format("NOM_CLIE LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub
End Class
