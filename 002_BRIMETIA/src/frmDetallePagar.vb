' Shows a payable invoice's supplier data, its total, the payments recorded against it and the
' remaining balance. On load the form opens an OleDb connection and calls Limpiar, which fills the
' header labels through the shared Rs recordset and then calls Mostrar. Mostrar binds the payment
' rows to the grid and calls CalTotaliza to sum them. lblCodProv and lblIdcarga must be set before
' the form loads, because every query is keyed on those labels.
Imports System.Data.OleDb


Public Class frmDetallePagar

    'VARIABLES DE GRID DE DETALLE
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Holds the payment table bound to Datalista; Mostrar replaces its Table on each call.
    ''' </summary>
    Dim dv As New DataView

    '---------------------------------

    'VARIABLES GENERALES
    Dim eCondicion As String
    Dim eFactura As String
    Dim eControl As String
    Dim eAlicIVA As Double
    '---------------------------------

    Public Sub Limpiar()
        Try
            lblTelefonos.Text = Nothing
            lblPedido.Text = Nothing

            With Rs
                ' Single quotes are doubled so that a code containing an apostrophe stays inside
                ' the SQL literal.
                .Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & Replace(Me.lblCodProv.Text, "'", "''") & "'", Cn)
                If .EOF = False Then
                    If IsDBNull(Rs.Fields("NOM_PROV").Value) = False Then lblNombre.Text = Rs.Fields("NOM_PROV").Value
                    If IsDBNull(Rs.Fields("NRO_RIF").Value) = False Then lblCedula.Text = Rs.Fields("NRO_RIF").Value
                    If IsDBNull(Rs.Fields("TLF1_PROV").Value) = False Then lblTelefonos.Text = Rs.Fields("TLF1_PROV").Value
                    ' The second phone is appended after " / " only when present; lblTelefonos was
                    ' cleared above so that old numbers do not remain.
                    If IsDBNull(Rs.Fields("TLF2_PROV").Value) = False Then lblTelefonos.Text = lblTelefonos.Text & " / " & Rs.Fields("TLF2_PROV").Value
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM CTAPAG WHERE ID = '" & Replace(lblIdcarga.Text, "'", "''") & "'")
                If .EOF = False Then
                    lblFactura.Text = .Fields("FACTURA").Value
                    lblControl.Text = .Fields("CONTROL").Value
                    ' The invoice total is the exempt amount plus the taxable amount plus the tax,
                    ' e.g. 100 + 500 + 60 = 660; CalTotaliza reads this label back as a number.
                    lblTotFactura.Text = .Fields("EXENTO").Value + .Fields("MONTO").Value + .Fields("IMPUESTO").Value
                End If
                .Close()
            End With

            ' Must run after the header labels are filled, because CalTotaliza computes the
            ' balance from lblTotFactura.
            Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Public Sub CalTotaliza()

        Dim i As DataGridViewRow
        Dim TotLin As Double
        Dim TotMonto As Double

        Try

            For Each i In Datalista.Rows
                ' Column 6 is PAGO from the query in Mostrar, so the column order there must stay
                ' in step with this index.
                TotLin = Convert.ToDouble(i.Cells(6).Value)
                TotMonto += TotLin
            Next

            lblMonto.Text = FormatNumber(TotMonto, 2)
            lblTotFactura.Text = FormatNumber(Convert.ToDouble(Me.lblTotFactura.Text), 2)

            ' The balance is the invoice total minus the payments, e.g. 660.00 - 400.00 = 260.00,
            ' then formatted to two decimals.
            lblSaldo.Text = Convert.ToDouble(Me.lblTotFactura.Text) - Convert.ToDouble(lblMonto.Text)
            lblSaldo.Text = FormatNumber(lblSaldo.Text, 2)

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Public Sub Mostrar()
        Try
            Dim Select_Grid As String = Nothing

            Select_Grid = "Select ID, FECHA, NOTA, NCTA_BANC, TIPO_PAGO, REF_PAGO, PAGO FROM CTAPAG_1 " & _
                            "WHERE ID = ? Order BY FECHA asc"

            Dim da As New OleDbDataAdapter(Select_Grid, CnOleDB)
            ' OleDb binds ? placeholders by position, so the parameter name is not matched against
            ' the SQL text.
            da.SelectCommand.Parameters.AddWithValue("@ID", lblIdcarga.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            dv.Table = ds.Tables(0)
            Datalista.DataSource = dv

            With Datalista

                .Columns(0).Width = 40
                .Columns(1).Width = 70
                .Columns(2).Width = 120
                .Columns(4).Width = 30
                .Columns(5).Width = 70
                .Columns(6).Width = 100
                .Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            End With

            Datalista.Columns(1).DefaultCellStyle.Format = "d"
            Datalista.Columns(6).DefaultCellStyle.Format = "N2"

            ' Moves the current cell to the next-to-last grid row and keeps the current column;
            ' with one row or none, the selection is left as it is.
            If Datalista.RowCount > 1 Then
                Dim dc As DataGridViewCell = Datalista.CurrentCell
                dc = Datalista.Rows(Datalista.RowCount - 2).Cells(dc.ColumnIndex)
                Datalista.CurrentCell = dc
            End If

            CalTotaliza()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

  
    Private Sub frmDetallePagar_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmDetallePagar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()

        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};" & _
                                                          "server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & _
                                                          ";pwd=" & cUserPassword & ";database=RALLELIA"

            CnOleDB.Open()
            Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The connection is closed once Limpiar returns, and the grid data stays in the
            ' DataView. A later Mostrar call can still load data because Fill opens a closed
            ' connection itself and closes it again.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
        
    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub
End Class
