' Lists product types from the TIPOPRO table in a grid so the user can pick one and pass its code
' to another form. Load opens an OleDb connection, and Mostrar fills a DataSet exposed through the
' shared DataView dv. The connection is closed once the rows are in memory. Typing in TextBox1
' narrows dv by description, and a double-click writes the code into the form chosen by the shared
' FormAct value, then resets FormAct and closes.
Imports System.Data.OleDb

Public Class frmConsAlmacenInv
    Dim CnOleDB As OleDbConnection
    Dim dv As New DataView
    Dim xValusers As Long

    Private Sub Mostrar()
        Try
            Dim cSQL As String = Nothing

            ' When FormAct is 38, only rows with STATUS 'I' are listed; any other value lists them
            ' all.
            If FormAct = 38 Then
                cSQL = "SELECT TIPO_PRO,DESCRIPCIO FROM TIPOPRO WHERE STATUS = 'I'"
            Else
                cSQL = "SELECT TIPO_PRO,DESCRIPCIO FROM TIPOPRO"

            End If

            Dim Da As New OleDbDataAdapter(cSQL, CnOleDB)
            Dim Ds As New DataSet

            Da.Fill(Ds)
            ' Binding through dv rather than the table lets TextBox1_TextChanged filter the grid
            ' later without querying again.
            dv.Table = Ds.Tables(0)
            Datalista.DataSource = dv

            Datalista.Columns(0).Width = 80
            Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmConsAlmacenInv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmConsAlmacenInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection()
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server}" & _
               ";server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & _
               ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The rows already sit in the DataSet, so closing here does not empty the grid; the
            ' state check covers an Open that failed.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            Dim filtro As New System.Text.StringBuilder()
            For Each ch As Char In TextBox1.Text
                ' Wildcard and bracket characters are wrapped in brackets so RowFilter matches
                ' them literally, and a quote is doubled; typing 50% gives DESCRIPCIO LIKE
                ' '%50[%]%'.
                If ch = "["c OrElse ch = "]"c OrElse ch = "*"c OrElse ch = "%"c Then
                    filtro.Append("[").Append(ch).Append("]")
                ElseIf ch = "'"c Then
                    filtro.Append("''")
                Else
                    filtro.Append(ch)
                End If
            Next
            dv.RowFilter = String.Format("DESCRIPCIO LIKE '%{0}%'", filtro.ToString())
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Datalista_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        ' A negative row index means the header was double-clicked.
        If e.RowIndex < 0 Then Exit Sub
        ' Convert.ToString turns a null cell into an empty string instead of throwing.
        Dim xCodigo As String = Convert.ToString(Datalista.Rows(e.RowIndex).Cells(0).Value)

        If FormAct = 21 Then
            With frmCompSelTpoAlmacen
                .txtCodAlmacen.Text = xCodigo
                .RadioButton1.Checked = True
            End With
        ElseIf FormAct = 32 Then
            With frmActProducto
                .txtCodAlmacen.Text = xCodigo
                .RadioButton2.Checked = True
            End With
        ElseIf FormAct = 33 Then
            With frmActAlmacen
                .txtCodAlmacen.Text = xCodigo
                .RadioButton1.Checked = True
            End With
        ElseIf FormAct = 38 Then
            With frmEtiquetar
                .txtCodAlmacen.Text = xCodigo
                .RadioButton1.Checked = True
            End With
        ElseIf FormAct = 221 Then
            With frmListadoMovimientoInv
                .txtCodAlmacen.Text = xCodigo
                .RadioButton1.Checked = True
            End With
        End If

        ' FormAct is cleared even when no branch matched, so a later opening starts from whatever
        ' value its caller sets.
        FormAct = 0
        Me.Close()
    End Sub
End Class
