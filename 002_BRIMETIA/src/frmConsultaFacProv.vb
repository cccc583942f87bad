' Shows the lines of one supplier invoice, read from SIPED by entry number and invoice number, and
' lets the user filter them by description. Load opens the connection, Mostrar fills the DataView
' once, and Finally closes the connection, so filtering runs only over rows in memory. The
' double-click handler copies the chosen line into frmDevolucionProv's grid and closes this form.
Imports System.Data.OleDb

''' <summary>
''' Lines of the supplier invoice chosen in frmDevolucionProv. A double-click puts the product in
''' the return grid row being edited, as typing its code there would.
''' </summary>
Public Class frmConsultaFacProv
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Shared by Mostrar, which sets its Table, and the filter handler, which only changes
    ''' RowFilter.
    ''' </summary>
    Dim dv As New DataView

    Private Sub Mostrar()
        Try
            ' The two ? markers are bound by position, not by name, so the entry number must be
            ' added before the invoice number.
            Dim SQL As String = "SELECT COD_ARTI, DES_ARTI, CAN_ARTI, COST_UNI, P_IMPUESTO, STATUS FROM SIPED WHERE NRO_PEDI = ? AND NRO_FACT = ? ORDER BY COD_ARTI"
            Dim dap As New OleDbDataAdapter(SQL, CnOleDB)
            ' lblEntrada and lblFactura must already hold both numbers when the form loads,
            ' because Mostrar reads them only this once.
            dap.SelectCommand.Parameters.AddWithValue("@NRO_PEDI", lblEntrada.Text)
            dap.SelectCommand.Parameters.AddWithValue("@NRO_FACT", lblFactura.Text)
            Dim dta As New DataSet
            dap.Fill(dta)
            dv.Table = dta.Tables(0)
            Datalista.DataSource = dv
            Datalista.Columns.Item(0).HeaderText = "Código"
            Datalista.Columns.Item(1).HeaderText = "Descripción"
            Datalista.Columns.Item(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Datalista.Columns.Item(2).HeaderText = "Cant."
            Datalista.Columns.Item(3).HeaderText = "Costo"
            ' Tax and status are only carried to the return grid.
            Datalista.Columns.Item(4).Visible = False
            Datalista.Columns.Item(5).Visible = False
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmConsultaFacProv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Runs whether or not Mostrar succeeded; the grid keeps its rows after the connection
            ' closes.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Private Sub frmConsultaFacProv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Fills the current row of frmDevolucionProv's grid with code, description, quantity bought,
    ''' exemption flag, tax and status; the quantity can then be lowered there.
    ''' </summary>
    Private Sub Datalista_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        If Datalista.CurrentRow Is Nothing Then Exit Sub
        With frmDevolucionProv.DataGridView1
            ' Without a current cell in the return grid there is no row to fill, so nothing is
            ' copied.
            If .CurrentCell Is Nothing Then Exit Sub
            Dim fila As Integer = .CurrentCell.RowIndex
            ' Mapping into the return grid: code goes from 0 to 0, description from 1 to 2,
            ' quantity from 2 to 3, tax from 4 to 8 and status from 5 to 9, plus the fixed flag
            ' "G" in cell 5; every other cell keeps its value.
            .Rows(fila).Cells(0).Value = Datalista.CurrentRow.Cells(0).Value
            .Rows(fila).Cells(2).Value = Datalista.CurrentRow.Cells(1).Value
            .Rows(fila).Cells(3).Value = Datalista.CurrentRow.Cells(2).Value
            .Rows(fila).Cells(5).Value = "G"
            .Rows(fila).Cells(8).Value = Datalista.CurrentRow.Cells(4).Value
            .Rows(fila).Cells(9).Value = Datalista.CurrentRow.Cells(5).Value
            ' Only the description is locked; the code and quantity cells stay editable.
            .Rows(fila).Cells(2).ReadOnly = True
            .CurrentCell = .Rows(fila).Cells(3)
        End With
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Matches the typed text anywhere in the description, after it has passed through
            ' EscaparFiltro.
            dv.RowFilter = String.Format("DES_ARTI LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub
End Class
