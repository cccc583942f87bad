' Builds and shows an accounts-payable statement for the selected company. tmpCtaPagar reads the
' CTAPAG records for the Status chosen by the rdbOrd radio buttons, optionally limited to an
' invoice-date range. For each record it subtracts the payments summed from CTAPAG_1 and writes
' the result into the work table tmpCTAPAG. Mostrar loads that table through the OleDb connection
' into dv, which is bound to Datalista, totals it with CalTotaliza and then empties the table.
' txtFiltro narrows dv in memory, and CellClick keeps the Id and supplier code that the detail,
' payment and payment-order buttons pass on. Load must run first because it opens the connections
' and sets the company and currency symbol the rest depends on.
Imports System.Data.OleDb

Public Class frmEdoCtaPagar

    Dim CnOleDB As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Shared by Mostrar, which sets its Table, and txtFiltro_TextChanged, which sets its
    ''' RowFilter; the grid is bound to it, so filtering needs no new query.
    ''' </summary>
    Dim dv As DataView = New DataView()
    Dim xCedCliente As String
    Dim xDocumento As String
    Dim xMontoPago As Double
    Dim xCondicion As String
    Dim xSimboloLoc As String

    ''' <summary>
    ''' Id and supplier code of the last clicked data row; they hold their earlier values (0 and
    ''' Nothing at start) until such a click, and they are what the detail buttons hand on.
    ''' </summary>
    Dim xIdDataLista As Integer
    Dim xCodProDataL As String

    ''' <summary>
    ''' Doubles each single quote so a field value fits inside a quoted SQL literal, e.g. ab'c
    ''' becomes ab''c.
    ''' </summary>
    Private Function TextoSql(ByVal valor As Object) As String
        Return Replace(Convert.ToString(valor), "'", "''")
    End Function

    ''' <summary>
    ''' Resets the grid, filter and date controls, fills the company combo, reads the local currency
    ''' symbol and picks the default filter and status.
    ''' </summary>
    Public Sub Limpiar()
        Try
            Datalista.Rows.Clear()
            txtFiltro.Text = Nothing

            Frame4.Visible = False
            DateTimePicker1.Value = Today
            DateTimePicker2.Value = Today
            DateTimePicker1.Visible = False
            DateTimePicker2.Visible = False
            Label4.Visible = False
            Label5.Visible = False

            ' Falls back to company code "00001" when no company is set yet, so the combo and the
            ' queries have a code to match.
            If xCod_Tit = Nothing Then xCod_Tit = "00001"
            Dim Rp As ADODB.Recordset
            Rp = Rs
            Rp.Open("Select *FROM GEMPRESA order by Cod_EMP asc", Cn)
            While Not Rp.EOF
                cmbEmpresa.Items.Add(Rp.Fields("Nom_Emp").Value)
                ' Shows as selected the company whose code equals xCod_Tit while every name is
                ' added to the list.
                If xCod_Tit = Rp.Fields("COD_EMP").Value Then cmbEmpresa.Text = Rp.Fields("NOM_EMP").Value
                Rp.MoveNext()
            End While
            Rp.Close()
            Rp = Nothing

            ' xSimboloLoc stays unset when no row has MONEDA_LOCAL = 'x' or when its SIMBOLO is
            ' null.
            Rs.Open("Select *FROM SUMON WHERE MONEDA_LOCAL = 'x'", Cn)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("SIMBOLO").Value) Then xSimboloLoc = Rs.Fields("SIMBOLO").Value
            End If
            Rs.Close()

            cmbFiltro.Text = "Factura"

            ' If rdbOrd0 was not already checked, this raises rdbOrd0_CheckedChanged, which runs
            ' tmpCtaPagar and fills the grid.
            rdbOrd0.Checked = True

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Walks the grid rows, which after a filter are only the visible ones. xTotFact gathers column
    ''' 9, xTotPagos gathers column 10 and xTotSaldo gathers column 11, so txtTotal shows Neto,
    ''' txtMonPago shows MON_PAGADO and txtSaldo shows SALDO. Only rows with a non-zero Id are
    ''' counted. Example: Ids 12 and 15 plus the blank row, Neto 1000 and 500, paid 400 and 0 give
    ''' count 2, totals 1,500.00, 400.00 and 1,100.00.
    ''' </summary>
    Public Sub CalTotaliza()
        Try

            Dim iCantidadFac As Double
            Dim xTotPagos As Double
            Dim xTotFact As Double
            Dim xTotSaldo As Double
            Dim xtmpTotalPag As Double
            Dim xtmpTotalFact As Double
            Dim xtmpTotalSaldo As Double

            For Each Row As DataGridViewRow In Datalista.Rows
                ' The Id is converted to Integer; only whether it is zero matters here, and an
                ' empty cell converts to 0.
                Dim xCant As Integer = Convert.ToDouble(Row.Cells(0).Value)
                xtmpTotalPag = Convert.ToDouble(Row.Cells(9).Value)
                xtmpTotalFact = Convert.ToDouble(Row.Cells(10).Value)
                xtmpTotalSaldo = Convert.ToDouble(Row.Cells(11).Value)
                xTotSaldo += xtmpTotalSaldo
                xTotPagos += xtmpTotalFact
                xTotFact += xtmpTotalPag

                If xCant <> 0 Then
                    iCantidadFac = iCantidadFac + 1
                End If

            Next
            txtTotaFactura.Text = iCantidadFac
            txtTotal.Text = FormatNumber(xTotFact, 2)
            txtMonPago.Text = FormatNumber(xTotPagos, 2)
            txtSaldo.Text = FormatNumber(xTotSaldo, 2)

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Public Sub Mostrar()

        Try
            Dim consulta As String = Nothing
            'Consulta para mostrar resultados
            consulta = "Select Id, Fecha, Cod_Emp AS Empresa,Cod_Pro, Nom_Pro as Proveedor, Factura, Control, Fec_Fact, Dias as Lapzo, Neto, MONTO AS MON_PAGADO, SALDO " &
            "FROM tmpCTAPAG Order By ID asc"
            ' DataAdapter.Fill opens CnOleDB itself when the connection is closed and closes it
            ' afterwards; this matters because Load leaves the connection closed.
            Dim da As New OleDbDataAdapter(consulta, CnOleDB)
            Dim ds As New DataSet()

            da.Fill(ds)
            ' Column positions follow the SELECT order: 0 Id, 3 Cod_Pro, 4 Proveedor, 9 Neto, 10
            ' MON_PAGADO, 11 SALDO. CalTotaliza, CellClick and btImprimir rely on these same
            ' indices.
            dv.Table = ds.Tables(0)
            Datalista.DataSource = dv
            Datalista.Columns(0).Width = 60 ' Codigo
            Datalista.Columns(1).Width = 70 ' Fecha
            Datalista.Columns(2).Width = 70 ' Codigo
            Datalista.Columns(3).Width = 70 ' Codigo
            Datalista.Columns(5).Width = 100 ' Factura
            Datalista.Columns(6).Width = 100
            Datalista.Columns(7).Width = 70
            Datalista.Columns(8).Width = 70
            Datalista.Columns(9).Width = 70 ' Neto
            Datalista.Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            'Alineacion de datos de las columnas
            Datalista.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

            Datalista.Columns(1).DefaultCellStyle.Format = "d"
            Datalista.Columns(7).DefaultCellStyle.Format = "d"
            Datalista.Columns(8).DefaultCellStyle.Format = "N0" 'Formatea el campo para que solo cargue 0 decimales
            Datalista.Columns(9).DefaultCellStyle.Format = "N2" 'Formatea el campo para que solo cargue 2 decimales
            Datalista.Columns(10).DefaultCellStyle.Format = "N2"
            Datalista.Columns(11).DefaultCellStyle.Format = "N2"
            'Copia el ultimo valor
            If Datalista.RowCount > 1 Then
                Dim celda As DataGridViewCell = Datalista.CurrentCell
                celda = Datalista.Rows(Datalista.RowCount - 2).Cells(celda.ColumnIndex)
                Datalista.CurrentCell = celda
            End If
            ' Totals are computed on the freshly bound rows. The next statement empties tmpCTAPAG,
            ' which the grid no longer needs because its data sits in the DataSet, so btImprimir
            ' must refill the table before printing.
            CalTotaliza()

            'Borra tabla
            Cn.Execute("DELETE FROM tmpCTAPAG")
            Datalista.ClearSelection()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds tmpCTAPAG from the database for the current company, status and filter, showing
    ''' progress in Frame4, then calls Mostrar to display the result.
    ''' </summary>
    Sub tmpCtaPagar()

        Try
            ' CREATE fails when the table already exists; the empty Catch lets the run continue,
            ' and the DELETE below clears old rows in either case.
            Cn.Execute("CREATE TABLE tmpCTAPAG (ID float ,FECHA Smalldatetime ,COD_EMP nvarchar(5) ,COD_PRO nvarchar(5) ,NOM_PRO nvarchar(50) ,COD_PAG nvarchar(5) ,FACTURA nvarchar(15) ,CONTROL nvarchar(15) ,DIAS FLOAT ,FEC_FACT Smalldatetime ,NETO float ,MONTO float ,SALDO float )")
        Catch ex As Exception
        End Try
        Cn.Execute("DELETE FROM tmpCTAPAG")

        Try
            ProgressBar1.Value = 0
            Dim xNumReg As Integer = 0
            Dim xCons As Integer = 0
            ' Counts with the same company and status conditions as the main query but with no
            ' date range; the count only sizes the progress bar.
            If rdbOrd0.Checked Then
                Rs.Open("Select Count(ID) FROM CTAPAG Where  Cod_Emp = '" & xCod_Tit & "' and Status = '" & "A" & "' and  COD_PRO <> '" & Nothing & "'", Cn)
            End If
            If rdbOrd1.Checked Then
                Rs.Open("Select Count(ID) FROM CTAPAG Where  Cod_Emp = '" & xCod_Tit & "' and Status = '" & "C" & "' and  COD_PRO <> '" & Nothing & "'", Cn)
            End If
            If rdbOrd2.Checked Then
                Rs.Open("Select Count(ID) FROM CTAPAG Where  Cod_Emp = '" & xCod_Tit & "' and Status = '" & "B" & "' and  COD_PRO <> '" & Nothing & "'", Cn)
            End If
            If Rs.Fields(0).Value > 0 Then xNumReg = Rs.Fields(0).Value
            Rs.Close()

            Frame4.Visible = True
            Application.DoEvents()
            ' Keeps Maximum at least 1 when nothing matches.
            If xNumReg = 0 Then xNumReg = 1
            ProgressBar1.Maximum = xNumReg
            Dim xFechaInicial As Date
            Dim xFinal As Date
            xFechaInicial = DateTimePicker1.Value
            xFinal = DateTimePicker2.Value
            ' The round trip through short-date text drops the time of day; both dates then enter
            ' the query as yyyyMMdd text, and both FEC_FACT bounds are inclusive.
            xFechaInicial = FormatDateTime(xFechaInicial, DateFormat.ShortDate)
            xFinal = FormatDateTime(xFinal, DateFormat.ShortDate)

            Dim RD1 As ADODB.Recordset = Rd
            ' rdbOrd0 selects Status 'A', rdbOrd1 selects 'C' and rdbOrd2 selects 'B'. With the
            ' "Fecha" filter the FEC_FACT range is added; with any other filter every date is
            ' read.
            If rdbOrd0.Checked Then
                If cmbFiltro.Text = "Fecha" Then RD1.Open("Select Id, Fecha, Cod_Emp, Cod_Pro, Factura, Control, Fec_Fact, Dias, Neto, Status FROM CTAPAG Where  Cod_Emp = '" & xCod_Tit & "' and Status = '" & "A" & "' and COD_PRO <> '" & Nothing & "' and FEC_FACT >= '" & Format(xFechaInicial, "yyyyMMdd") & "' and FEC_FACT <= '" & Format(xFinal, "yyyyMMdd") & "'", Cn)
                If cmbFiltro.Text <> "Fecha" Then RD1.Open("Select Id, Fecha, Cod_Emp, Cod_Pro, Factura, Control, Fec_Fact, Dias, Neto, Status FROM CTAPAG Where  Cod_Emp = '" & xCod_Tit & "' and Status = '" & "A" & "' and  COD_PRO <> '" & Nothing & "'", Cn)
            ElseIf rdbOrd1.Checked Then
                If cmbFiltro.Text = "Fecha" Then RD1.Open("Select Id, Fecha, Cod_Emp, Cod_Pro, Factura, Control, Fec_Fact, Dias, Neto, Status FROM CTAPAG Where  Cod_Emp = '" & xCod_Tit & "' and Status = '" & "C" & "' and COD_PRO <> '" & Nothing & "' and FEC_FACT >= '" & Format(xFechaInicial, "yyyyMMdd") & "' and FEC_FACT <= '" & Format(xFinal, "yyyyMMdd") & "'", Cn)
                If cmbFiltro.Text <> "Fecha" Then RD1.Open("Select Id, Fecha, Cod_Emp, Cod_Pro, Factura, Control, Fec_Fact, Dias, Neto, Status FROM CTAPAG Where  Cod_Emp = '" & xCod_Tit & "' and Status = '" & "C" & "' and  COD_PRO <> '" & Nothing & "'", Cn)
            ElseIf rdbOrd2.Checked Then
                If cmbFiltro.Text = "Fecha" Then RD1.Open("Select Id, Fecha, Cod_Emp, Cod_Pro, Factura, Control, Fec_Fact, Dias, Neto, Status FROM CTAPAG Where  Cod_Emp = '" & xCod_Tit & "' and Status = '" & "B" & "' and COD_PRO <> '" & Nothing & "' and FEC_FACT >= '" & Format(xFechaInicial, "yyyyMMdd") & "' and FEC_FACT <= '" & Format(xFinal, "yyyyMMdd") & "'", Cn)
                If cmbFiltro.Text <> "Fecha" Then RD1.Open("Select Id, Fecha, Cod_Emp, Cod_Pro, Factura, Control, Fec_Fact, Dias, Neto, Status FROM CTAPAG Where  Cod_Emp = '" & xCod_Tit & "' and Status = '" & "B" & "' and  COD_PRO <> '" & Nothing & "'", Cn)
            End If
            While Not RD1.EOF
                Dim xTotalPagado As Double = 0
                Dim xNeto As Double = 0
                Dim xID As Integer = RD1.Fields("Id").Value
                xNeto = RD1.Fields("Neto").Value
                Dim xCodPro As String = RD1.Fields("COD_PRO").Value

                Dim RD2 As ADODB.Recordset
                RD2 = Rc
                ' Adds up every non-null PAGO stored for this Id; with no payment rows the total
                ' stays 0.
                RD2.Open("SELECT ID, PAGO FROM CTAPAG_1 WHERE ID = '" & xID & "'", Cn)
                Do While Not RD2.EOF
                    If Not IsDBNull(RD2.Fields("PAGO").Value) Then xTotalPagado += RD2.Fields("PAGO").Value
                    RD2.MoveNext()
                Loop
                RD2.Close()
                RD2 = Nothing

                Dim RD3 As ADODB.Recordset
                ' RD3 takes the same object as RD2, which works only because RD2 was closed just
                ' above.
                RD3 = Rc
                RD3.Open("SELECT COD_PROV, NOM_PROV FROM PROVEEDO WHERE COD_PROV = '" & Replace(xCodPro, "'", "''") & "'", Cn)
                If Not RD3.EOF Then
                    ' When the supplier is found, xCodPro is replaced by its name; otherwise the
                    ' code itself is stored in Nom_Pro.
                    If Not IsDBNull(RD3.Fields("NOM_PROV").Value) Then xCodPro = RD3.Fields("NOM_PROV").Value
                    RD3.MoveNext()
                End If
                RD3.Close()
                RD3 = Nothing

                ' Balance equals Neto minus payments; e.g. Neto 1000 with payments 300, 200 and
                ' one null gives MONTO 500 and SALDO 500.
                xNeto = xNeto - xTotalPagado

                Cn.Execute("INSERT INTO tmpCTAPAG (Id,Fecha,Cod_Emp,Cod_Pro,Nom_Pro,Factura,Control,Fec_Fact,Dias,Neto,MONTO,SALDO) VALUES ('" & RD1.Fields("Id").Value & "','" & RD1.Fields("FECHA").Value & "','" & TextoSql(RD1.Fields("COD_EMP").Value) & "','" & TextoSql(RD1.Fields("COD_PRO").Value) & "','" & Replace(xCodPro, "'", "''") & "','" & TextoSql(RD1.Fields("FACTURA").Value) & "','" & TextoSql(RD1.Fields("CONTROL").Value) & "','" & RD1.Fields("FEC_FACT").Value & "','" & RD1.Fields("DIAS").Value & "','" & RD1.Fields("NETO").Value & "','" & xTotalPagado & "','" & xNeto & "')")
                ' The guard keeps Value within Maximum even if more rows arrive than the earlier
                ' count.
                If ProgressBar1.Value < xNumReg Then
                    ProgressBar1.Value += 1
                    Application.DoEvents()
                End If
                RD1.MoveNext()
            End While
            RD1.Close()
            RD1 = Nothing

            Mostrar()
            Frame4.Visible = False
            Application.DoEvents()
        Catch ex As Exception
            ' On error, closes Rs, Rd and Rc when they are still open so later calls can Open them
            ' again, and hides the progress frame.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            If Rd.State <> ADODB.ObjectStateEnum.adStateClosed Then Rd.Close()
            If Rc.State <> ADODB.ObjectStateEnum.adStateClosed Then Rc.Close()
            Frame4.Visible = False
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub frmEdoCtaPagar_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' ConectADO runs first so Cn is ready. The OleDb connection string is built from the server,
    ''' instance and credential values.
    ''' </summary>
    Private Sub frmEdoCtaPagar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ConectADO()

        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" + NomServer + "\" + cInstanciaSQL + ";" + "uid=" + cUserConexion + ";pwd=" + cUserPassword + ";database=RALLELIA"
            CnOleDB.Open()

            ' Limpiar must run before the labels below because it sets xSimboloLoc.
            Call Limpiar()

            Label8.Text = Label8.Text + " " + xSimboloLoc
            Label11.Text = Label11.Text + " " + xSimboloLoc
            Label12.Text = Label12.Text + " " + xSimboloLoc

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Closes CnOleDB after setup; Mostrar still works with it closed because Fill opens
            ' the connection on its own.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub

    Private Sub txtFiltro_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFiltro.TextChanged
        Try
            ' Proveedor and Factura match the text anywhere in the value. Control and Id use LIKE
            ' with no added wildcards, so they match the whole value unless the user types one.
            ' Fecha compares the Fec_Fact text with DateTimePicker1's value. Any other choice
            ' leaves the filter unchanged.
            Select Case cmbFiltro.Text
                Case "Proveedor"
                    dv.RowFilter = String.Format("Proveedor LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
                Case "Factura"
                    dv.RowFilter = String.Format("Factura LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
                Case "Control"
                    dv.RowFilter = "(Convert([Control], 'System.String') LIKE '" & Replace(txtFiltro.Text, "'", "''") & "')"
                Case "Id"
                    dv.RowFilter = "(Convert([Id], 'System.String') LIKE '" & Replace(txtFiltro.Text, "'", "''") & "')"
                Case "Fecha"
                    dv.RowFilter = "(Convert([Fec_Fact], 'System.String') LIKE '" & DateTimePicker1.Value & "')"
            End Select

            ' Totals are recomputed over the rows left visible by the filter.
            CalTotaliza()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub Datalista_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellClick
        Try
            ' Skips header clicks (RowIndex -1) and grids that have no data row.
            If Datalista.RowCount > 1 AndAlso e.RowIndex >= 0 Then
                'Obtenemos el ID y codigo de proveedor
                xIdDataLista = Datalista.Rows(e.RowIndex).Cells(0).Value
                xCodProDataL = Datalista.Rows(e.RowIndex).Cells(3).Value
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Only updates xCod_Tit; the grid keeps the previous company's rows until tmpCtaPagar runs
    ''' again. A name that is not found leaves the code unchanged.
    ''' </summary>
    Private Sub cmbEmpresa_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbEmpresa.SelectedIndexChanged

        Dim Rp As ADODB.Recordset
        Rp = Rx
        Rp.Open("Select *FROM GEMPRESA Where Nom_Emp = '" & Replace(cmbEmpresa.Text, "'", "''") & "'", Cn)
        If Not Rp.EOF Then xCod_Tit = Rp.Fields("Cod_Emp").Value
        Rp.Close()
        Rp = Nothing

    End Sub

    ''' <summary>
    ''' The "Fecha" filter uses the two date pickers in place of the text box.
    ''' </summary>
    Private Sub cmbFiltro_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbFiltro.SelectedIndexChanged
        If cmbFiltro.Text = "Fecha" Then
            DateTimePicker1.Visible = True
            DateTimePicker2.Visible = True
            Label4.Visible = True
            Label5.Visible = True
            txtFiltro.Visible = False
        Else
            DateTimePicker1.Visible = False
            DateTimePicker2.Visible = False
            Label4.Visible = False
            Label5.Visible = False
            txtFiltro.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Leaving either date picker rebuilds the statement from the database.
    ''' </summary>
    Private Sub DateTimePicker1_Validated(sender As Object, e As System.EventArgs) Handles DateTimePicker1.Validated
        Call tmpCtaPagar()
    End Sub

    Private Sub DateTimePicker2_Validated(sender As Object, e As System.EventArgs) Handles DateTimePicker2.Validated
        Call tmpCtaPagar()
    End Sub

    Private Sub cmdsalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdsalir.Click

        Try
            ' Errors are ignored, e.g. when the work table does not exist.
            Cn.Execute("DROP TABLE tmpCTAPAG")
        Catch ex As Exception
        End Try
        Me.Close()
    End Sub

    Private Sub rdbOrd0_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdbOrd0.CheckedChanged
        ' CheckedChanged fires both for the button being unchecked and for the one being checked;
        ' the test makes the rebuild run once.
        If rdbOrd0.Checked = True Then Call tmpCtaPagar()
    End Sub

    Private Sub rdbOrd1_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdbOrd1.CheckedChanged
        If rdbOrd1.Checked = True Then Call tmpCtaPagar()
    End Sub

    Private Sub rdbOrd2_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdbOrd2.CheckedChanged
        If rdbOrd2.Checked = True Then Call tmpCtaPagar()
    End Sub
    ''' <summary>
    ''' Opens the invoice detail form modally with the supplier code and Id of the last clicked row.
    ''' </summary>
    Private Sub btDetFac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDetFac.Click
        With frmDetalleFacturaPagar
            .lblCodProv.Text = xCodProDataL
            .lblIdcarga.Text = xIdDataLista
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Opens the payments form modally with the same selected supplier code and Id.
    ''' </summary>
    Private Sub btPagos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPagos.Click
        With frmDetallePagar
            .lblCodProv.Text = xCodProDataL
            .lblIdcarga.Text = xIdDataLista
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Refills tmpCTAPAG from the rows shown in the grid, so the report follows the current filter,
    ''' and then opens the report form for the current company.
    ''' </summary>
    Private Sub btImprimir_Click(sender As Object, e As System.EventArgs) Handles btImprimir.Click
        Try

            Dim xID As Integer
            Dim xNomPro As String

            Cn.Execute("DELETE FROM tmpCTAPAG")
            For Each RW As DataGridViewRow In Datalista.Rows()

                xID = Convert.ToDouble(RW.Cells(0).Value)
                xNomPro = Convert.ToString(RW.Cells(4).Value)
                Dim xNeto As Double = Convert.ToDouble(RW.Cells(9).Value)
                Dim xPagos As Double = Convert.ToDouble(RW.Cells(10).Value)
                Dim xSado As Double = Convert.ToDouble(RW.Cells(11).Value)

                ' The blank row converts to Id 0 and is skipped.
                If xID <> 0 Then
                    Dim Rp As ADODB.Recordset
                    Rp = Rs
                    Rp.Open("SELECT *FROM CTAPAG WHERE ID = '" & xID & "'", Cn)
                    If Not Rp.EOF Then
                        ' Dates, codes and invoice numbers come from CTAPAG. The supplier name,
                        ' Neto, payments and balance come from the grid row, so the report matches
                        ' what is shown.
                        Cn.Execute("INSERT INTO tmpCTAPAG (Id,Fecha,Cod_Emp,Cod_Pro,Nom_Pro,Factura,Control,Fec_Fact,Dias,Neto,MONTO,SALDO) VALUES ('" & Rp.Fields("Id").Value & "','" & Rp.Fields("FECHA").Value & "','" & TextoSql(Rp.Fields("COD_EMP").Value) & "','" & TextoSql(Rp.Fields("COD_PRO").Value) & "','" & Replace(xNomPro, "'", "''") & "','" & TextoSql(Rp.Fields("FACTURA").Value) & "','" & TextoSql(Rp.Fields("CONTROL").Value) & "','" & Rp.Fields("FEC_FACT").Value & "','" & Rp.Fields("DIAS").Value & "','" & xNeto & "','" & xPagos & "','" & xSado & "')")
                    End If
                    Rp.Close()
                    Rp = Nothing

                End If

            Next

            ' The report form receives the company code in txtCodSuc.
            With rpEdaCtaPagar
                .txtCodSuc.Text = xCod_Tit
                .Show()
            End With

        Catch ex As Exception
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Passes the last clicked Id to the payment-order form and opens it modally.
    ''' </summary>
    Private Sub btOrdenPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOrdenPago.Click
        With frmOrdenPago
            .Text1.Text = xIdDataLista
            .ShowDialog()
        End With
    End Sub


End Class
