' Builds a sales history for a date range and shows it in a filterable grid with totals.
' AddHistoralTmp empties the scratch table VENTEMP, reads either VENCOM rows with P_Rete = 1 (when
' the combo reads "Notas de Entrega") or VENHIS rows, and folds them into VENTEMP. It then calls
' Mostrar, which loads VENTEMP into the shared DataView dv through a separate OleDb connection,
' and CalTotaliza sums the money columns. Typing in TextBox1 only changes dv.RowFilter, so no
' query runs. A grid click stores the document, transaction and client in the ht fields, which the
' detail buttons hand to other forms.
Imports System.Data.OleDb
Public Class frmHistoricoVentas

    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Shared between Mostrar, which binds it to the grid, and TextBox1_TextChanged, which filters
    ''' it. A new search replaces its table and drops nothing but the old rows.
    ''' </summary>
    Dim dv As New DataView
    ''' <summary>
    ''' Set by Datalista_Click. It is left as Nothing when no client row is found or an error
    ''' occurs.
    ''' </summary>
    Dim htCedula As String
    Dim htDocume As Integer
    Dim htTransa As Integer

#Region ":: :: CALCULAR DETALLE TOTALES EN VENTAS"

    ''' <summary>
    ''' Columns 7 to 10 follow the SELECT order in Mostrar: PVP_BRUTO, B_DESC, B_IMPUESTO and
    ''' PVP_NETO. Net is shown as gross minus discount, while the total is the sum of PVP_NETO. For
    ''' example, rows with gross 100 and 50 and discounts 10 and 0 show a net of 140.
    ''' </summary>
    Sub CalTotaliza()
        Try

            Dim fila As DataGridViewRow
            Dim Total1, Total2, Total3, Total4, Total21, Total22, Total23, Total24 As Double

            ' Sums the grid rows, not the database, so with a filter set the totals cover only the
            ' visible rows. A cell holding Nothing, such as one in the grid's new-row line, counts
            ' as zero.
            For Each fila In Datalista.Rows
                Total1 = Convert.ToDouble(fila.Cells(7).Value)
                Total2 = Convert.ToDouble(fila.Cells(8).Value)
                Total3 = Convert.ToDouble(fila.Cells(9).Value)
                Total4 = Convert.ToDouble(fila.Cells(10).Value)

                Total21 += Total1
                Total22 += Total2
                Total23 += Total3
                Total24 += Total4
            Next

            txtNeto.Text = FormatNumber(Total21 - Total22, 2)
            txtDescuento.Text = FormatNumber(Total22, 2)
            txtImpuesto.Text = FormatNumber(Total23, 2)
            txtTotal.Text = FormatNumber(Total24, 2)


        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub


#End Region

#Region "COMO ADD HISTORIAL "
    Sub AddHistoralTmp()
        ProgressBar1.Value = 0

        Dim CLAVET As String  'VARIABLE PARA LA CEDULA
        Dim FECHAT As String  'VARIABLE PARA LA fecha
        Dim IMPUESTO As Double 'VARIABLE PARA LA impuesto
        Dim NOMBRE As String  'VARIABLE PARA LA nombre
        Dim NRO_DOC As Integer 'VARIABLE PARA LA nro_doc
        Dim NRO_FAC As Integer 'VARIABLE PARA LA nro_fac
        Dim CONTROL As Integer 'VARIABLE PARA LA control
        Dim DESCUENTO As Double 'VARIABLE PARA LA DESCUENTO
        Dim PvpBruto As Double
        Dim PvpNeto As Double
        Dim Transac As Integer

        ' When the count is 0 the progress bar's maximum is raised to 1, so the bar always has a
        ' valid range.
        Dim nTotRegistro As Integer = 0

        Dim desdeFecha As Date
        Dim hastaFecha As Date

        desdeFecha = FormatDateTime(DateTimePicker1.Value, DateFormat.ShortDate)
        hastaFecha = FormatDateTime(DateTimePicker2.Value, DateFormat.ShortDate)

        ' VENTEMP is cleared on every search, so each run starts from scratch rather than adding
        ' to the last result.
        Cn.Execute("DELETE FROM VENTEMP")

        If ComboBox1.Text = "Notas de Entrega" Then
            ' The dates are written into the SQL as short-date text. The count only sizes the
            ' progress bar and does not limit the rows read later.
            Rs.Open("Select Count(NRO_FAC) FROM VENCOM Where FEC_FAC >= '" & desdeFecha & "' and FEC_FAC <= '" & hastaFecha & "' and P_Rete = '" & 1 & "'", Cn)

            If Rs.Fields(0).Value > 0 Then
                nTotRegistro = Rs.Fields(0).Value
            End If
            Rs.Close()

            Frame4.Visible = True
            Application.DoEvents()

            If nTotRegistro = 0 Then
                nTotRegistro = 1
            End If

            ProgressBar1.Maximum = nTotRegistro

        Else

            Rs.Open("Select Count(NRO_FAC) FROM VENHIS Where FEC_FAC >= '" & desdeFecha & "' and FEC_FAC <= '" & hastaFecha & "'", Cn)

            If Rs.Fields(0).Value > 0 Then
                nTotRegistro = Rs.Fields(0).Value
            End If
            Rs.Close()

            Frame4.Visible = True
            Application.DoEvents()

            If nTotRegistro = 0 Then
                nTotRegistro = 1
            End If

            ProgressBar1.Maximum = nTotRegistro

        End If


        Dim RsB As ADODB.Recordset
        ' RsB is the same object as the shared Rs, not a copy. This only works because the count
        ' query above closed Rs before RsB reopens it.
        RsB = Rs

        If ComboBox1.Text = "Notas de Entrega" Then
            RsB.Open("SELECT CONTROL, NRO_DOC, NRO_FAC, FEC_FAC, TRANSAC, CEDULA, NOM_CLIE, PVP_BRUTO, B_DESC, B_IMPUESTO, PVP_NETO FROM VENCOM WHERE FEC_FAC >= '" & desdeFecha & "' and FEC_FAC <= '" & hastaFecha & "' and P_RETE  = '" & 1 & "'", Cn)
        Else
            RsB.Open("SELECT CONTROL, NRO_DOC, NRO_FAC, FEC_FAC, TRANSAC, CEDULA, NOM_CLIE, PVP_BRUTO, B_DESC, B_IMPUESTO, PVP_NETO FROM VENHIS WHERE FEC_FAC >= '" & desdeFecha & "' and FEC_FAC <= '" & hastaFecha & "'", Cn)
        End If

        While Not RsB.EOF

            NRO_DOC = RsB.Fields("NRO_DOC").Value
            NRO_FAC = RsB.Fields("NRO_FAC").Value
            CONTROL = RsB.Fields("CONTROL").Value
            Transac = RsB.Fields("TRANSAC").Value
            FECHAT = RsB.Fields("FEC_FAC").Value
            CLAVET = RsB.Fields("CEDULA").Value
            NOMBRE = RsB.Fields("NOM_CLIE").Value
            IMPUESTO = RsB.Fields("B_IMPUESTO").Value
            PvpBruto = RsB.Fields("PVP_BRUTO").Value
            PvpNeto = RsB.Fields("PVP_NETO").Value
            DESCUENTO = RsB.Fields("B_DESC").Value

            ' Transaction 251 amounts are stored with the sign flipped so they subtract in the
            ' totals. A 251 row with PVP_NETO 80 is stored as -80.
            If Transac = 251 Then 'NOTA DE CREDITO

                PvpBruto = PvpBruto * (-1)
                DESCUENTO = DESCUENTO * (-1)
                IMPUESTO = IMPUESTO * (-1)
                PvpNeto = PvpNeto * (-1)
            End If

            Dim RsX As ADODB.Recordset
            RsX = Rx
            ' NRO_DOC, NRO_FAC and TRANSAC together act as the key in VENTEMP. A later source row
            ' with the same three values is merged into the existing row instead of being inserted
            ' again.
            RsX.Open("SELECT *FROM VENTEMP WHERE NRO_DOC = '" & NRO_DOC & "' AND NRO_FAC = '" & NRO_FAC & "' AND TRANSAC = '" & Transac & "'", Cn)

            If RsX.EOF Then
                Cn.Execute("INSERT INTO VENTEMP (CONTROL,NRO_DOC,NRO_FAC,FEC_FAC,TRANSAC,CEDULA,NOM_CLIE,PVP_BRUTO,B_DESC,B_IMPUESTO,PVP_NETO) VALUES ('" & CONTROL & "','" & NRO_DOC & "','" & NRO_FAC & "','" & FECHAT & "','" & Transac & "','" & Replace(CLAVET, "'", "''") & "','" & Replace(NOMBRE, "'", "''") & "','" & PvpBruto & "','" & DESCUENTO & "','" & IMPUESTO & "','" & PvpNeto & "')")

            ElseIf Not RsX.EOF Then

                ' Each amount is added to the one already stored. For example, rows with PVP_BRUTO
                ' 30 and 20 for the same key leave 50 in VENTEMP.
                IMPUESTO = IMPUESTO + RsX.Fields("B_IMPUESTO").Value
                PvpBruto = PvpBruto + RsX.Fields("PVP_BRUTO").Value
                PvpNeto = PvpNeto + RsX.Fields("PVP_NETO").Value
                DESCUENTO = DESCUENTO + RsX.Fields("B_DESC").Value
                Cn.Execute("UPDATE VENTEMP SET PVP_BRUTO = '" & PvpBruto & "', B_DESC = '" & DESCUENTO & "', B_IMPUESTO = '" & IMPUESTO & "', PVP_NETO = '" & PvpNeto & "' WHERE NRO_DOC = '" & NRO_DOC & "' AND NRO_FAC = '" & NRO_FAC & "' AND TRANSAC = '" & Transac & "'")

            End If

            RsX.Close()
            RsX = Nothing

            ' The value is capped at the maximum, so more rows than counted cannot push the bar
            ' out of range.
            If ProgressBar1.Value < nTotRegistro Then
                ProgressBar1.Value += 1
                Application.DoEvents()
            End If

            RsB.MoveNext()

        End While

        RsB.Close()
        RsB = Nothing


        ' Mostrar reads VENTEMP, so it must run after the loop has finished writing it.
        Call Mostrar()

        Frame4.Visible = False
        Application.DoEvents()

    End Sub


#End Region

    Sub salir()
        ' Clears the scratch rows before closing, so the table does not keep this form's results
        ' after it is gone.
        Cn.Execute("DELETE FROM VENTEMP")
        StaRecorset()
        Me.Close()
    End Sub


    Private Sub frmHistoricoVentas_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                salir()
        End Select
    End Sub

    Private Sub frmHistoricoVentas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The ADO objects Rs and Cn must be ready before AddHistoralTmp at the end of this block
        ' uses them.
        Call StaRecorset()
        Call ConectADO()

        Try
            CnOleDB = New OleDb.OleDbConnection

            CnOleDB.ConnectionString = ("Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA")

            CnOleDB.Open()

            ComboBox1.Items.Add("Documento")
            ' The combo labels depend on Tpo_Imp. "N" gives Factura and Control; any other value
            ' gives Ref and Factura, which match the FACTURA and REF aliases that Mostrar uses
            ' when Tpo_Imp is "F".
            If Tpo_Imp = "N" Then
                ComboBox1.Items.Add("Factura")
            Else
                ComboBox1.Items.Add("Ref")
            End If
            If Tpo_Imp = "N" Then
                ComboBox1.Items.Add("Control")
            Else
                ComboBox1.Items.Add("Factura")
            End If
            Me.Frame4.Visible = False
            ComboBox1.Items.Add("Cliente")
            ComboBox1.Text = "Documento"
            DateTimePicker1.Value = Today()
            DateTimePicker2.Value = Today()
            AddHistoralTmp()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The connection is closed even after the first load succeeds. Later calls to Mostrar
            ' still work because OleDbDataAdapter.Fill opens a closed connection and closes it
            ' again.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try

    End Sub


    Sub Mostrar()
        Try

            Dim consulta As String = Nothing

            ' Only "N" and "F" set a query. Under "F", CONTROL and NRO_FAC are renamed FACTURA and
            ' REF, which the text filter relies on.
            If Tpo_Imp = "N" Then
                consulta = "SELECT CONTROL, NRO_DOC, NRO_FAC, FEC_FAC, TRANSAC, CEDULA, NOM_CLIE, PVP_BRUTO, B_DESC, B_IMPUESTO, PVP_NETO FROM VENTEMP ORDER BY CONTROL ASC"
            ElseIf Tpo_Imp = "F" Then
                consulta = "SELECT CONTROL AS FACTURA, NRO_DOC, NRO_FAC AS REF, FEC_FAC, TRANSAC, CEDULA, NOM_CLIE, PVP_BRUTO, B_DESC, B_IMPUESTO, PVP_NETO FROM VENTEMP ORDER BY CONTROL ASC"
            End If

            Dim dacoo As New OleDb.OleDbDataAdapter(consulta, CnOleDB)
            Dim dst As New DataSet

            dacoo.Fill(dst)
            dv.Table = dst.Tables(0)

            Datalista.DataSource = dv

            ' Widths are set by column position, so the column order in the SELECT must stay as it
            ' is.
            Datalista.Columns(0).Width = 70 'CONTROL VENTA
            Datalista.Columns(1).Width = 70 'NUMERO DOCUMENTO
            Datalista.Columns(2).Width = 70 'NUMERO FACTURA
            Datalista.Columns(3).Width = 100 'FECHA VENTA
            Datalista.Columns(4).Width = 50
            Datalista.Columns(5).Width = 100
            Datalista.Columns(6).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            Datalista.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight 'PVP BRUTO
            Datalista.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

            Datalista.Columns(7).DefaultCellStyle.Format = "N2"
            Datalista.Columns(8).DefaultCellStyle.Format = "N2"
            Datalista.Columns(9).DefaultCellStyle.Format = "N2"
            Datalista.Columns(10).DefaultCellStyle.Format = "N2"

            ' RowCount - 2 is taken as the last data row, on the assumption that the grid shows a
            ' trailing new row. With only one row nothing is moved.
            If Datalista.RowCount > 1 Then
                Dim col As DataGridViewCell
                col = Datalista.CurrentCell
                col = Datalista.Rows(Datalista.RowCount - 2).Cells(col.ColumnIndex)
                Datalista.CurrentCell = col
            End If

            Call CalTotaliza()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub cmdsalir_Click(sender As System.Object, e As System.EventArgs) Handles cmdsalir.Click
        salir()
    End Sub

    Private Sub btVentas_Click(sender As System.Object, e As System.EventArgs) Handles btVentas.Click
        ' Tpo_Vta comes from the last grid click, so the detail form shows whatever row was
        ' clicked before, if any.
        With frmDetalleVentas
            .lblCliente.Text = htCedula
            .lblDocumento.Text = htDocume
            .lblTransaccion.Text = Tpo_Vta
            .RadioButton1.Checked = True
            .Show()
        End With
    End Sub

    Private Sub btPagos_Click(sender As System.Object, e As System.EventArgs) Handles btPagos.Click
        With frmDetallePagos
            .lblDocumento.Text = htDocume
            .lblCedula.Text = htCedula
            .RadioButton1.Checked = True
            .Show()
        End With
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' Quotes are doubled and pattern characters bracketed so the text cannot break the filter expression.
        Dim texto As String = EscaparFiltro(TextBox1.Text)
        ' Cliente matches any part of the name. The number columns are converted to text and
        ' compared with LIKE without wildcards, so typing 12 matches 12 but not 120.
        If ComboBox1.Text = "Cliente" Then
            dv.RowFilter = String.Format("NOM_CLIE LIKE '%{0}%'", texto)
        ElseIf ComboBox1.Text = "Documento" Then
            dv.RowFilter = "(Convert([NRO_DOC], 'System.String') LIKE '" & texto & "')"
        ElseIf ComboBox1.Text = "Ref" Then
            dv.RowFilter = "(Convert([REF], 'System.String') LIKE '" & texto & "')"
        ElseIf ComboBox1.Text = "Factura" Then
            ' Factura points at the FACTURA alias under "F" and at NRO_FAC under "N". Any other
            ' Tpo_Imp leaves the filter unchanged.
            If Tpo_Imp = "F" Then
                dv.RowFilter = "(Convert([FACTURA], 'System.String') LIKE '" & texto & "')"
            End If
            If Tpo_Imp = "N" Then
                dv.RowFilter = "(Convert([NRO_FAC], 'System.String') LIKE '" & texto & "')"
            End If
        ElseIf ComboBox1.Text = "Control" Then
            dv.RowFilter = "(Convert([CONTROL], 'System.String') LIKE '" & texto & "')"
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Each change of the search field reruns the full rebuild from the database, not just the
        ' filter.
        Call AddHistoralTmp()
    End Sub

    Private Sub Datalista_Click(sender As System.Object, e As System.EventArgs) Handles Datalista.Click
        Dim cedula As Integer = 0
        Dim tp_docume As String = Nothing
        Try
            ' An error below clears the document and client, and a lookup with no row leaves the
            ' client empty for the detail buttons.
            htCedula = Nothing
            ' Cells 1 and 4 are NRO_DOC and TRANSAC, in the order of Mostrar's query.
            htDocume = Convert.ToInt32(Datalista.SelectedCells(0).OwningRow.Cells(1).Value)
            htTransa = Convert.ToInt32(Datalista.SelectedCells(0).OwningRow.Cells(4).Value)
            ' Only codes 201, 211 and 251 set Tpo_Vta. Any other code keeps the value from the
            ' previous click.
            If htTransa = 201 Then
                Tpo_Vta = "VD"
            End If
            If htTransa = 211 Then
                Tpo_Vta = "OT"
            End If
            If htTransa = 251 Then
                Tpo_Vta = "NC"
            End If
            If Tpo_Vta = "NC" Then
                ' For a 251 row, the note's own record gives the source document number, held in
                ' the local variable cedula, and its type. The client is then looked up from that
                ' source order or invoice.
                Rs.Open("SELECT *FROM SUNOC WHERE NRO_NOTA = '" & CStr(htDocume) & "'", Cn)
                If Not Rs.EOF Then
                    cedula = Rs.Fields("NRO_DOC").Value
                    tp_docume = Rs.Fields("TIPODOC").Value
                End If
                Rs.Close()
                If tp_docume = "OT" Then
                    Rs.Open("SELECT *FROM SUORD WHERE NRO_ORDEN = '" & CStr(cedula) & "'", Cn)
                    If Not Rs.EOF Then
                        htCedula = Rs.Fields("CEDULA").Value
                    End If
                    Rs.Close()
                ElseIf tp_docume = "VD" Then
                    Rs.Open("SELECT *FROM SUFAC WHERE NRO_FAC = '" & CStr(cedula) & "'", Cn)
                    If Not Rs.EOF Then
                        htCedula = Rs.Fields("CEDULA").Value
                    End If
                    Rs.Close()
                End If
            End If
            If Tpo_Vta = "OT" Then 'NOTA DE ENTREGAS
                Rs.Open("SELECT *FROM SUORD WHERE NRO_ORDEN = '" & CStr(htDocume) & "'", Cn)
                If Not Rs.EOF Then
                    htCedula = Rs.Fields("CEDULA").Value
                End If
                Rs.Close()
            ElseIf Tpo_Vta = "VD" Then
                Rs.Open("SELECT *FROM SUFAC WHERE NRO_FAC = '" & CStr(htDocume) & "'", Cn)
                If Not Rs.EOF Then
                    htCedula = Rs.Fields("CEDULA").Value
                End If
                Rs.Close()
            End If
        Catch ex As Exception
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            htDocume = 0
            htCedula = Nothing
        End Try

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Rebuilds the history for the dates currently set in the pickers.
        Call AddHistoralTmp()
    End Sub
End Class
