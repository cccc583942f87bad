' Lets the user pick a claim from a filterable list of insurance claims and hands that claim's
' details to the workshop order form. On load, the form opens an OLE DB connection, fills a
' DataView with every claim that has a claim number, and then closes the connection. Filtering
' runs on the in-memory DataView. A single click stores the row's claim number and looks up the
' full record through the ADODB recordset. A double click then copies the stored values into
' frmPedidoTaller and closes this form.
Imports System.Data.OleDb
Public Class frmActAsegurado
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Holds the table loaded by Mostrar, so RowFilter changes in txtFiltro_TextChanged work
    ''' without going back to the database.
    ''' </summary>
    Dim dv As New DataView

    Dim xCopySiniestro As String
    Dim xCopyCodSeguro As String
    Dim xCopyCodPlaca As String
    Dim xCopyPoliza As String

    Sub Mostrar()
        Try
            Dim SQL As String
            SQL = Nothing

            ' The column order here sets the indexes used in the grid sizing below.
            SQL = "SELECT BENEFICIARIO,SINIESTRO,PLACA,NRO_ORDEN FROM SUASEG WHERE NOT SINIESTRO = ''"
            Dim da As New OleDbDataAdapter(SQL, CnOleDB)
            Dim ds As New DataSet
            ' Fill opens the connection itself if it is closed, so Mostrar works whether or not
            ' CnOleDB is open.
            da.Fill(ds)
            dv.Table = ds.Tables(0)
            Datalista.DataSource = dv

            Datalista.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Datalista.Columns(1).Width = 100
            Datalista.Columns(2).Width = 100

        Catch
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Sub Limpiar()
        ' Resetting to "Placa" makes later typing in txtFiltro filter on the PLACA column.
        ComboBox1.Text = "Placa"
        Mostrar()
    End Sub
    Sub Buscar()
        Try
            Dim sqldata As ADODB.Recordset = Rs
            ' Uses the shared Rs and Cn objects that ConectADO is expected to prepare. Single
            ' quotes are doubled, so a claim like 12'A is sent as 12''A.
            sqldata.Open("SELECT *FROM SUASEG WHERE SINIESTRO = '" & Replace(xCopySiniestro, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            ' When no row matches, the stored codes and TextBox1 keep the values from the previous
            ' lookup.
            If sqldata.EOF = False Then

                Dim xINFORME As String
                xINFORME = Convert.ToString(sqldata.Fields("INFORME").Value)

                ' Null columns leave these fields empty, because they are cleared before each
                ' lookup.
                xCopyCodSeguro = ""
                xCopyCodPlaca = ""
                xCopyPoliza = ""
                If IsDBNull(sqldata.Fields("COD_SEG").Value) = False Then
                    xCopyCodSeguro = sqldata.Fields("COD_SEG").Value
                End If
                If IsDBNull(sqldata.Fields("PLACA").Value) = False Then
                    xCopyCodPlaca = sqldata.Fields("PLACA").Value
                End If
                If IsDBNull(sqldata.Fields("POLIZA").Value) = False Then
                    xCopyPoliza = sqldata.Fields("POLIZA").Value
                End If

                TextBox1.Text = xINFORME
            End If

            sqldata.Close()
            sqldata = Nothing

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub
    Private Sub frmActAsegurado_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub frmActAsegurado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()

        Try
            CnOleDB = New OleDbConnection
            With CnOleDB
                .ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & Globalvariables.NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=RALLELIA"
            End With
            CnOleDB.Open()

            Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Runs even when Limpiar fails, so the connection is only held while the grid is being
            ' filled.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try

    End Sub

    Private Sub btSalir_Click(sender As System.Object, e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        ' A selector value other than the three listed leaves the current filter in place.
        Try
            If ComboBox1.Text = "Beneficiario" Then
                dv.RowFilter = String.Format("BENEFICIARIO LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
            ElseIf ComboBox1.Text = "Siniestro" Then
                dv.RowFilter = String.Format("SINIESTRO LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
            ElseIf ComboBox1.Text = "Placa" Then
                dv.RowFilter = String.Format("PLACA LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Datalista_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellClick

        ' The claim number is read by column name from the clicked row.
        If e.RowIndex < 0 Then Exit Sub
        xCopySiniestro = Convert.ToString(Datalista.Rows(e.RowIndex).Cells("SINIESTRO").Value)

        Buscar()

    End Sub

    Private Sub Datalista_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        ' A double click raises CellClick first, so the copied values belong to the row just
        ' clicked. A header double click passes on the last row's values instead.
        With frmPedidoTaller
            .txtSiniestro.Text = xCopySiniestro
            .txtCodSeguro.Text = xCopyCodSeguro
            .txtCodPlaca.Text = xCopyCodPlaca
            .txtpoliza.Text = xCopyPoliza
            .RichTextBox1.Text = TextBox1.Text
            .RadioButton2.Checked = True
        End With
        Me.Close()
    End Sub

    Private Sub Datalista_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub
End Class
