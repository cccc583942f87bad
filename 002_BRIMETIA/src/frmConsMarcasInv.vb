' Lists the NOM_CATE rows whose COD_USO is '06' in a grid, narrows them by description as the user
' types, and hands the chosen code back to the form that opened this one. Load opens an OLE DB
' connection. Mostrar fills a DataSet and binds the shared DataView dv to it, then Load closes the
' connection, so filtering works only on rows already in memory. The opener is identified by the
' shared FormAct value, which the double-click handler reads and then resets to 0.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class frmConsMarcasInv
    ''' <summary>
    ''' Open only while Load runs; nothing after Load uses it.
    ''' </summary>
    Dim CnOleDB As OleDbConnection
    Dim dv As New DataView
    Dim xValusers As Long
    ''' <summary>
    ''' Binding the grid to dv rather than straight to the table lets TextBox1 filter the rows by
    ''' setting dv.RowFilter, with no new query.
    ''' </summary>
    Private Sub Mostrar()
        Try
            Dim Str As String = Nothing
            Dim Resultados As DataSet
            Dim odaDatos As OleDbDataAdapter
            '---------------------------------------------------------
            Str = "SELECT COD_DEFI,DESCRIPCIO FROM NOM_CATE Where COD_USO = '06'"
            '----------------------------------------------------------
            odaDatos = New OleDbDataAdapter(Str, CnOleDB)
            Resultados = New DataSet
            odaDatos.Fill(Resultados)
            '-----------------------------------------------------
            dv.Table = Resultados.Tables(0)
            Datalista.DataSource = dv
            ' The grid creates its columns only once DataSource is set, so these settings must
            ' come after the binding. Column 0 is COD_DEFI and column 1 is DESCRIPCIO.
            Datalista.Columns(0).Width = 80
            Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            '-------------------------------------------------------
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub frmConsMarcasInv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmConsMarcasInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            '----------------
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The check skips Close when Open failed.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try

    End Sub

    Private Sub Datalista_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        Dim cCod As String

        ' A double-click on the header row gives RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        ' Reads COD_DEFI from the row that holds the first selected cell.
        cCod = Convert.ToString(Datalista.SelectedCells(0).OwningRow.Cells(0).Value)

        ' Each listed FormAct value picks one target form to receive the code. Any other value, 0
        ' included, writes nothing, but the form still closes.
        If FormAct = 31 Then
            With frmActualizaPrecio
                .txtCodMarca.Text = cCod
                .RadioButton2.Checked = True
            End With
        ElseIf FormAct = 32 Then
            With frmActProducto
                .txtCodMarca.Text = cCod
                .RadioButton4.Checked = True
            End With
        ElseIf FormAct = 33 Then
            With frmActMarcas
                .txtCodigo.Text = cCod
                .RadioButton1.Checked = True
            End With
        ElseIf FormAct = 38 Then
            With frmEtiquetar
                .txtCodMarca.Text = cCod
                .RadioButton2.Checked = True
            End With
        ElseIf FormAct = 28 Then
            With frmCompSelTpoAlmacen
                .txtCodMarca.Text = cCod
                .RadioButton2.Checked = True
            End With
        End If


        ' Resets FormAct so a later opening of this form does not write into the previous target.
        FormAct = 0
        Me.Close()
    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Typing "ab" sets the filter DESCRIPCIO LIKE '%ab%', which keeps the rows whose
            ' description contains ab. The text passes through EscaparFiltro first.
            dv.RowFilter = String.Format("DESCRIPCIO LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Datalista_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub
End Class
