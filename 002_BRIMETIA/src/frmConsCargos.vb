' Shows the CARGOS table in a grid where the user can filter by description and pick a row. Load
' opens the connection, Mostrar copies the rows into a DataSet behind the shared DataView dv, and
' the connection is then closed. The grid and the typed filter both work on that in-memory view.
' Double-clicking a row sends its COD_CAR to frmcargosemplado and closes this form.
Imports System.Data.OleDb
Public Class frmConsCargos
    Dim CnOleDB As OleDbConnection
    Dim dv As DataView = New DataView()
    Dim xValusers As Long

    Private Sub Mostrar()
        Try
            Dim sSQL As String
            sSQL = Nothing
            sSQL = "SELECT COD_CAR,DES_CAR,ATENDIDO,ENTREGADO,V_DIRECTA FROM CARGOS"

            Dim da As OleDbDataAdapter = New OleDb.OleDbDataAdapter(sSQL, CnOleDB)
            Dim ds As DataSet = New DataSet()
            da.Fill(ds)

            ' The grid is bound to dv rather than to the table, so RowFilter changes in
            ' TextBox1_TextChanged show up in the grid at once.
            dv.Table = ds.Tables(0)
            Datalista.DataSource = dv

            ' Column indexes follow the SELECT order: 0 is COD_CAR, 1 is DES_CAR, and 2 to 4 are
            ' the three value columns that get right alignment and N2 format.
            Datalista.Columns(0).Width = 80
            Datalista.Columns(2).Width = 80
            Datalista.Columns(3).Width = 80
            Datalista.Columns(4).Width = 80

            Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

            Datalista.Columns(2).DefaultCellStyle.Format = "N2"
            Datalista.Columns(3).DefaultCellStyle.Format = "N2"
            Datalista.Columns(4).DefaultCellStyle.Format = "N2"

        Catch ex As Exception
            MessageBox.Show(Err.Description)

        End Try

    End Sub

    '================================================================
    Private Sub frmConsCargos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    Private Sub frmConsCargos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Try
                CnOleDB = New OleDb.OleDbConnection
                CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" + NomServer + "\" + cInstanciaSQL + ";uid=" + cUserConexion + ";pwd=" + cUserPassword + ";database=RALLELIA"

                CnOleDB.Open()
                Mostrar()

            Catch ex As Exception
                MessageBox.Show(Err.Description)

            End Try

        Finally
            ' Closing here is fine because Fill already copied every row into the DataSet, so the
            ' grid and filter need no open connection.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Private Sub Datalista_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick


        Dim CodCargos As String
        ' The code is read from the grid's current row by column name, not from the clicked cell.
        CodCargos = Convert.ToString(Datalista.CurrentRow.Cells("COD_CAR").Value)

        With frmcargosemplado
            .Text1.Text = CodCargos
            .RadioButton1.Checked = True
        End With


        FormAct = 0
        Me.Close()
    End Sub
    Private Sub cmdsalir_Click(sender As Object, e As EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        Try
            ' Typing "jef" gives DES_CAR LIKE '%jef%', which keeps any description containing that
            ' text. Empty text gives '%%', which keeps every non-null description.
            dv.RowFilter = String.Format("DES_CAR LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))

        Catch ex As Exception
            MessageBox.Show(Err.Description)

        End Try
    End Sub

    Private Sub Datalista_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub

End Class
