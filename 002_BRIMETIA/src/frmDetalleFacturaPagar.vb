' Shows the line items and totals of one payable invoice, found from the supplier code and payable
' ID already in the form's labels. On load, an ADO connection and an OleDb connection are
' prepared, then Limpiar runs. Limpiar reads the supplier, the payable and the purchase tables,
' and decides the invoice kind, which it stores as text in lblCondicion. Mostrar uses that text to
' pick the detail query and fill the grid, and CalTotaliza sums the grid. Other-purchase invoices
' have no detail here, so the form closes itself.
Imports System
Imports System.Data
Imports ADODB
Imports System.Data.OleDb
''' <summary>
''' The invoice number, control number and tax rate kept in these fields are set by Limpiar and read
''' later by Mostrar and CalTotaliza, so Limpiar must run first.
''' </summary>
Public Class frmDetalleFacturaPagar
    Private CnOleDB As OleDbConnection
    ''' <summary>
    ''' The grid's data source; Mostrar replaces its table on each load.
    ''' </summary>
    Dim dv As New DataView
    Dim eCondicion, eFactura, eControl As String
    Dim eAlicIVA As Double

    ''' <summary>
    ''' Builds an ADO command on the shared Cn connection, with one input parameter per value in the
    ''' order the "?" placeholders appear. A Nothing value is sent as an empty string, and the size
    ''' is never below 1, so an empty value still gets a positive length; "A12" gets size 3.
    ''' </summary>
    Private Function CrearComando(ByVal strSQL As String, ByVal ParamArray valores() As String) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandText = strSQL
        For Each valor As String In valores
            Dim texto As String = If(valor, "")
            cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(1, texto.Length), texto))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Resets the header labels, then classifies the invoice and ends by calling Mostrar, which
    ''' fills the grid.
    ''' </summary>
    Sub Limpiar()
        Try
            lblCondicion.Text = Nothing
            lblTelefonos.Text = Nothing
            lblPedido.Text = Nothing
            eCondicion = Nothing
            eFactura = Nothing
            eControl = Nothing
            ' The currency labels are shown again here so that the check after the lookups can
            ' hide them again for anything other than a goods invoice.
            lblDivisa.Visible = True
            lblTipoDivisa.Visible = True
            Label5.Visible = True
            Label6.Visible = True
            Label8.Text = "Total | Impuesto " & IVA

            Rs.Open(CrearComando("SELECT *FROM PROVEEDO WHERE COD_PROV = ?", lblCodProv.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("NOM_PROV").Value) Then lblNombre.Text = Rs.Fields("NOM_PROV").Value
                If Not IsDBNull(Rs.Fields("NRO_RIF").Value) Then lblCedula.Text = Rs.Fields("NRO_RIF").Value
                If Not IsDBNull(Rs.Fields("TLF1_PROV").Value) Then lblTelefonos.Text = Rs.Fields("TLF1_PROV").Value
                If Not IsDBNull(Rs.Fields("TLF2_PROV").Value) Then lblTelefonos.Text = lblTelefonos.Text & " / " & Rs.Fields("TLF2_PROV").Value
            End If
            Rs.Close()

            ' The payable row supplies the condition and the invoice and control numbers that key
            ' the purchase-table lookups below.
            Rs.Open(CrearComando("SELECT *FROM CTAPAG WHERE ID = ?", lblIdcarga.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("COND").Value) Then
                    eCondicion = Rs.Fields("COND").Value
                End If
                eFactura = Rs.Fields("FACTURA").Value
                eControl = Rs.Fields("CONTROL").Value
            End If
            Rs.Close()


            ' In VB an empty COND string also compares equal to Nothing, so it is treated like a
            ' missing condition.
            If eCondicion = Nothing Then
                lblCondicion.Text = "CO = Factura de otras compras"
                lblPedido.Text = Nothing
            Else
                ' A match in SIPED marks a goods invoice and supplies its order number, currency,
                ' exchange rate and tax percent.
                Rs.Open(CrearComando("SELECT *FROM SIPED WHERE COD_PROV = ? AND NRO_FACT = ? AND CONTROL = ?", lblCodProv.Text, eFactura, eControl), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not Rs.EOF Then
                    lblCondicion.Text = "CM = Factura de Mercancía"
                    lblPedido.Text = "Pedido Nro. " & Rs.Fields("NRO_PEDI").Value

                    If Not IsDBNull(Rs.Fields("TIPO_DIVI").Value) Then
                        lblTipoDivisa.Text = Rs.Fields("TIPO_DIVI").Value
                    End If

                    If Not IsDBNull(Rs.Fields("TASA_CAMB").Value) Then
                        lblDivisa.Text = Rs.Fields("TASA_CAMB").Value
                    End If

                    eAlicIVA = Rs.Fields("P_IMPUESTO").Value
                End If
                Rs.Close()

                ' SIPEDS is checked after SIPED, so if both tables match, the service label and
                ' its tax percent overwrite the goods values.
                Rs.Open(CrearComando("SELECT *FROM SIPEDS WHERE COD_PROV = ? AND NRO_FACT = ? AND CONTROL = ?", lblCodProv.Text, eFactura, eControl), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not Rs.EOF Then
                    lblCondicion.Text = "CS = Factura de Servicio"
                    lblPedido.Text = "Pedido Nro. " & Rs.Fields("NRO_PEDI").Value
                    eAlicIVA = Rs.Fields("P_IMPUESTO").Value
                End If
                Rs.Close()

                ' A currency code found in SUMON with a non-null MONEDA_LOCAL sets the exchange
                ' rate shown to 0.
                Rs.Open(CrearComando("SELECT *FROM SUMON WHERE CODIGO = ?", lblTipoDivisa.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not Rs.EOF Then
                    If Not IsDBNull(Rs.Fields("MONEDA_LOCAL").Value) Then
                        lblDivisa.Text = 0
                    End If
                End If
                Rs.Close()

            End If


            If lblCondicion.Text <> "CM = Factura de Mercancía" Then
                lblDivisa.Visible = False
                lblTipoDivisa.Visible = False
                Label5.Visible = False
                Label6.Visible = False
            End If

            Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the grid rows by column position. Cell 2 is the quantity, cell 4 the cost total and
    ''' cell 6 the discount. The discount is read only for goods invoices, because the service query
    ''' has no seventh column.
    ''' </summary>
    Sub CalTotaliza()
        Try
            Dim nBases, nImpuestos, nDescuentos, nTotal As Double

            For Each Fila As DataGridViewRow In Datalista.Rows
                With Fila
                    Dim nTotArti As Double
                    Dim nDto As Double
                    Dim nBaseImp As Double
                    Dim nExentos As Double

                    nTotArti = Convert.ToDouble(.Cells(2).Value)
                    nBaseImp = Convert.ToDouble(.Cells(4).Value)
                    nExentos = Convert.ToDouble(.Cells(5).Value)

                    If lblCondicion.Text = "CM = Factura de Mercancía" Then
                        nDto = Convert.ToDouble(.Cells(6).Value)
                    Else
                        nDto = 0
                    End If

                    nTotal = nTotal + nTotArti
                    nImpuestos = nImpuestos + nExentos
                    nBases = nBases + nBaseImp
                    nDescuentos = nDescuentos + nDto
                End With
            Next
            ' The quantity total is shown with no decimals.
            lbltems.Text = FormatNumber(nTotal, 0)
            lblDescuento.Text = FormatNumber(nDescuentos, 2)
            lblMonto.Text = FormatNumber((nBases - nDescuentos), 2)
            ' The tax is the taxable amount times the stored percent; bases 1000 and discounts 100
            ' give 900.00, and at 16 percent the tax is 144.00.
            lblImpuesto.Text = FormatNumber((Convert.ToDouble(lblMonto.Text) * eAlicIVA) / 100, 2)
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the grid for goods or service invoices and then totals it; otherwise it informs the
    ''' user and closes the form.
    ''' </summary>
    Sub Mostrar()
        If lblCondicion.Text <> "CO = Factura de otras compras" Then
            Try

                Dim strSQL As String
                strSQL = Nothing

                If lblCondicion.Text = "CM = Factura de Mercancía" Then
                    strSQL = "Select COD_ARTI, DES_ARTI, CAN_ARTI, COST_UNI, COST_TOT, B_IMPUESTO, B_DESC" & _
                                                    " FROM SIPED WHERE COD_PROV = ? AND NRO_FACT = ? " & _
                                                    "AND CONTROL = ? Order BY COD_ARTI asc"
                End If

                If lblCondicion.Text = "CS = Factura de Servicio" Then
                    strSQL = "Select COD_ARTI, DES_ARTI, CAN_ARTI, COST_UNI, COST_TOT, B_IMPUESTO" & _
                                                    " FROM SIPEDS WHERE COD_PROV = ? AND NRO_FACT = ? " & _
                                                    "AND CONTROL = ? Order BY COD_ARTI asc"
                End If

                ' With no recognised kind, the grid keeps its previous contents, but the totals
                ' are still recalculated.
                If strSQL Is Nothing Then
                    CalTotaliza()
                    Exit Sub
                End If

                ' OleDb binds "?" parameters by position, so the three values must be added in the
                ' order of the placeholders; the names given are ignored.
                Dim dataadapter = New OleDbDataAdapter(strSQL, CnOleDB)
                dataadapter.SelectCommand.Parameters.AddWithValue("@CodProv", lblCodProv.Text)
                dataadapter.SelectCommand.Parameters.AddWithValue("@Factura", If(eFactura, ""))
                dataadapter.SelectCommand.Parameters.AddWithValue("@Control", If(eControl, ""))
                Dim ds = New DataSet
                dataadapter.Fill(ds)                 '<-AQUI UNIMOS EL DATADAPATER CON EL DATASET  
                dv.Table = ds.Tables(0)              '<-EN ESTA LINEA AGREGAMOS LA TABLA 0 DEL DV (DATAVIEW) CON EL DATATABLE 0 DEL DS (DATASET)
                Datalista.DataSource = dv                '<-YA EXISTE UNA RELACION ENTRE EL DGD Y EL DV ASI QUE SOLO PASAMOS LOS DATOS AL DGD CON EL DATASOURCE
                ' The column indexes match the order of the SELECT list: 1 is the description, and
                ' 3 to 5 are amounts.
                Datalista.Columns(0).Width = 60
                Datalista.Columns(2).Width = 50
                Datalista.Columns(3).Width = 70
                Datalista.Columns(4).Width = 70
                Datalista.Columns(5).Width = 70
                Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(3).DefaultCellStyle.Format() = "N2"
                Datalista.Columns(4).DefaultCellStyle.Format() = "N2"
                Datalista.Columns(5).DefaultCellStyle.Format() = "N2"

                ' Only the goods query returns a seventh column, the discount.
                If lblCondicion.Text = "CM = Factura de Mercancía" Then
                    Datalista.Columns(6).Width = 70
                    Datalista.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                    Datalista.Columns(6).DefaultCellStyle.Format() = "N2"
                End If

                ' Moves the current cell to the second-to-last grid row; with 5 rows that is row
                ' index 3.
                If Datalista.RowCount > 1 Then
                    With Datalista.CurrentCell
                        Datalista.CurrentCell = Datalista.Rows(Datalista.RowCount - 2).Cells(.ColumnIndex)
                    End With
                End If
                CalTotaliza()
            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        Else
            ' Closing here also closes the form when this runs during Load.
            MsgBox("Las facturas por otras compras, no muestra detalle, favor consulte directamente desde el módulos de otras compras. Ref. Id = " & lblIdcarga.Text, MsgBoxStyle.Information)
            Me.Close()
        End If

    End Sub

    Private Sub frmDetalleFacturaPagar_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' ConectADO runs before the ADO queries in Limpiar. The OleDb connection must be open before
    ''' Limpiar, because Mostrar fills the grid through it. The Finally block closes it once the
    ''' grid has been loaded, so later calls to Mostrar rely on the adapter to reopen it.
    ''' </summary>
    Private Sub frmDetalleFacturaPagar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub


    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub
End Class
