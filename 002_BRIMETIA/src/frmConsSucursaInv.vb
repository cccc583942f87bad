''' <summary>
''' Lists branches (COD_SUC and NOM_SUC from SISUC) in a grid that the user can narrow by name and
''' pick from. On load an OLE DB connection is opened, Mostrar fills the DataView dv once, and the
''' connection is closed again. Later filtering works only on dv in memory. A double-click writes
''' the chosen code into the form that the shared FormAct value selects, resets FormAct and closes
''' this form.
''' </summary>
Public Class frmConsSucursaInv
    Dim CnOleDB As OleDb.OleDbConnection
    Dim dv As New DataView
    Dim xValusers As Long

    Private Sub Mostrar()
        Try
            Dim sSql As String = Nothing

            sSql = "SELECT COD_SUC,NOM_SUC FROM SISUC"
            Dim da As New OleDb.OleDbDataAdapter(sSql, CnOleDB)
            Dim ds As DataSet = New DataSet
            da.Fill(ds)
            ' The grid is bound to dv rather than to the table, so the RowFilter set from TextBox1
            ' narrows what it shows.
            dv.Table = ds.Tables(0)
            Datalista.DataSource = dv
            ' Column indexes follow the SELECT order: 0 is the code and 1 is the name.
            Datalista.Columns(0).Width = 80
            Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try


    End Sub

    Private Sub frmConsSucursaInv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmConsSucursaInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDb.OleDbConnection
            ' The server part is built as server\instance, and the database name is fixed.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The connection is closed even if Mostrar fails; the filled DataSet stays in memory
            ' after the close.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub

    Private Sub Datalista_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        Dim _CodSuc As String
        ' Double-clicking a header gives RowIndex -1, which has no data row.
        If e.RowIndex < 0 Then Exit Sub
        _CodSuc = Convert.ToString(Datalista.Rows(e.RowIndex).Cells(0).Value)
        ' For any other FormAct value nothing is written, but FormAct is still reset and the form
        ' closes.
        If FormAct = 35 Then
            With frmSalidasInventario
                .txtCodOpcMot.Text = _CodSuc
                .RadioButton2.Checked = True
            End With
        ElseIf FormAct = 135 Then
            With frmListadoAjusteSalida
                .txtCodOpcMot.Text = _CodSuc
                .RadioButton2.Checked = True
            End With
        End If
        FormAct = 0
        Me.Close()
    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Typing "nor" gives the filter NOM_SUC LIKE '%nor%', which matches names that contain
            ' it anywhere.
            dv.RowFilter = String.Format("NOM_SUC LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Datalista_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub

End Class
