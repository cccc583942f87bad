' Shows one of several receivable lists from the RALLELIA database in a grid and lets the user
' pick a row to open detail forms or start a payment breakdown. Load opens an OleDb connection,
' Limpiar resets the filters, and Mostrar runs the query chosen in cmbTransaccion into the shared
' DataView dv that is bound to Datalista. Typing in txtFiltro narrows dv with a RowFilter.
' Clicking a row, or leaving the filter box, copies the row's document, ID, amount and a condition
' code into private fields, and the global Tpo_Vta is set alongside them. The buttons read those
' fields, and the breakdown button sums the document's lines through the shared ADO connection and
' hands the totals to Form1.
Imports System.Data.OleDb

Public Class frmEdoCtaCobrar
    ''' <summary>
    ''' OleDb connection for the list queries; it is opened and closed inside Load.
    ''' </summary>
    Private CnOleDB As OleDbConnection
    ''' <summary>
    ''' One view is reused for every list: Mostrar swaps its Table and txtFiltro_TextChanged sets
    ''' its RowFilter, so the filter acts on whatever list the grid shows.
    ''' </summary>
    Private dv As New DataView

    ''' <summary>
    ''' Row capture shared by the buttons, set from the picked row's first two cells by CellClick
    ''' and txtFiltro_Validated; a list change clears xDocumento and xCondicion but not xCedCliente.
    ''' </summary>
    Private xCedCliente As String
    Private xDocumento As String
    ''' <summary>
    ''' Amount carried to Form1: MON_PAGO (cell 5) for pending payments, SALDO (cell 4) for the
    ''' order and invoice lists.
    ''' </summary>
    Private xMontoPago As Double
    ''' <summary>
    ''' Code of the list the row came from: PP, OP, FA or FC allow a breakdown, while NA or Nothing
    ''' makes btDezglose refuse.
    ''' </summary>
    Private xCondicion As String

    ''' <summary>
    ''' Resets the screen to the pending-payments list searched by document, then reloads it; Load
    ''' calls it once the connection is ready.
    ''' </summary>
    Public Sub Limpiar()
        StaRecorset()
        Try
            Datalista.Rows.Clear()
            cmbTransaccion.Text = "Pagos Pendiente"
            cmbFiltro.Text = "Documento"
            txtFiltro.Text = Nothing
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Picks one SELECT per list and also sets the global Tpo_Vta that btVentas and btDezglose
    ''' read. When Tpo_Imp is F, the queries alias NRO_FACT as REF and CONTROL as FACTURA but keep
    ''' the same column order, so the index-based sizing below fits both modes.
    ''' </summary>
    Public Sub Mostrar()

        Try
            Dim sql As String = Nothing
            If cmbTransaccion.Text = "Ordenes Pendiente por Facturas" Then
                Tpo_Vta = "OT"
                sql = "SELECT NRO_ORDEN as ORDEN, CEDULA, NOM_CLIE, MON_VEN, SALDO, FEC_ORDEN, FEC_OFREC, STATUS, NRO_ENV, NRO_FACT, FEC_FACT, CONTROL FROM SUORD WHERE STATUS_VTAS = 'A' AND Fec_Fact is null ORDER BY NRO_ORDEN ASC"
            ElseIf cmbTransaccion.Text = "Pagos Pendiente" Then
                ' Tpo_Vta is left unchanged here. For this list it is taken per row from
                ' TIPO_VENTA when a row is picked, and the query admits only VD and OT.
                sql = "SELECT NRO_DOCU, CED_CLIE, NOMB_CLIE, TIPO_VENTA, MONT_VENTA, MON_PAGO FROM PAGOS WHERE Fec_PAGO IS NULL and (Tipo_Venta = 'VD' OR Tipo_Venta = 'OT') order by Nro_DOCU asc"
            ElseIf cmbTransaccion.Text = "Ordenes entregadas" Then
                Tpo_Vta = "OT"
                If Tpo_Imp = "N" Then
                    sql = "SELECT NRO_ORDEN as ORDEN, CEDULA, NOM_CLIE, MON_VEN, SALDO, FEC_ORDEN, FEC_OFREC, STATUS, NRO_ENV, NRO_FACT, FEC_FACT, CONTROL FROM SUORD WHERE STATUS_VTAS = 'C' AND NOTACRED is null ORDER BY NRO_ORDEN ASC"
                ElseIf Tpo_Imp = "F" Then
                    sql = "SELECT NRO_ORDEN as ORDEN, CEDULA, NOM_CLIE, MON_VEN, SALDO, FEC_ORDEN, FEC_OFREC, STATUS, NRO_ENV, NRO_FACT as REF, FEC_FACT, CONTROL as FACTURA FROM SUORD WHERE STATUS_VTAS = 'C' AND NOTACRED is null ORDER BY NRO_ORDEN ASC"
                End If
            ElseIf cmbTransaccion.Text = "Facturas Abiertas sin Entregar (Parcial)" Then
                Tpo_Vta = "OT"
                If Tpo_Imp = "N" Then
                    sql = "SELECT NRO_ORDEN as ORDEN, CEDULA, NOM_CLIE, MON_VEN, SALDO, FEC_ORDEN, FEC_OFREC, STATUS, NRO_ENV, NRO_FACT, FEC_FACT, CONTROL FROM SUORD WHERE CON_VENT = 'A' AND STATUS_VTAS = 'A' AND Fec_Fact is not null ORDER BY NRO_ORDEN ASC"
                ElseIf Tpo_Imp = "F" Then
                    sql = "SELECT NRO_ORDEN as ORDEN, CEDULA, NOM_CLIE, MON_VEN, SALDO, FEC_ORDEN, FEC_OFREC, STATUS, NRO_ENV, NRO_FACT AS REF, FEC_FACT, CONTROL AS FACTURA FROM SUORD WHERE CON_VENT = 'A' AND STATUS_VTAS = 'A' AND Fec_Fact is not null ORDER BY NRO_ORDEN ASC"
                End If
            ElseIf cmbTransaccion.Text = "Facturas a Crédito" Then
                Tpo_Vta = "OT"
                If Tpo_Imp = "N" Then
                    sql = "SELECT NRO_ORDEN as ORDEN, CEDULA, NOM_CLIE, MON_VEN, SALDO, FEC_ORDEN, FEC_OFREC, STATUS, NRO_ENV, NRO_FACT, FEC_FACT, CONTROL FROM SUORD WHERE CON_VENT = 'B' AND  STATUS_VTAS = 'A' AND Fec_Fact is not null ORDER BY NRO_ORDEN ASC"
                ElseIf Tpo_Imp = "F" Then
                    sql = "SELECT NRO_ORDEN as ORDEN, CEDULA, NOM_CLIE, MON_VEN, SALDO, FEC_ORDEN, FEC_OFREC, STATUS, NRO_ENV, NRO_FACT AS REF, FEC_FACT, CONTROL AS FACTURA FROM SUORD WHERE CON_VENT = 'B' AND  STATUS_VTAS = 'A' AND Fec_Fact is not null ORDER BY NRO_ORDEN ASC"
                End If
            ElseIf cmbTransaccion.Text = "Ventas directa" Then
                Tpo_Vta = "VD"
                If Tpo_Imp = "N" Then
                    sql = "SELECT NRO_FAC, CEDULA, NOM_CLIE, MON_VEN, FEC_FAC, CONTROL FROM SUFAC ORDER BY NRO_FAC ASC"
                ElseIf Tpo_Imp = "F" Then
                    sql = "SELECT NRO_FAC as REF, CEDULA, NOM_CLIE, MON_VEN, FEC_FAC, CONTROL AS FACTURA FROM SUFAC ORDER BY NRO_FAC ASC"
                End If
            ElseIf cmbTransaccion.Text = "Notas de Crédito" Then
                Tpo_Vta = "NC"
                sql = "SELECT NRO_NOTA, CEDULA, NOM_CLIE, NRO_DOC, TIPODOC, MON_CRED, MON_DISP, FEC_NOTA FROM SUNOC ORDER BY NRO_NOTA ASC"
            End If

            ' If cmbTransaccion or Tpo_Imp matches none of the branches above, sql stays Nothing
            ' and the failure is reported by the Catch below.
            Dim da As New OleDbDataAdapter(sql, CnOleDB)
            Dim ds As New DataSet

            da.Fill(ds)
            ' Mono's grid keeps a swapped DataView's old columns; unbound first, it takes the new ones.
            Datalista.DataSource = Nothing
            dv.Table = ds.Tables(0)
            Datalista.DataSource = dv

            ' Widths and formats go by column index, so they depend on the SELECT column order
            ' above; column 2 is the client name in every query and takes the leftover width.
            Datalista.Columns(0).Width = 60
            Datalista.Columns(1).Width = 70
            Datalista.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            If cmbTransaccion.Text = "Pagos Pendiente" Then
                Datalista.Columns(3).Width = 60
                Datalista.Columns(4).Width = 80
                Datalista.Columns(5).Width = 80
                ' N2 shows the sale amount and the paid amount with two decimals and group
                ' separators.
                Datalista.Columns(4).DefaultCellStyle.Format = "N2"
                Datalista.Columns(5).DefaultCellStyle.Format = "N2"
                Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            ElseIf cmbTransaccion.Text = "Ordenes Pendiente por Facturas" Or cmbTransaccion.Text = "Ordenes entregadas" Or cmbTransaccion.Text = "Facturas Abiertas sin Entregar (Parcial)" Or cmbTransaccion.Text = "Facturas a Crédito" Then
                Datalista.Columns(3).Width = 80
                Datalista.Columns(4).Width = 80
                Datalista.Columns(5).Width = 80
                Datalista.Columns(6).Width = 80
                Datalista.Columns(7).Width = 150
                Datalista.Columns(8).Width = 60
                Datalista.Columns(9).Width = 60
                Datalista.Columns(10).Width = 80
                Datalista.Columns(11).Width = 60
                ' Right-aligns the order number, the MON_VEN and SALDO amounts, and the NRO_ENV,
                ' NRO_FACT/REF and CONTROL/FACTURA numbers.
                Datalista.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(3).DefaultCellStyle.Format = "N2"
                Datalista.Columns(4).DefaultCellStyle.Format = "N2"
            ElseIf cmbTransaccion.Text = "Ventas directa" Then
                Datalista.Columns(3).Width = 80
                Datalista.Columns(4).Width = 80
                Datalista.Columns(5).Width = 80
                Datalista.Columns(3).DefaultCellStyle.Format = "N2"
                Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            ElseIf cmbTransaccion.Text = "Notas de Crédito" Then
                Datalista.Columns(3).Width = 80
                Datalista.Columns(4).Width = 60
                Datalista.Columns(5).Width = 80
                Datalista.Columns(6).Width = 80
                Datalista.Columns(7).Width = 80
                Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(5).DefaultCellStyle.Format = "N2"
                Datalista.Columns(6).DefaultCellStyle.Format = "N2"
            End If
            ' Moves the current cell to the row at RowCount - 2 and keeps the current column, so
            ' with RowCount 5 it lands on row 3. The RowCount > 1 check keeps that index at zero
            ' or above.
            If Datalista.RowCount > 1 Then
                Dim dc As DataGridViewCell = Datalista.CurrentCell
                dc = Datalista.Rows(Datalista.RowCount - 2).Cells(dc.ColumnIndex)
                Datalista.CurrentCell = dc
            End If
            ' The current cell stays, but no row shows as selected, so txtFiltro_Validated records
            ' nothing until a row is selected.
            Datalista.ClearSelection()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmEdoCtaCobrar_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Uses the ADO connection Cn from ConectADO, not CnOleDB. Any error from the drop is
            ' swallowed, so closing the form goes ahead regardless.
            Cn.Execute("Drop Table tmpCTACobrar")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmEdoCtaCobrar_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmEdoCtaCobrar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Opens the shared ADO connection used by the breakdown, ComandoDocumento and the close
        ' handler.
        ConectADO()
        Try
            CnOleDB = New OleDbConnection
            ' The connection string is assembled from global server, instance and login values;
            ' the database name is fixed.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" + NomServer + "\" + cInstanciaSQL + ";uid=" + cUserConexion + ";pwd=" + cUserPassword + ";database=RALLELIA"
            CnOleDB.Open()
            Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Closing here does not stop later reloads, because OleDbDataAdapter.Fill opens a
            ' closed connection for its query and closes it again afterwards.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Private Sub btEdoCta_Click(sender As Object, e As EventArgs) Handles btEdoCta.Click
        ' Closing a visible detail form disposes it, so the default instance used below is a new
        ' form filled with the current row's ID; btVentas and btPagos follow the same pattern.
        If frmDetalleEdoCtaCobrar.Visible Then frmDetalleEdoCtaCobrar.Close()
        With frmDetalleEdoCtaCobrar
            .lblCedula.Text = xCedCliente
            .RadioButton1.Checked = True
            .Show()
        End With
    End Sub

    Private Sub btVentas_Click(sender As Object, e As EventArgs) Handles btVentas.Click
        If frmDetalleVentas.Visible Then frmDetalleVentas.Close()
        With frmDetalleVentas
            .lblCliente.Text = xCedCliente
            .lblDocumento.Text = xDocumento
            ' Passes the global Tpo_Vta as the transaction type: OT, VD or NC as set by Mostrar,
            ' or the row's TIPO_VENTA for pending payments.
            .lblTransaccion.Text = Tpo_Vta
            .RadioButton1.Checked = True
            .Show()
        End With
    End Sub

    Private Sub btPagos_Click(sender As Object, e As EventArgs) Handles btPagos.Click
        If frmDetallePagos.Visible Then frmDetallePagos.Close()
        With frmDetallePagos
            .lblDocumento.Text = xDocumento
            .lblCedula.Text = xCedCliente
            .RadioButton1.Checked = True
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Builds a command on the shared ADO connection whose single ? placeholder is bound to
    ''' xDocumento as a text parameter of up to 255 characters. A Nothing document is sent as an
    ''' empty string.
    ''' </summary>
    Private Function ComandoDocumento(ByVal sql As String) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = ConexionesBD.Cn
        cmd.CommandText = sql
        cmd.Parameters.Append(cmd.CreateParameter("Documento", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, If(xDocumento, "")))
        Return cmd
    End Function

    Private Sub btDezglose_Click(sender As Object, e As EventArgs) Handles btDezglose.Click
        ' Payments need today's exchange rate, so the breakdown runs only when FecCambioTasa
        ' equals the current date.
        If FecCambioTasa <> Today() Then
            MsgBox("Favor actualiza tasa de cambio para preceder", MsgBoxStyle.Information)
        Else
            Try
                Dim vDezgManual As Double
                Dim vBruto As Double
                Dim vExen As Double
                Dim vGrab As Double
                Dim vTotNeto As Double
                Dim vImpu As Double
                ' Only rows captured from the pending-payment, pending-order, open-invoice and
                ' credit-invoice lists get past this check. Right after a list change xCondicion
                ' is Nothing, which also leads to the refusal message.
                If xCondicion = "PP" Or xCondicion = "OP" Or xCondicion = "FA" Or xCondicion = "FC" Then
                    ' Reuses the shared recordset object from ConexionesBD; setting Rs to Nothing
                    ' afterwards clears only this local reference.
                    Dim Rs As ADODB.Recordset = ConexionesBD.Rs
                    ' Tpo_Vta picks the line table: order lines for OT, direct-sale lines for VD.
                    If Tpo_Vta = "OT" Then
                        Rs.Open(ComandoDocumento("SELECT *FROM SUORD_1 WHERE NRO_ORDEN = ?"))
                    End If
                    If Tpo_Vta = "VD" Then
                        Rs.Open(ComandoDocumento("SELECT *FROM SUFAC_1 WHERE NRO_FAC = ?"))
                    End If
                    ' Each line adds its discount and its tax to the totals. Its discounted gross,
                    ' PVP_BRUTO minus B_DESC, goes to exempt when P_IMPUESTO is 0 and to taxed
                    ' otherwise. For example, a line with gross 100, discount 10 and tax rate 0
                    ' adds 10 to vDezgManual and 90 to vExen.
                    Do While Not Rs.EOF
                        vDezgManual = (vDezgManual + Rs.Fields("B_DESC").Value)
                        If Rs.Fields("P_IMPUESTO").Value = 0 Then
                            vExen = (vExen + (Rs.Fields("PVP_BRUTO").Value - Rs.Fields("B_DESC").Value))
                        End If
                        If Not Rs.Fields("P_IMPUESTO").Value = 0 Then
                            vGrab = (vGrab + (Rs.Fields("PVP_BRUTO").Value - Rs.Fields("B_DESC").Value))
                        End If
                        vImpu = (vImpu + Rs.Fields("B_IMPUESTO").Value)

                        vTotNeto = (vTotNeto + Rs.Fields("PVP_NETO").Value)
                        Rs.MoveNext()
                    Loop
                    Rs.Close()
                    Rs = Nothing
                    ' FormatNumber returns text, which converts back to Double on assignment, so
                    ' each total ends up rounded to two decimals; for example, 10.456 becomes
                    ' 10.46.
                    vDezgManual = FormatNumber((vDezgManual), 2)
                    vImpu = FormatNumber((vImpu), 2)
                    vExen = FormatNumber((vExen), 2)
                    vGrab = FormatNumber((vGrab), 2)
                    vTotNeto = FormatNumber((vTotNeto), 2)

                    ' Form1 is shown modally, so this handler waits here until the payment screen
                    ' closes.
                    With Form1
                        .Cedula.Text = xCedCliente
                        .Label3.Text = xDocumento
                        .Pago.Text = xMontoPago
                        .ConVta.Text = xCondicion
                        .txtDscto.Text = vDezgManual
                        .txtExen.Text = vExen
                        .txtGrab.Text = vGrab
                        .txtImpu.Text = vImpu
                        .txtTotal.Text = vTotNeto
                        .ShowDialog()
                    End With

                Else
                    MsgBox("Transacción no aplicable para efectuar pagos", MsgBoxStyle.Information)
                End If

            Catch ex As Exception
                'Muestra el error en caso de que se produzca
                MessageBox.Show(Err.Description)
            End Try
        End If
    End Sub

    Private Sub cmdsalir_Click(sender As Object, e As EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub

    Private Sub cmbTransaccion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTransaccion.SelectedIndexChanged
        ' The new list has no row picked yet, so the previous list's document and condition go.
        xDocumento = Nothing
        xCondicion = Nothing
        Mostrar()
    End Sub

    Private Sub txtFiltro_TextChanged(sender As Object, e As EventArgs) Handles txtFiltro.TextChanged
        Try
            ' The filter column depends on both combos. A filter kind or list not covered here
            ' leaves the current RowFilter unchanged.
            Select Case cmbFiltro.Text
                Case "Documento"
                    If cmbTransaccion.Text = "Ordenes Pendiente por Facturas" Or cmbTransaccion.Text = "Ordenes entregadas" Or cmbTransaccion.Text = "Facturas Abiertas sin Entregar (Parcial)" Or cmbTransaccion.Text = "Facturas a Crédito" Then
                        ' Converting to string lets LIKE compare numeric document columns. No
                        ' wildcard is added, so the typed text must match the whole number unless
                        ' the user types * or %. Single quotes are doubled to keep the filter
                        ' expression valid.
                        dv.RowFilter = "(Convert([ORDEN], 'System.String') LIKE '" & Replace(txtFiltro.Text, "'", "''") & "')"
                    ElseIf cmbTransaccion.Text = "Pagos Pendiente" Then
                        dv.RowFilter = "(Convert([NRO_DOCU], 'System.String') LIKE '" & Replace(txtFiltro.Text, "'", "''") & "')"
                    ElseIf cmbTransaccion.Text = "Ventas directa" Then
                        dv.RowFilter = "(Convert([REF], 'System.String') LIKE '" & Replace(txtFiltro.Text, "'", "''") & "')"
                    ElseIf cmbTransaccion.Text = "Notas de Crédito" Then
                        dv.RowFilter = "(Convert([NRO_NOTA], 'System.String') LIKE '" & Replace(txtFiltro.Text, "'", "''") & "')"
                    End If

                Case "Cédula/Rif"
                    If cmbTransaccion.Text = "Ordenes Pendiente por Facturas" Or cmbTransaccion.Text = "Ordenes entregadas" Or cmbTransaccion.Text = "Facturas Abiertas sin Entregar (Parcial)" Or cmbTransaccion.Text = "Facturas a Crédito" Then
                        ' Wrapped in % on both sides, so this is a substring match: typing 123
                        ' keeps an ID such as V-123456. The typed text passes through
                        ' EscaparFiltro before it is inserted.
                        dv.RowFilter = String.Format("CEDULA LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
                    ElseIf cmbTransaccion.Text = "Pagos Pendiente" Then
                        dv.RowFilter = String.Format("CED_CLIE LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
                    ElseIf cmbTransaccion.Text = "Ventas directa" Then
                        dv.RowFilter = String.Format("CEDULA LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
                    ElseIf cmbTransaccion.Text = "Notas de Crédito" Then
                        dv.RowFilter = String.Format("CEDULA LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
                    End If

                Case "Cliente"
                    If cmbTransaccion.Text = "Ordenes Pendiente por Facturas" Or cmbTransaccion.Text = "Ordenes entregadas" Or cmbTransaccion.Text = "Facturas Abiertas sin Entregar (Parcial)" Or cmbTransaccion.Text = "Facturas a Crédito" Then
                        dv.RowFilter = String.Format("NOM_CLIE LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
                    ElseIf cmbTransaccion.Text = "Pagos Pendiente" Then
                        dv.RowFilter = String.Format("NOMB_CLIE LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
                    ElseIf cmbTransaccion.Text = "Ventas directa" Then
                        dv.RowFilter = String.Format("NOM_CLIE LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
                    ElseIf cmbTransaccion.Text = "Notas de Crédito" Then
                        dv.RowFilter = String.Format("NOM_CLIE LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
                    End If

            End Select

        Catch ex As Exception
            'Muestra el error en caso de que se produzca
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the clicked row into the private fields the buttons use; in every list's query, cells
    ''' 0 and 1 hold the document and the ID.
    ''' </summary>
    Private Sub Datalista_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellClick
        Try
            ' Mono raises CellClick before it selects the clicked row (.NET selects first); the row is selected here.
            If e.RowIndex >= 0 Then Datalista.Rows(e.RowIndex).Selected = True
            ' Same RowCount > 1 guard as in Mostrar: with one grid row or none, nothing is
            ' captured and the earlier values stay.
            If Datalista.RowCount > 1 Then
                Dim fila As DataGridViewRow = Datalista.SelectedCells(0).OwningRow
                xCedCliente = fila.Cells(1).Value
                xDocumento = fila.Cells(0).Value
                ' Pending payments take the sale type from TIPO_VENTA (cell 3) and the amount from
                ' MON_PAGO (cell 5); the order and invoice lists take SALDO (cell 4).
                If cmbTransaccion.Text = "Pagos Pendiente" Then
                    Tpo_Vta = fila.Cells(3).Value
                    xMontoPago = Convert.ToDouble(fila.Cells(5).Value)
                    xCondicion = "PP"
                ElseIf cmbTransaccion.Text = "Ordenes Pendiente por Facturas" Then
                    xMontoPago = Convert.ToDouble(fila.Cells(4).Value)
                    xCondicion = "OP"
                ElseIf cmbTransaccion.Text = "Facturas Abiertas sin Entregar (Parcial)" Then
                    xMontoPago = Convert.ToDouble(fila.Cells(4).Value)
                    xCondicion = "FA"
                ElseIf cmbTransaccion.Text = "Facturas a Crédito" Then
                    xMontoPago = Convert.ToDouble(fila.Cells(4).Value)
                    xCondicion = "FC"
                Else
                    ' Delivered orders, direct sales and credit notes keep the previous xMontoPago
                    ' and get NA, which btDezglose refuses.
                    xCondicion = "NA"
                End If

            End If
        Catch ex As Exception
            'Muestra el error en caso de que se produzca
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub txtFiltro_Validated(sender As Object, e As EventArgs) Handles txtFiltro.Validated
        ' Repeats the CellClick capture so leaving the filter box also records the selected row.
        ' Both blocks must change together.
        ' Mono validates every box when the form closes, this one too while no row is selected; .NET only the active control.
        If Datalista.SelectedCells.Count = 0 Then Exit Sub
        ' The count check above ensures SelectedCells(0) below has a cell to read.
        If Datalista.RowCount > 1 Then
            Dim fila As DataGridViewRow = Datalista.SelectedCells(0).OwningRow
            xCedCliente = fila.Cells(1).Value
            xDocumento = fila.Cells(0).Value
            If cmbTransaccion.Text = "Pagos Pendiente" Then
                Tpo_Vta = fila.Cells(3).Value
                xMontoPago = Convert.ToDouble(fila.Cells(5).Value)
                xCondicion = "PP"
            ElseIf cmbTransaccion.Text = "Ordenes Pendiente por Facturas" Then
                xMontoPago = Convert.ToDouble(fila.Cells(4).Value)
                xCondicion = "OP"
            ElseIf cmbTransaccion.Text = "Facturas Abiertas sin Entregar (Parcial)" Then
                xMontoPago = Convert.ToDouble(fila.Cells(4).Value)
                xCondicion = "FA"
            ElseIf cmbTransaccion.Text = "Facturas a Crédito" Then
                xMontoPago = Convert.ToDouble(fila.Cells(4).Value)
                xCondicion = "FC"
            Else
                xCondicion = "NA"
            End If

        End If
    End Sub

End Class
