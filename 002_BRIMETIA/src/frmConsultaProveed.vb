' Shows a searchable grid of suppliers and sends the chosen supplier's code back to whichever form
' opened it. On load, all suppliers are read once into a DataView sorted by name. After that,
' typing only filters those rows in memory on the column chosen in the combo box. A double-click
' copies the row's code into the form picked by the shared FormAct value, then resets and closes
' this form.
Imports System.Data.OleDb

Public Class frmConsultaProveed

    ''' <summary>
    ''' Open only while the form loads, and closed in the Finally block there; Mostrar must run
    ''' while it is open.
    ''' </summary>
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Holds the loaded rows for the whole life of the form, so the text filter works without going
    ''' back to the database.
    ''' </summary>
    Dim dv As New DataView

    ''' <summary>
    ''' The text box and combo box are reset before closing, so a later showing starts with an empty
    ''' search in supplier-name mode.
    ''' </summary>
    Sub salir()
        Me.TextBox1.Text = Nothing
        Me.ComboBox1.Text = "Proveedor"
        Me.Close()
    End Sub

    Private Sub frmConsultaProveed_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            salir()
        End If
    End Sub

    Private Sub frmConsultaProveed_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ConexionesBD.ConectADO()

        Me.ComboBox1.Items.Clear()
        Me.ComboBox1.Items.Add("Código")
        Me.ComboBox1.Items.Add("Rif")
        Me.ComboBox1.Items.Add("Proveedor")

        ' Setting the mode before Mostrar makes the first load sort by name.
        Me.ComboBox1.Text = "Proveedor"

        Try
            CnOleDB = New Data.OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" + NomServer + "\" + cInstanciaSQL + ";uid=" + cUserConexion + ";pwd=" + cUserPassword + ";database=RALLELIA"

            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            If (CnOleDB.State = ConnectionState.Open) Then
                CnOleDB.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Only the ORDER BY differs between the three queries. All three return CODIGO, PROVEEDOR and
    ''' NRO_RIF in that order, which the column widths below rely on.
    ''' </summary>
    Sub Mostrar()
        Dim sql As String

        Try
            sql = Nothing

            If Me.ComboBox1.Text = "Código" Then _
                sql = "SELECT COD_PROV AS CODIGO,NOM_PROV AS PROVEEDOR, NRO_RIF FROM PROVEEDO ORDER BY COD_PROV ASC"

            If Me.ComboBox1.Text = "Rif" Then _
                sql = "SELECT COD_PROV AS CODIGO,NOM_PROV AS PROVEEDOR, NRO_RIF FROM PROVEEDO ORDER BY NRO_RIF ASC"

            If Me.ComboBox1.Text = "Proveedor" Then _
                sql = "SELECT COD_PROV AS CODIGO,NOM_PROV AS PROVEEDOR, NRO_RIF FROM PROVEEDO ORDER BY NOM_PROV ASC"

            ' If the combo text matches none of the three options, sql stays Nothing, so the fill
            ' fails and the Catch shows the message.
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, CnOleDB)
            Dim ds As DataSet = New DataSet()

            da.Fill(ds)

            ' The first table of the filled DataSet becomes the view behind the grid.
            dv.Table = ds.Tables(0)

            Me.Datalista.DataSource = dv

            ' Widths are set by position: 80 for the code, 400 for the name and 200 for the tax
            ' ID.
            Me.Datalista.Columns(0).Width = 80
            Me.Datalista.Columns(1).Width = 400
            Me.Datalista.Columns(2).Width = 200

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every change to the text, including the reset in salir. The filter is a substring
    ''' match, so for the search text T it keeps rows whose chosen column contains the escaped T
    ''' anywhere. If the combo text matches no option, the filter is left unchanged.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try

            If Me.ComboBox1.Text = "Código" Then _
                dv.RowFilter = String.Format("CODIGO LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))

            If Me.ComboBox1.Text = "Rif" Then _
                dv.RowFilter = String.Format("NRO_RIF LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))

            If Me.ComboBox1.Text = "Proveedor" Then _
                dv.RowFilter = String.Format("PROVEEDOR LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Choosing a mode only moves focus to the text box; it neither reloads nor refilters until the
    ''' text changes.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox1.Focus()
    End Sub

    Private Sub cmdsalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdsalir.Click
        salir()
    End Sub

    Private Sub Datalista_DoubleClick(sender As Object, e As EventArgs) Handles Datalista.DoubleClick
        Dim resp As String
        Try
            ' Column 0 of the first selected cell's row is the supplier code. With no selection,
            ' Item(0) throws, and the Catch reports it.
            resp = System.Convert.ToString(Datalista.SelectedCells.Item(0).OwningRow.Cells(0).Value)

            ' FormAct picks the target form. Each branch writes the code into that form and checks
            ' one of its radio buttons; a value matching no branch writes nothing.
            If FormAct = 20 Then
                With frmProveedor
                    .txtCodigo.Text = resp
                    .RadioButton3.Checked = True
                End With
            ElseIf FormAct = 21 Then
                With frmCompMercancia
                    .txtCodProv.Text = resp
                    .RadioButton1.Checked = True
                End With
            ElseIf FormAct = 22 Then
                With frmCompServicios
                    .txtCodProv.Text = resp
                    .RadioButton1.Checked = True
                End With
            ElseIf FormAct = 23 Then
                With frmCargaFacturaProv
                    .txtCodProv.Text = resp
                    .RadioButton1.Checked = True
                End With
            ElseIf FormAct = 24 Then
                With frmNotaCreProv
                    .txtCodProv.Text = resp
                    .RadioButton1.Checked = True
                End With
            ElseIf FormAct = 25 Then
                With frmDevolucionProv
                    .txtCodProv.Text = resp
                    .RadioButton1.Checked = True
                End With
            ElseIf FormAct = 26 Then
                With frmRetencionIVA
                    .txtCodProv.Text = resp
                    .RadioButton1.Checked = True
                End With
            ElseIf FormAct = 27 Then
                With frmRetencionISLR
                    .txtCodProv.Text = resp
                    .RadioButton1.Checked = True
                End With
            ElseIf FormAct = 28 Then
                With frmListadoEntradas
                    .txtCodProv.Text = resp
                    .RadioButton1.Checked = True
                End With
            ElseIf FormAct = 31 Then
                With frmActualizaPrecio
                    .txtCodProv.Text = resp
                    .RadioButton1.Checked = True
                End With
            ElseIf FormAct = 32 Then
                With frmActProducto
                    .txtCodProv.Text = resp
                    .RadioButton1.Checked = True
                End With
            ElseIf FormAct = 231 Then
                With frmListaArtVtas
                    .txtCodProv.Text = resp
                    .RadioButton1.Checked = True
                End With
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

        ' Runs after every double-click, even when an error was shown, so this form always closes.
        salir()

    End Sub

    Private Sub Datalista_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub

End Class
