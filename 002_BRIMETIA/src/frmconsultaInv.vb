' A product lookup form. Load reads the whole product table, or the DEPOSITOS table when FormAct
' is 37, into a DataView bound to Datalista, and typing in TextBox1 narrows it by the column
' chosen in ComboBox1. Enter or a double-click hands the selected code to the calling form named
' by the global FormAct and then closes this form. With FormAct 30 the form stays open instead and
' BusDetalle fills the detail fields through the shared ADODB recordset Rs. btAtras then clears
' those fields with Limpiar and shows the list again.
Imports ADODB
Imports System.Data.OleDb

Public Class frmconsultaInv

    ''' <summary>
    ''' Open only inside Load; once the DataSet has been filled, the grid works from memory and this
    ''' connection is closed.
    ''' </summary>
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Shared by Mostrar, which sets its Table, and TextBox1_TextChanged, which sets its RowFilter,
    ''' so filtering never queries the database again.
    ''' </summary>
    Dim dv As New DataView
    ''' <summary>
    ''' Written by SelProducto and read by BusDetalle to find the PRODUCTO row.
    ''' </summary>
    Dim xSelCodigo As String

    ''' <summary>
    ''' Column 1 is the CODIGO alias (COD_ARTI) in every query Mostrar builds, so this always passes
    ''' the article code, whatever the sort mode.
    ''' </summary>
    Sub SelProducto()
        Try
            ' Reads column 1 of the selected row. With no row selected this throws, and the
            ' empty Catch lets the call end silently.
            xSelCodigo = Datalista.SelectedCells(0).OwningRow.Cells(1).Value

            ' Each target receives the code in the first selected cell of its own grid. If that
            ' grid has no selected cell, the exception is swallowed, FormAct keeps its value and
            ' this form stays open.
            If FormAct = 1 Then
                If sTaller = "x" Then
                    frmpresupuestoTaller.DataGridView1.SelectedCells(0).Value = Datalista.SelectedCells(0).OwningRow.Cells(1).Value
                Else
                    frmpresupuesto.DataGridView1.SelectedCells(0).Value = Datalista.SelectedCells(0).OwningRow.Cells(1).Value
                End If
            ElseIf FormAct = 4 Then
                frmItemFacCred.DataGridView1.SelectedCells(0).Value = Datalista.SelectedCells(0).OwningRow.Cells(1).Value
            ElseIf FormAct = 7 Then
                If sTaller = "x" Then
                    frmPedidoTaller.DataGridView1.SelectedCells(0).Value = Datalista.SelectedCells(0).OwningRow.Cells(1).Value
                Else
                    frmPedido.DataGridView1.SelectedCells(0).Value = Datalista.SelectedCells(0).OwningRow.Cells(1).Value
                End If
            ElseIf FormAct = 21 Then
                frmCompMercancia.DataGridView1.SelectedCells(0).Value = Datalista.SelectedCells(0).OwningRow.Cells(1).Value
            ElseIf FormAct = 22 Then
                frmCompServicios.DataGridView1.SelectedCells(0).Value = Datalista.SelectedCells(0).OwningRow.Cells(1).Value
            ElseIf FormAct = 30 Then
                BusDetalle()
            ElseIf FormAct = 32 Then
                frmActProducto.txtCodArticulo.Text = Datalista.SelectedCells(0).OwningRow.Cells(1).Value
                ' For FormAct 32 the code goes into a text box rather than a grid, and
                ' RadioButton3 is checked alongside it.
                frmActProducto.RadioButton3.Checked = True
            ElseIf FormAct = 35 Then
                frmSalidasInventario.DataGridView1.SelectedCells(0).Value = Datalista.SelectedCells(0).OwningRow.Cells(1).Value
            ElseIf FormAct = 36 Then
                frmAjusteInv.DataGridView1.SelectedCells(0).Value = Datalista.SelectedCells(0).OwningRow.Cells(1).Value
            ElseIf FormAct = 37 Then
                frmEntradasInventario.DataGridView1.SelectedCells(0).Value = Datalista.SelectedCells(0).OwningRow.Cells(1).Value
            End If

            ' Any FormAct other than 30 resets it to 0 and closes the form, even a value no branch
            ' above handles. With 30 the form stays open on the detail view that BusDetalle
            ' filled.
            If FormAct <> 30 Then
                FormAct = 0
                salir()
            End If

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' BusDetalle overwrites only the fields whose column is not null, so without this reset a
    ''' later detail view could show values left over from the previous product.
    ''' </summary>
    Sub Limpiar()
        StaRecorset()
        ComboBox1.Enabled = True
        TextBox1.Enabled = True
        txtCodigo.Text = Nothing
        txtCodAlter.Text = Nothing
        txtDescripcion.Text = Nothing
        txtProveedor.Text = Nothing
        txtAlmacen.Text = Nothing
        txtMarca.Text = Nothing
        txtUbicacion.Text = Nothing
        txtPrecio.Text = FormatNumber(0, 2)
        txtImpuesto.Text = FormatNumber(0, 2)
        txtPrecioAnte.Text = FormatNumber(0, 2)
        txtFactor.Text = FormatNumber(0, 2)
        txtPrecioExt.Text = FormatNumber(0, 2)
        txtTasa.Text = FormatNumber(0, 2)
        ' Quantities get no decimals here, while Disponible gets two, matching how BusDetalle
        ' formats it.
        txtExistencia.Text = FormatNumber(0, 0)
        txtReserva.Text = FormatNumber(0, 0)
        txtDisponible.Text = FormatNumber(0, 2)
    End Sub

    ''' <summary>
    ''' Clearing TextBox1 raises TextChanged when it held text, which reapplies the filter with an
    ''' empty pattern before the form closes.
    ''' </summary>
    Sub salir()
        StaRecorset()
        TextBox1.Text = Nothing
        ComboBox1.Text = "Descripción"
        Me.Close()
    End Sub

    ''' <summary>
    ''' All six lookups share the one recordset Rs. Each Open is paired with a Close because ADODB
    ''' does not allow Open on a recordset that is already open, so any new lookup must close it
    ''' too.
    ''' </summary>
    Sub BusDetalle()
        Dim xMoneDivi As String
        Try

            Datalista.Visible = False
            xMoneDivi = Nothing

            ComboBox1.Enabled = False
            TextBox1.Enabled = False

            With Rs
                ' Gives the code of the currency flagged as predominant, which the exchange-rate
                ' lookup below filters on.
                .Open("Select *from SUMON Where MONEDA_PREDO = 'X'", Cn)
                If Not .EOF Then
                    xMoneDivi = .Fields.Item("CODIGO").Value
                End If
                .Close()
            End With

            With Rs
                ' ORDER BY ID DESC puts the highest ID first, so only that rate's Divisor is
                ' shown.
                .Open("Select *from TASACAM Where MONEDA_DE = '" & Replace(xMoneDivi, "'", "''") & "' ORDER BY ID DESC", Cn)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("Divisor").Value) Then txtTasa.Text = .Fields("Divisor").Value
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & Replace(xSelCodigo, "'", "''") & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("COD_ARTI").Value) Then txtCodigo.Text = .Fields("COD_ARTI").Value
                    If Not IsDBNull(.Fields("COD_ALTER").Value) Then txtCodAlter.Text = .Fields("COD_ALTER").Value
                    If Not IsDBNull(.Fields("DES_ARTI").Value) Then txtDescripcion.Text = .Fields("DES_ARTI").Value
                    If Not IsDBNull(.Fields("COD_PROV").Value) Then txtProveedor.Text = .Fields("COD_PROV").Value
                    If Not IsDBNull(.Fields("TIPO_PRO").Value) Then txtAlmacen.Text = .Fields("TIPO_PRO").Value
                    If Not IsDBNull(.Fields("FABRI_CASA").Value) Then txtMarca.Text = .Fields("FABRI_CASA").Value
                    If Not IsDBNull(.Fields("MODELO").Value) Then txtUbicacion.Text = .Fields("MODELO").Value
                    If Not IsDBNull(.Fields("PVP_ARTI").Value) Then txtPrecio.Text = .Fields("PVP_ARTI").Value

                    ' Holds only the tax amount for now. With PVP_ARTI 100 and IMPUESTO 16 this is
                    ' 16, and the later step turns it into 116.
                    If Not IsDBNull(.Fields("IMPUESTO").Value) Then txtImpuesto.Text = .Fields("PVP_ARTI").Value * .Fields("IMPUESTO").Value / 100
                    If Not IsDBNull(.Fields("PVP_ANT").Value) Then txtPrecioAnte.Text = .Fields("PVP_ANT").Value
                    If Not IsDBNull(.Fields("factor").Value) Then txtFactor.Text = .Fields("factor").Value

                    If Not IsDBNull(.Fields("CAN_EXIS").Value) Then txtExistencia.Text = .Fields("CAN_EXIS").Value
                    If Not IsDBNull(.Fields("CAN_RESE").Value) Then txtReserva.Text = .Fields("CAN_RESE").Value

                End If
                .Close()
            End With

            With Rs 'Buscamos el almacen
                ' The group code is converted to a number before being quoted, so "01" is sent as
                ' "1". If no product matched, txtAlmacen is empty, the conversion throws, the
                ' Catch shows the message and none of the later steps run.
                .Open("Select *from TIPOPRO Where TIPO_PRO = '" & Convert.ToDouble(txtAlmacen.Text) & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("DESCRIPCIO").Value) Then txtAlmacen.Text = .Fields("DESCRIPCIO").Value
                End If
                .Close()
            End With

            With Rs 'Buscamos el proveedor
                .Open("Select *from PROVEEDO Where COD_PROV = '" & Replace(txtProveedor.Text, "'", "''") & "'", Cn)
                If Not .EOF Then
                    ' The box ends up as "code-name", or just the code when the supplier is not
                    ' found.
                    If Not IsDBNull(.Fields("NOM_PROV").Value) Then txtProveedor.Text = txtProveedor.Text & "-" & .Fields("NOM_PROV").Value
                End If
                .Close()
            End With

            With Rs 'Buscamos la marca o linea
                ' The brand code is matched only among NOM_CATE rows whose COD_USO is '06'.
                .Open("Select *from NOM_CATE Where COD_USO = '06' AND  COD_DEFI = '" & Replace(txtMarca.Text, "'", "''") & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("DESCRIPCIO").Value) Then txtMarca.Text = txtMarca.Text & "-" & .Fields("DESCRIPCIO").Value
                End If
                .Close()
            End With

            If txtPrecio.Text = Nothing Then txtPrecio.Text = 0
            If txtPrecioAnte.Text = Nothing Then txtPrecioAnte.Text = 0
            If txtTasa.Text = Nothing Then txtTasa.Text = 0
            If txtImpuesto.Text = Nothing Then txtImpuesto.Text = 0
            If txtFactor.Text = Nothing Then txtFactor.Text = 0
            If txtPrecioExt.Text = Nothing Then txtPrecioExt.Text = 0
            If txtDisponible.Text = Nothing Then txtDisponible.Text = 0

            ' The price plus tax is computed from the raw values before any formatting. With price
            ' 100, tax 16, Tasa 35.5, existence 20 and reserve 5, the results are 116, 3550 and
            ' 15.
            txtImpuesto.Text = Convert.ToDouble(txtPrecio.Text) + Convert.ToDouble(txtImpuesto.Text)
            txtPrecioExt.Text = Convert.ToDouble(txtPrecio.Text) * Convert.ToDouble(txtTasa.Text)
            txtDisponible.Text = Convert.ToDouble(txtExistencia.Text) - Convert.ToDouble(txtReserva.Text)

            ' Each figure is reformatted to two decimals in the current culture, so 3550 is
            ' displayed as 3,550.00 where the comma is the group separator.
            txtPrecio.Text = FormatNumber(Convert.ToDouble(txtPrecio.Text), 2)
            txtPrecioAnte.Text = FormatNumber(Convert.ToDouble(txtPrecioAnte.Text), 2)
            txtFactor.Text = FormatNumber(Convert.ToDouble(txtFactor.Text), 2)
            txtTasa.Text = FormatNumber(Convert.ToDouble(txtTasa.Text), 2)
            txtImpuesto.Text = FormatNumber(Convert.ToDouble(txtImpuesto.Text), 2)
            txtPrecioExt.Text = FormatNumber(Convert.ToDouble(txtPrecioExt.Text), 2)
            txtDisponible.Text = FormatNumber(Convert.ToDouble(txtDisponible.Text), 2)

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmconsultaInv_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Windows.Forms.Keys.Escape Then
            salir()
        End If
    End Sub

    ''' <summary>
    ''' The three ComboBox1 items must match exactly, accents included, the literals that Mostrar
    ''' and TextBox1_TextChanged compare against. Finally closes the connection whether or not
    ''' Mostrar succeeded.
    ''' </summary>
    Private Sub frmconsultaInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ConectADO()
        ComboBox1.Items.Add("Código")
        ComboBox1.Items.Add("Descripción")
        ComboBox1.Items.Add("Código Alterno")
        ComboBox1.Text = "Descripción"
        Try
            CnOleDB = New OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Mostrar is called only from Load, so the sort order is fixed when the form opens. Changing
    ''' ComboBox1 later changes only which column the filter searches.
    ''' </summary>
    Sub Mostrar()
        Try
            Dim SqlStr As String
            SqlStr = Nothing

            ' FormAct 37 lists DEPOSITOS, with COSTO in column 4 and no CAN_RESE. All other modes
            ' list PRODUCTO, and sPVP_MonEXT only changes the header of the price column.
            If FormAct = 37 Then
                If ComboBox1.Text = "Descripción" Then
                    SqlStr = "SELECT TIPO_PRO AS GRUPO,COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, COD_ALTER, COSTO, CAN_EXIS, FABRI_CASA, MODELO AS UBICACION, FEC_ING, COD_PROV, FABRI_CASA AS MARCA FROM DEPOSITOS ORDER BY DESCRIPCION ASC"
                End If
                If ComboBox1.Text = "Código" Then
                    SqlStr = "SELECT TIPO_PRO AS GRUPO,COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, COD_ALTER, COSTO, CAN_EXIS, FABRI_CASA, MODELO AS UBICACION, FEC_ING, COD_PROV, FABRI_CASA AS MARCA FROM DEPOSITOS ORDER BY CODIGO ASC"
                End If
                If ComboBox1.Text = "Código Alterno" Then
                    SqlStr = "SELECT TIPO_PRO AS GRUPO,COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, COD_ALTER, COSTO, CAN_EXIS, FABRI_CASA, MODELO AS UBICACION, FEC_ING, COD_PROV, FABRI_CASA AS MARCA FROM DEPOSITOS ORDER BY COD_ALTER ASC"
                End If
            Else
                If sPVP_MonEXT <> "x" Then
                    If ComboBox1.Text = "Descripción" Then
                        SqlStr = "SELECT TIPO_PRO AS GRUPO,COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, COD_ALTER, PVP_ARTI AS PRECIO_Bs, CAN_EXIS, CAN_RESE, FABRI_CASA,MODELO AS UBICACION,FEC_ING, COD_PROV, FABRI_CASA AS MARCA FROM PRODUCTO ORDER BY DESCRIPCION ASC"
                    End If
                    If ComboBox1.Text = "Código" Then
                        SqlStr = "SELECT TIPO_PRO AS GRUPO,COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, COD_ALTER, PVP_ARTI AS PRECIO_Bs, CAN_EXIS, CAN_RESE, FABRI_CASA, MODELO AS UBICACION, FEC_ING, COD_PROV, FABRI_CASA AS MARCA FROM PRODUCTO ORDER BY CODIGO ASC"
                    End If
                    If ComboBox1.Text = "Código Alterno" Then
                        SqlStr = "SELECT TIPO_PRO AS GRUPO,COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, COD_ALTER, PVP_ARTI AS PRECIO_Bs, CAN_EXIS, CAN_RESE, FABRI_CASA, MODELO AS UBICACION, FEC_VIG, COD_PROV, FABRI_CASA AS MARCA FROM PRODUCTO ORDER BY COD_ALTER ASC"
                    End If
                Else
                    If ComboBox1.Text = "Descripción" Then
                        SqlStr = "SELECT TIPO_PRO AS GRUPO,COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, COD_ALTER, PVP_ARTI AS PRECIO$, CAN_EXIS, CAN_RESE, FABRI_CASA, MODELO AS UBICACION, FEC_ING, COD_PROV, FABRI_CASA AS MARCA FROM PRODUCTO ORDER BY DESCRIPCION ASC"
                    End If
                    If ComboBox1.Text = "Código" Then
                        SqlStr = "SELECT TIPO_PRO AS GRUPO,COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, COD_ALTER, PVP_ARTI AS PRECIO$, CAN_EXIS, CAN_RESE, FABRI_CASA, MODELO AS UBICACION, FEC_VIG, COD_PROV, FABRI_CASA AS MARCA FROM PRODUCTO ORDER BY CODIGO ASC"
                    End If
                    If ComboBox1.Text = "Código Alterno" Then
                        SqlStr = "SELECT TIPO_PRO AS GRUPO,COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, COD_ALTER, PVP_ARTI AS PRECIO$, CAN_EXIS, CAN_RESE, FABRI_CASA, MODELO AS UBICACION, FEC_VIG, COD_PROV, FABRI_CASA AS MARCA FROM PRODUCTO ORDER BY COD_ALTER ASC"
                    End If
                End If
            End If
            ' If ComboBox1's text matched none of the three modes, SqlStr is still Nothing, the
            ' Fill fails, the Catch shows the error and the grid stays unbound.
            Dim Da As New OleDb.OleDbDataAdapter(SqlStr, CnOleDB)

            Dim ds As New DataSet
            ' Fill reuses the connection that Load already opened and leaves it open. Load closes
            ' it afterwards.
            Da.Fill(ds)

            dv.Table = ds.Tables(0)

            Datalista.DataSource = dv
            ' A read-only grid has no new row in .NET; Mono's has one, enters it when a filter leaves no rows and then follows no later filter.
            Datalista.AllowUserToAddRows = False
            ' The columns are set by position: 0 GRUPO, 1 CODIGO, 2 DESCRIPCION, 3 COD_ALTER, 4
            ' price or cost, 5 CAN_EXIS. Every query above puts these six first in this order.
            Datalista.Columns(0).Width = 50
            Datalista.Columns(1).Width = 70
            Datalista.Columns(2).Width = 500
            Datalista.Columns(3).Width = 100
            Datalista.Columns(4).Width = 70
            Datalista.Columns(5).Width = 70
            ' Only the detail mode makes the description column fill the remaining width.
            If FormAct = 30 Then Datalista.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

            ' Only the price or cost column is shown with two decimals.
            Datalista.Columns(4).DefaultCellStyle.Format = "N2"

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Enter selects the grid's current row, not anything typed here, because the text serves
        ' only as a filter.
        If e.KeyChar = Chr(Keys.Enter) Then
            SelProducto()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Single quotes are doubled and [ * % bracketed for the RowFilter expression. '%' on
            ' both sides matches the text anywhere in the field.
            If ComboBox1.Text = "Descripción" Then dv.RowFilter = String.Format("DESCRIPCION LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            If ComboBox1.Text = "Código" Then dv.RowFilter = String.Format("CODIGO LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            If ComboBox1.Text = "Código Alterno" Then dv.RowFilter = String.Format("COD_ALTER LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The current filter is not reapplied here; the newly chosen column takes effect on the
        ' next change to TextBox1.
        TextBox1.Focus()
    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        salir()
    End Sub

    Private Sub Datalista_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        ' SelProducto works from the selected cells rather than e.RowIndex, so a double-click on a
        ' header still acts on whatever row is currently selected.
        SelProducto()
    End Sub

    Private Sub btAtras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAtras.Click
        ' This leaves the detail view: Limpiar re-enables the search controls that BusDetalle
        ' disabled, and the list is shown again with its filter intact.
        Limpiar()
        Datalista.Visible = True
    End Sub

    Private Sub Datalista_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub
End Class
