' Builds a commission report for one employee over a date range. On load, and whenever another
' employee is picked, AddHistoralTmp empties the VENTEMP work table and reads the rates of the
' employee's position from CARGOS. It then walks the VENCOM sales lines in the range and adds each
' line's amounts into one VENTEMP row per document. Mostrar reads VENTEMP back into the grid over
' an OleDb connection, and CalTotaliza sums the grid into the two total boxes. The fields
' xCodVended and xCodCargo carry the chosen employee and position between the handlers, so they
' must be set before AddHistoralTmp runs.
Imports ADODB
Imports System.Data.OleDb

Public Class frmConsComision

    ''' <summary>
    ''' Opened in the Load handler and used by Mostrar to fill the grid; the Load handler's Finally
    ''' closes it again.
    ''' </summary>
    Dim CnOleDB As System.Data.OleDb.OleDbConnection '- Handler conexion via OleDb
    ''' <summary>
    ''' Data source of Datalista; Mostrar points it at a freshly filled table on each call.
    ''' </summary>
    Dim dv As New DataView
    ''' <summary>
    ''' Code of the selected employee, taken from the first five characters of the combo text and
    ''' compared with COD_EMP, COD_EMP2 and COD_OPT on each sales line.
    ''' </summary>
    Dim xCodVended As String
    Dim xNomVended As String
    ''' <summary>
    ''' Position code of the selected employee; it picks the CARGOS rate row, and the value "GER"
    ''' brings every sales line into the report and fills the Gerente column.
    ''' </summary>
    Dim xCodCargo As String
    Dim htDocume As Integer
    Dim htTransa As Integer
    Dim htCedula As String

    ''' <summary>
    ''' Reads by column position: column 4 feeds txtNeto and columns 5 to 9 feed txtComision. For
    ''' example, a row of 100, 3, 0, 0, 1 and 0.5 gives 100.00 and 4.50; a cell holding Nothing
    ''' converts to 0.
    ''' </summary>
    Public Sub CalTotaliza()
        Dim xNeto As Double
        Dim xTotal As Double
        Dim xComision As Double
        Dim xDirecta As Double
        Dim xAtendio As Double
        Dim xEntrego As Double
        Dim xOptometrista As Double
        Dim xGerente As Double

        Try
            For Each xRow As DataGridViewRow In Datalista.Rows
                xNeto = Convert.ToDouble(xRow.Cells(4).Value)
                xDirecta = Convert.ToDouble(xRow.Cells(5).Value)
                xAtendio = Convert.ToDouble(xRow.Cells(6).Value)
                xEntrego = Convert.ToDouble(xRow.Cells(7).Value)
                xOptometrista = Convert.ToDouble(xRow.Cells(8).Value)
                xGerente = Convert.ToDouble(xRow.Cells(9).Value)
                xTotal += xNeto
                xComision += xDirecta + xAtendio + xEntrego + xOptometrista + xGerente
            Next

            txtNeto.Text = FormatNumber(xTotal, 2)
            txtComision.Text = FormatNumber(xComision, 2)
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds VENTEMP for the current date range, employee and position, then calls Mostrar,
    ''' which in turn calls CalTotaliza, so one call refreshes the grid and both totals.
    ''' </summary>
    Public Sub AddHistoralTmp()
        Dim numVenta As Integer
        Dim numFactura As Integer
        Dim transacc As Integer
        Dim fechAFactur As String
        Dim xEmple1 As String
        Dim xEmple2 As String
        Dim xOptome As String
        Dim xVentaNto As Double
        Dim xMontoCom As Double
        Dim xMontoDir As Double
        Dim xAtendio As Double
        Dim xEntrego As Double
        Dim xOpttometr As Double
        Dim xGerente As Double
        Dim Rsfact As Recordset
        Dim Rstemp As Recordset
        Dim xDesde As Date
        Dim xHasta As Date
        Dim row_count As Integer
        Dim row_count2 As Integer
        Dim xComAtendio As Double
        Dim xComEntrego As Double
        Dim xComOptome As Double
        Dim xComGerente As Double

        Try


            ProgressBar1.Value = 0
            row_count = 0
            row_count2 = 0
            ' The pickers are cut to their short-date form, and the dates are later concatenated
            ' into the SQL as text in that form.
            xDesde = FormatDateTime(DateTimePicker1.Value, DateFormat.ShortDate)
            xHasta = FormatDateTime(DateTimePicker2.Value, DateFormat.ShortDate)
            ' Clears the work table first, so rows from an earlier employee or range never mix
            ' into this run.
            Cn.Execute("DELETE FROM VENTEMP")

            ' This count only sets the progress bar maximum.
            Rs.Open("Select Count(NRO_FAC) FROM VENCOM Where FEC_FAC >= '" & xDesde & "' and FEC_FAC <= '" & xHasta & "'", Cn)
            If Rs.Fields(0).Value > 0 Then
                row_count = Rs.Fields(0).Value
            End If

            Rs.Close()

            Frame4.Visible = True
            System.Windows.Forms.Application.DoEvents()

            ' Keeps the progress bar maximum at 1 or more when the range has no sales.
            If row_count = 0 Then row_count = 1
            ProgressBar1.Maximum = row_count

            'Take the commission rates of the position
            Dim cmdCargo As New ADODB.Command
            cmdCargo.ActiveConnection = Cn
            cmdCargo.CommandText = "SELECT *FROM CARGOS WHERE COD_CAR = ?"
            ' A position of Nothing is sent as an empty string; if no CARGOS row matches, all five
            ' rates keep their default of 0.
            cmdCargo.Parameters.Append(cmdCargo.CreateParameter("COD_CAR", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, 255, If(xCodCargo, "")))
            Rx.Open(cmdCargo)
            ' Each rate is a percentage, later divided by 100, and falls back to 0 when the column
            ' is null.
            If Not Rx.EOF Then
                If Not IsDBNull(Rx.Fields("V_DIRECTA").Value) Then
                    xMontoDir = Rx.Fields("V_DIRECTA").Value
                Else
                    xMontoDir = 0
                End If
            End If
            If Not Rx.EOF Then
                If Not IsDBNull(Rx.Fields("ATENDIDO").Value) Then
                    xAtendio = Rx.Fields("ATENDIDO").Value
                Else
                    xAtendio = 0
                End If
            End If
            If Not Rx.EOF Then
                If Not IsDBNull(Rx.Fields("ENTREGADO").Value) Then
                    xEntrego = Rx.Fields("ENTREGADO").Value
                Else
                    xEntrego = 0
                End If
            End If
            If Not Rx.EOF Then
                If Not IsDBNull(Rx.Fields("EXAMEN_OPT").Value) Then
                    xOpttometr = Rx.Fields("EXAMEN_OPT").Value
                Else
                    xOpttometr = 0
                End If
            End If
            If Not Rx.EOF Then
                If Not IsDBNull(Rx.Fields("GERENTE").Value) Then
                    xGerente = Rx.Fields("GERENTE").Value
                Else
                    xGerente = 0
                End If
            End If

            Rx.Close()

            ' Rsfact is assigned from Rs, so the Catch block's close of Rs is what closes this
            ' query after a failure.
            Rsfact = Rs
            Rsfact.Open("SELECT COD_ARTI, NRO_DOC, NRO_FAC, FEC_FAC, TRANSAC, PVP_NETO, B_IMPUESTO,COD_EMP, COD_EMP2, COD_OPT FROM VENCOM WHERE FEC_FAC >= '" & xDesde & "' and FEC_FAC <= '" & xHasta & "'", Cn)
            If Rsfact.EOF Then
                ' With no sales in the range, one all-zero row with transaction 201 and today's
                ' date is written, so the grid shows a single zero line.
                Cn.Execute("INSERT INTO VENTEMP (NRO_DOC,NRO_FAC,FEC_FAC,TRANSAC,PVP_NETO,PVP_ARTI,PVP_BRUTO,P_DESC,B_DESC,MONTO_VTA) VALUES ('" & 0 & "','" & 0 & "','" & Today() & "','" & 201 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "')")
            Else
                While Not Rsfact.EOF
                    ' A null role code becomes Nothing, which then never equals a non-empty
                    ' employee code below.
                    If Not IsDBNull(Rsfact.Fields("COD_EMP").Value) Then
                        xEmple1 = Rsfact.Fields("COD_EMP").Value
                    Else
                        xEmple1 = Nothing
                    End If

                    If Not IsDBNull(Rsfact.Fields("COD_EMP2").Value) Then
                        xEmple2 = Rsfact.Fields("COD_EMP2").Value
                    Else
                        xEmple2 = Nothing
                    End If

                    If Not IsDBNull(Rsfact.Fields("COD_OPT").Value) Then
                        xOptome = Rsfact.Fields("COD_OPT").Value
                    Else
                        xOptome = Nothing
                    End If

                    numVenta = Rsfact.Fields("NRO_DOC").Value
                    numFactura = Rsfact.Fields("NRO_FAC").Value
                    transacc = Rsfact.Fields("TRANSAC").Value
                    fechAFactur = Rsfact.Fields("FEC_FAC").Value
                    ' The base for every commission is the net amount less tax; for example,
                    ' PVP_NETO 116 with B_IMPUESTO 16 gives 100.
                    xVentaNto = Rsfact.Fields("PVP_NETO").Value - Rsfact.Fields("B_IMPUESTO").Value


                    'PROCESA EL TAKE DE LA NOTA DE CREDIT
                    If transacc = 251 Then
                        xVentaNto = xVentaNto * -1
                        Rx.Open("SELECT *FROM SUNOC WHERE NRO_NOTA = '" & numVenta & "'", Cn)
                        If Not Rx.EOF Then
                            If Rx.Fields("TIPODOC").Value = "VD" Then
                                transacc = 201
                            Else
                                transacc = 211
                            End If
                        End If
                        Rx.Close()
                    End If


                    ' Only code 201 earns the V_DIRECTA rate, and only code 211 earns the attended
                    ' and delivered rates; any other code earns neither. For example, net 100 at a
                    ' rate of 3 gives 3.00.
                    If transacc = 201 Then
                        'SI ES VENTA DIRECTA
                        xMontoCom = xVentaNto * xMontoDir / 100
                    Else
                        If transacc = 211 Then
                            xComAtendio = xVentaNto * xAtendio / 100
                            xComEntrego = xVentaNto * xEntrego / 100
                        End If
                    End If

                    ' The optometrist and manager shares are worked out for every line, whatever
                    ' its transaction code.
                    xComOptome = xVentaNto * xOpttometr / 100
                    xComGerente = xVentaNto * xGerente / 100

                    ' A line is kept only when the employee fills one of its three roles, or when
                    ' the position is "GER", which keeps every line.
                    If xEmple1 = xCodVended Or xEmple2 = xCodVended Or xOptome = xCodVended Or xCodCargo = "GER" Then
                        ' VENTEMP rows are keyed by document, invoice and transaction. The first
                        ' line of a document creates a zero row, so later lines of the same
                        ' document add onto it.
                        Rx.Open("SELECT *FROM VENTEMP WHERE NRO_DOC = '" & numVenta & "' AND NRO_FAC = '" & numFactura & "' AND TRANSAC = '" & transacc & "'", Cn)
                        If Rx.EOF Then
                            Cn.Execute("INSERT INTO VENTEMP (NRO_DOC,NRO_FAC,FEC_FAC,TRANSAC,PVP_NETO,PVP_ARTI,PVP_BRUTO,P_DESC,B_DESC,MONTO_VTA) VALUES ('" & numVenta & "','" & numFactura & "','" & fechAFactur & "','" & transacc & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "')")
                        End If
                        Rx.Close()

                        ' Rstemp is assigned from Rx, which the Catch block closes on failure.
                        Rstemp = Rx
                        Rstemp.Open("SELECT *FROM VENTEMP WHERE NRO_DOC = '" & numVenta & "' AND NRO_FAC = '" & numFactura & "' AND TRANSAC = '" & transacc & "'", Cn)
                        If Not Rstemp.EOF Then
                            ' Adds the stored totals to this line's amounts. For example, two
                            ' lines of net 60 and 40 at 3 percent direct leave PVP_NETO 100 and
                            ' PVP_ARTI 3 after the second line.
                            xVentaNto = xVentaNto + Rstemp.Fields("PVP_NETO").Value
                            xMontoCom = xMontoCom + Rstemp.Fields("PVP_ARTI").Value
                            xComAtendio = xComAtendio + Rstemp.Fields("PVP_BRUTO").Value
                            xComEntrego = xComEntrego + Rstemp.Fields("P_DESC").Value
                            xComOptome = xComOptome + Rstemp.Fields("B_DESC").Value
                            xComGerente = xComGerente + Rstemp.Fields("MONTO_VTA").Value

                            ' The net amount is always written. Each commission column is written
                            ' only for the role the employee holds on this line: PVP_ARTI and
                            ' PVP_BRUTO for COD_EMP, P_DESC for COD_EMP2, B_DESC for COD_OPT and
                            ' MONTO_VTA for "GER".
                            Cn.Execute("UPDATE VENTEMP SET PVP_NETO = '" & xVentaNto & "' WHERE NRO_DOC = '" & numVenta & "' AND NRO_FAC = '" & numFactura & "' AND TRANSAC = '" & transacc & "'")

                            If xEmple1 = xCodVended Then
                                Cn.Execute("UPDATE VENTEMP SET PVP_ARTI = '" & xMontoCom & "', PVP_BRUTO = '" & xComAtendio & "' WHERE NRO_DOC = '" & numVenta & "' AND NRO_FAC = '" & numFactura & "' AND TRANSAC = '" & transacc & "'")
                            End If

                            If xEmple2 = xCodVended Then
                                Cn.Execute("UPDATE VENTEMP SET P_DESC = '" & xComEntrego & "' WHERE NRO_DOC = '" & numVenta & "' AND NRO_FAC = '" & numFactura & "' AND TRANSAC = '" & transacc & "'")
                            End If

                            If xOptome = xCodVended Then
                                Cn.Execute("UPDATE VENTEMP SET B_DESC = '" & xComOptome & "' WHERE NRO_DOC = '" & numVenta & "' AND NRO_FAC = '" & numFactura & "' AND TRANSAC = '" & transacc & "'")
                            End If

                            If xCodCargo = "GER" Then
                                Cn.Execute("UPDATE VENTEMP SET MONTO_VTA = '" & xComGerente & "' WHERE NRO_DOC = '" & numVenta & "' AND NRO_FAC = '" & numFactura & "' AND TRANSAC = '" & transacc & "'")
                            End If
                        End If
                        Rstemp.Close()
                        Rstemp = Nothing

                    End If

                    ' These amounts live outside the loop, so they must be zeroed here; otherwise
                    ' a line that earns no commission of a given kind would carry over the
                    ' previous line's value.
                    xMontoCom = 0
                    xComAtendio = 0
                    xComEntrego = 0
                    xComOptome = 0
                    xComGerente = 0
                    ' Caps the bar at its maximum. DoEvents repaints the form while the loop runs.
                    If ProgressBar1.Value < row_count Then
                        ProgressBar1.Value = ProgressBar1.Value + 1
                        System.Windows.Forms.Application.DoEvents()
                    End If
                    Rsfact.MoveNext()
                End While
            End If

            Rsfact.Close()
            Rsfact = Nothing
            Mostrar()
            Frame4.Visible = False
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
            ' Closes whichever shared recordset a failure left open, so the next run can open it
            ' again.
            If Rs IsNot Nothing AndAlso (Rs.State And ObjectStateEnum.adStateOpen) <> 0 Then Rs.Close()
            If Rx IsNot Nothing AndAlso (Rx.State And ObjectStateEnum.adStateOpen) <> 0 Then Rx.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Empties the work table before closing, so the last report does not stay in VENTEMP.
    ''' </summary>
    Public Sub salir()
        Cn.Execute("DELETE FROM VENTEMP")
        Me.Close()
    End Sub

    Private Sub frmConsComision_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            salir()
        End If
    End Sub

    Private Sub frmConsComision_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rcEmpl As Recordset
        Dim xCargoUsu As String = Nothing

        ' Runs before the Try, so an error raised here is not caught by this handler.
        ConectADO()

        Try

            CnOleDB = New System.Data.OleDb.OleDbConnection '- Coneccion OleOb (Para la tabla de los items)
            ' A second connection, over OleDb to the RALLELIA database, is used only for binding
            ' the grid.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()

            ' Fills the combo with "code-name" entries for the active employees and selects the
            ' one whose code equals innCod_Usu, keeping that entry's position.
            rcEmpl = Rc
            rcEmpl.Open("Select *from EMPL where STATUS = 'A'", Cn)
            While Not rcEmpl.EOF
                If Not IsDBNull(rcEmpl.Fields("COD_EMP").Value) Then
                    xCodVended = rcEmpl.Fields("COD_EMP").Value
                Else
                    xCodVended = Nothing
                End If
                If Not IsDBNull(rcEmpl.Fields("NOMBRE").Value) Then
                    xNomVended = rcEmpl.Fields("NOMBRE").Value
                Else
                    xNomVended = Nothing
                End If
                If Not IsDBNull(rcEmpl.Fields("COD_CAR").Value) Then
                    xCodCargo = rcEmpl.Fields("COD_CAR").Value
                Else
                    xCodCargo = Nothing
                End If
                cmdVendedor.Items.Add(xCodVended & "-" & xNomVended)

                If xCodVended = innCod_Usu Then
                    cmdVendedor.Text = xCodVended & "-" & xNomVended
                    xCargoUsu = xCodCargo
                End If
                rcEmpl.MoveNext()
            End While
            rcEmpl.Close()
            rcEmpl = Nothing
            ' After the loop, both fields hold the last employee read, so they are reset from the
            ' selected entry. For example, "00012-ANA" gives "00012"; a code of any other length
            ' would not come out alone.
            xCodCargo = xCargoUsu
            xCodVended = Mid(cmdVendedor.Text, 1, 5)

            Frame4.Visible = False
            ' Both dates start at today, so the first report covers today's sales only.
            DateTimePicker1.Value = Today
            DateTimePicker2.Value = Today
            AddHistoralTmp()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            Exit Sub
        Finally
            ' Runs after the first report is built, and also after the Exit Sub in the Catch.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Column positions 0 to 9 come from this SELECT order; the width and format settings and
    ''' CalTotaliza's indices all depend on that order.
    ''' </summary>
    Public Sub Mostrar()
        Try
            Dim strCD As String = Nothing

            strCD = "SELECT NRO_DOC AS Documento, NRO_FAC AS Referencia, FEC_FAC as Fecha, TRANSAC as Trans, PVP_NETO as Monto, PVP_ARTI AS Vtas_Direc, PVP_BRUTO AS Atendido, P_DESC AS Entregado, B_DESC AS Optometrista, MONTO_VTA AS Gerente FROM VENTEMP ORDER BY CONTROL ASC"

            ' Each call builds a new DataSet and rebinds it through dv, so the grid always shows
            ' the current contents of VENTEMP.
            Dim cmd As New OleDbDataAdapter(strCD, CnOleDB)
            Dim ds As New DataSet
            cmd.Fill(ds)
            dv.Table = ds.Tables(0)
            Datalista.DataSource = dv

            Datalista.Columns(0).Width = 70
            Datalista.Columns(1).Width = 70
            Datalista.Columns(2).Width = 100
            Datalista.Columns(3).Width = 50
            Datalista.Columns(4).Width = 120
            Datalista.Columns(5).Width = 100
            Datalista.Columns(6).Width = 100
            Datalista.Columns(7).Width = 100
            Datalista.Columns(8).Width = 100
            Datalista.Columns(9).Width = 100

            Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(4).DefaultCellStyle.Format = "N2"
            Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(5).DefaultCellStyle.Format = "N2"
            Datalista.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(6).DefaultCellStyle.Format = "N2"
            Datalista.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(7).DefaultCellStyle.Format = "N2"
            Datalista.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(8).DefaultCellStyle.Format = "N2"
            Datalista.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(9).DefaultCellStyle.Format = "N2"

            ' Moves the current cell to the row before the last grid row, keeping the column it
            ' was in; it needs a current cell to exist.
            If (Datalista.RowCount > 1) Then
                Dim curCell As DataGridViewCell = Datalista.CurrentCell
                curCell = Datalista.Rows(Datalista.RowCount - 2).Cells(curCell.ColumnIndex)
                Datalista.CurrentCell = curCell
            End If

            CalTotaliza()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub cmdsalir_Click(sender As Object, e As EventArgs) Handles cmdsalir.Click
        salir()
    End Sub

    ''' <summary>
    ''' Resets the employee code from the combo text and looks up its position with a parameterized
    ''' query, then rebuilds the report. If no EMPL row matches, xCodCargo keeps its previous value.
    ''' </summary>
    Private Sub cmdVendedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmdVendedor.SelectedIndexChanged
        Dim rsEmpl As Recordset

        Try

            xCodVended = Mid(cmdVendedor.Text, 1, 5)
            rsEmpl = Rx
            Dim cmdEmpl As New ADODB.Command
            cmdEmpl.ActiveConnection = Cn
            cmdEmpl.CommandText = "Select *from EMPL where COD_EMP = ?"
            cmdEmpl.Parameters.Append(cmdEmpl.CreateParameter("COD_EMP", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, 255, If(xCodVended, "")))
            rsEmpl.Open(cmdEmpl)
            If Not rsEmpl.EOF Then
                If Not IsDBNull(rsEmpl.Fields("COD_CAR").Value) Then
                    xCodCargo = rsEmpl.Fields("COD_CAR").Value
                Else
                    xCodCargo = Nothing
                End If
            End If
            rsEmpl.Close()
            rsEmpl = Nothing

            AddHistoralTmp()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' The handler is empty, so a new start date takes effect only the next time AddHistoralTmp
    ''' runs, such as when another employee is picked.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub
End Class
