' Daily cash reconciliation for the date in DateTimePicker1. It rebuilds the working table cuadre
' from that day's PAGOS and VENCOM rows for the report, fills the grid with every cuadremoneda
' denomination and the quantity counted that day in cuadremoneda_1, and compares the counted
' totals with the day's cash payments and the previous fund. Mostrar drives each refresh: it sets
' xFecCierre, runs TablaDiaria (which sets the cash sums xdifelocal and xdifedivis), loads the
' grid, and then calls _Mostrar, which computes row amounts, loads the earlier fund, locks or
' unlocks editing and ends in CalTotaliza and msnAlerta. Counted quantities are written through
' Guardar only while the day has no fechreg. A second panel reloads one payment by document and
' payment number and rewrites its type and amount after AutoAcceso accepts a key, with
' ConvertDivisa moving the amount between bolívar and divisa at the newest USD rate.
Imports System.Data.OleDb

Public Class frmCuadreDiario

    ''' <summary>
    ''' Second connection, used only by the data adapter in LlenoReport. It is opened in Load and
    ''' disposed in FormClosed.
    ''' </summary>
    Private CnOleDB As OleDbConnection
    Dim dv As New DataView ' objeto dataview
    ''' <summary>
    ''' Sum of the day's cod_pago "1" payments (cash in bolívares). TablaDiaria resets and builds
    ''' it, and CalTotaliza subtracts it from the counted local total.
    ''' </summary>
    Dim xdifelocal As Double
    ''' <summary>
    ''' Sum of the day's cod_pago "4" payments whose literal mentions "Efectivo" or "Gasto". It is
    ''' built in TablaDiaria and read by CalTotaliza against the counted divisa total.
    ''' </summary>
    Dim xdifedivis As Double
    ''' <summary>
    ''' Divisor from the newest USD row of TASACAM, loaded by Limpiar. If that table has no USD row,
    ''' it keeps its previous value, which is 0 before the first load.
    ''' </summary>
    Dim xTasaVigen As Double
    ''' <summary>
    ''' Payment code of the payment as stored, set by Button1_Click. ConvertDivisa converts from
    ''' this code to the one now chosen in xCodPago.
    ''' </summary>
    Dim xBusCodPagoOri As String
    ''' <summary>
    ''' Payment code currently chosen in ComboBox1 ("1", "2", "3", "4" or "6"). ActAjuste writes it
    ''' back to PAGOS.
    ''' </summary>
    Dim xCodPago As String
    ''' <summary>
    ''' Bank code for cheques and transfers. It is taken from the loaded payment or from SUBAN when
    ''' a bank name is picked.
    ''' </summary>
    Dim xCodBanco As String
    ''' <summary>
    ''' Amount of the loaded payment exactly as stored. ConvertDivisa always starts from this value
    ''' and not from lblpago, so switching types back and forth never compounds the conversion.
    ''' </summary>
    Dim xMonPag As Double
    ''' <summary>
    ''' Day being reconciled, truncated to a date. Every query in the form filters on it,
    ''' concatenated as text.
    ''' </summary>
    Dim xFecCierre As Date
    ''' <summary>
    ''' One-shot flag: ProcessCmdKey sets it so that the next CalTotaliza saves each row's quantity
    ''' through Guardar, and CalTotaliza clears it afterwards.
    ''' </summary>
    Dim xActBD As Boolean
    ''' <summary>
    ''' Fund left in the drawer at the relevant earlier closure. _Mostrar loads it and CalTotaliza
    ''' uses it as the starting point of the difference.
    ''' </summary>
    Dim xFondoDivisaAnt As Double
    Dim xFondoBolivaAnt As Double
    ''' <summary>
    ''' True while the day is open (its cuadremoneda_1 row has no fechreg), False once closed.
    ''' Quantity edits are saved only when this is True.
    ''' </summary>
    Dim xStatusCierreDia As Boolean
    ''' <summary>
    ''' Once AutoAcceso sets this, Button2 applies adjustments without asking for the key again for
    ''' as long as the form stays open.
    ''' </summary>
    Dim xAutoAccesoAjus As Boolean = False
    Dim xBusFondo As Boolean
    ''' <summary>
    ''' Date of the closure the previous fund comes from, shown in the captions of Label9 and
    ''' Label22.
    ''' </summary>
    Dim xFondoAnterior As Date

    'duplica las comillas simples para usar el texto dentro de un literal SQL
    Private Function SqlTexto(ByVal valor As String) As String
        ' For example, "D'Ana" becomes "D''Ana", so the text stays one literal when concatenated
        ' between quotes.
        Return Replace(valor, "'", "''")
    End Function

    'creando archivo temporal
    Public Sub ArchTemporal()
        Dim SQL As String
        Try
            ' Columns map to one payment each: orden holds the document number, items_pago the
            ' payment literal, items_venta the joined sale descriptions, and referencia the
            ' nota_cons.
            SQL = "CREATE TABLE cuadre (Cod_Suc NVARCHAR(05) ,fecha     smalldatetime ,orden FLOAT ,items_pago nvarchar(4000) ,items_venta  nvarchar(4000) ,referencia    nvarchar(60) ,cod_pago   nvarchar(2) ,mon_pago float ,nro_pago float)"
            ' If the table already exists, the error goes to the empty Catch, so repeated calls
            ' simply reuse the existing table.
            Cn.Execute(SQL)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmCuadreDiario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim SQL As String
        Try
            ' The working table lives only as long as the form. A failure, for example because the
            ' table was never created, is ignored.
            SQL = "Drop Table cuadre"
            Cn.Execute(SQL)
        Catch ex As Exception

        End Try
        If CnOleDB IsNot Nothing Then CnOleDB.Dispose()
    End Sub

    Private Sub frmCuadreDiario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape closes the form, which also runs FormClosed and drops cuadre.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmCuadreDiario_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call ConectADO()
        Try
            CnOleDB = New OleDbConnection
            ' Built from module-level server, instance and login values, with the database name
            ' fixed. This connection serves only the report adapter, while every other query goes
            ' through Cn.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            DateTimePicker1.Value = Today()
            ' Keeps only the date part, so the text comparisons in the queries match date-only
            ' values.
            xFecCierre = FormatDateTime(DateTimePicker1.Value, DateFormat.ShortDate)
            ' Mostrar runs before Limpiar, so the first grid load happens before Limpiar reads the
            ' rate. Nothing on the Mostrar path uses the rate.
            Call Mostrar()
            Call Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    'Algunas limpiesas para mejor disenos
    Public Sub Limpiar()
        Call StaRecorset()
        Try
            With Rc
                ' Sorting by ID descending and reading only the first row picks the most recently
                ' entered USD rate.
                .Open("Select *from TASACAM Where MONEDA_DE = 'USD' ORDER BY ID DESC", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    xTasaVigen = .Fields("Divisor").Value
                End If
                .Close()
            End With
            ComboBox1.Items.Clear()
            ComboBox2.Items.Clear()
            ' These item texts must match exactly the strings tested in
            ' ComboBox1_SelectedIndexChanged and set in Button1_Click.
            ComboBox1.Items.Add("Efectivo")
            ComboBox1.Items.Add("Cheque")
            ComboBox1.Items.Add("Tarjeta")
            ComboBox1.Items.Add("Trans/Deposito")
            ComboBox1.Items.Add("Divisa")
            ' Hides the adjustment panel and the key panel until Button1 or Button2 shows them.
            Panel5.Visible = False
            Panel6.Visible = False
            ' Resets the document and payment number selectors that Button1_Click and ActAjuste
            ' use as the payment key.
            rOrden.Value = 1
            rNroPago.Value = 1
            lblpago.Text = "0.00"
            lblMsnDivisa.Text = Nothing
            lblMsnLocal.Text = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    'ESTA FUNCION CONTINE TODO EL ESQUELETO PARA LA TABLA QUE SE VA A IMPRIMIR 
    Public Sub TablaDiaria()

        ' Amounts per payment type for the current PAGOS row. They are zeroed at the start of
        ' every iteration.
        Dim xMonEfe As Double
        Dim xMonChec As Double
        Dim xMonTarj As Double
        Dim xMonDivi As Double
        Dim xMonTras As Double
        Dim xMonBono As Double
        Dim xTotalDelivery As Double
        Dim xMoneDeliver As String
        Dim xNota_Cons As String
        Dim xCodPagoT As String
        Dim xMonPagsT As Double
        Dim xNroDocu As Integer
        Dim xNroPago As Integer
        Dim xItem_pago As String
        Dim xItem_Venta As String
        Dim xLiteral As String
        Dim xMonPago As Double
        ' Tells whether cuadre received any row. Both the empty-day branch and every loop pass set
        ' it, so the report refreshes whenever the queries succeed.
        Dim xStatus As Boolean
        Try
            xStatus = False
            ' Reset on every rebuild, so repeated calls to Mostrar do not add the same payments
            ' twice.
            xdifelocal = 0
            xdifedivis = 0
            xTotalDelivery = 0
            ' Creates the table if it is missing, and the truncate then empties it, so the report
            ' shows only the current date.
            Call ArchTemporal()

            Cn.Execute("truncate table cuadre")

            With Rs
                ' The Date is concatenated through its default string conversion, so the literal
                ' follows the current culture's date format.
                .Open("SELECT *from pagos where fec_pago = '" & xFecCierre & "' order by nro_docu asc", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                ' A day without payments still gets one row holding only the date, so the report
                ' has something to show.
                If .EOF Then
                    xStatus = True
                    Cn.Execute("INSERT INTO cuadre (fecha) VALUES ('" & xFecCierre & "')")
                End If
                Do While Not .EOF
                    xItem_Venta = Nothing
                    xMonEfe = 0
                    xMonChec = 0
                    xMonTarj = 0
                    xMonTras = 0
                    xMonDivi = 0
                    xMonBono = 0
                    If Not IsDBNull(.Fields("NRO_DOCU").Value) Then
                        xNroDocu = .Fields("NRO_DOCU").Value
                    Else
                        xNroDocu = 0
                    End If
                    If Not IsDBNull(.Fields("NRO_PAGO").Value) Then
                        xNroPago = .Fields("NRO_PAGO").Value
                    Else
                        xNroPago = 0
                    End If
                    If Not IsDBNull(.Fields("LITERAL").Value) Then
                        xLiteral = .Fields("LITERAL").Value
                    Else
                        xLiteral = Nothing
                    End If
                    '-----BUSCANDO LOS ITEMS DE VENTAS--------------
                    With Rc
                        ' Sale lines of the same document on the same date. A document with
                        ' several payments repeats this lookup and the same item list for each
                        ' payment.
                        .Open("SELECT *from VENCOM WHERE nro_doc = '" & xNroDocu & "' and fec_fac = '" & xFecCierre & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                        Do While Not .EOF
                            If Not IsDBNull(.Fields("DES_ARTI").Value) Then
                                xMoneDeliver = .Fields("DES_ARTI").Value
                            Else
                                xMoneDeliver = Nothing
                            End If
                            ' Each description is cut to 35 characters and appended after " | ".
                            ' For example, "PIZZA" and "REFRESCO" give " | PIZZA | REFRESCO".
                            xMoneDeliver = Mid(xMoneDeliver, 1, 35) 'pobando con los primeros 35 caracteres en la descripcion
                            xItem_Venta = xItem_Venta & " | " & xMoneDeliver
                            .MoveNext()
                        Loop
                        .Close()
                    End With
                    If Not IsDBNull(.Fields("nota_cons").Value) Then
                        xNota_Cons = .Fields("nota_cons").Value
                    Else
                        xNota_Cons = Nothing
                    End If
                    If Not IsDBNull(.Fields("cod_pago").Value) Then
                        xCodPagoT = .Fields("cod_pago").Value
                    Else
                        xCodPagoT = Nothing
                    End If
                    If Not IsDBNull(.Fields("mon_pago").Value) Then
                        xMonPagsT = .Fields("mon_pago").Value
                    Else
                        xMonPagsT = 0
                    End If
                    ' Codes follow ComboBox1_SelectedIndexChanged: 1 cash, 2 cheque, 3 card, 4
                    ' divisa, 6 transfer. Only codes 1 and 4 feed the cash sums. Any other code is
                    ' still inserted with its mon_pago.
                    If xCodPagoT = "1" Then
                        If Not IsDBNull(.Fields("mon_pago").Value) Then
                            xMonEfe = .Fields("mon_pago").Value
                        Else
                            xMonEfe = 0
                        End If
                        xdifelocal = xdifelocal + xMonEfe 'SUMANDO PARA VERIFICAR EL EFECTIVO FISICO EN BOLIVARES
                    ElseIf xCodPagoT = "2" Then
                        If Not IsDBNull(.Fields("mon_pago").Value) Then
                            xMonChec = .Fields("mon_pago").Value
                        Else
                            xMonChec = 0
                        End If
                    ElseIf xCodPagoT = "3" Then
                        If Not IsDBNull(.Fields("mon_pago").Value) Then
                            xMonTarj = .Fields("mon_pago").Value
                        Else
                            xMonTarj = 0
                        End If
                    ElseIf xCodPagoT = "4" Then
                        If Not IsDBNull(.Fields("mon_pago").Value) Then
                            xMonDivi = .Fields("mon_pago").Value
                        Else
                            xMonDivi = 0
                        End If
                        ' Divisa counts as physical cash only when the literal mentions "Efectivo"
                        ' or "Gasto". For example, "Divisa Dolar a 36 Zelle" is listed but not
                        ' added to the cash sum.
                        If InStr(xLiteral, "Efectivo") > 0 Then
                            xdifedivis = xdifedivis + xMonDivi 'SUMANDO PARA VERIFICAR EL EFECTIVO FISICO EN DIVISA
                        End If
                        If InStr(xLiteral, "Gasto") > 0 Then
                            xdifedivis = xdifedivis + xMonDivi 'SUMANDO PARA VERIFICAR EL EFECTIVO FISICO EN GASTO EN CAJA PEQUEAS
                        End If
                    ElseIf xCodPagoT = "6" Then
                        If Not IsDBNull(.Fields("mon_pago").Value) Then
                            xMonTras = .Fields("mon_pago").Value
                        Else
                            xMonTras = 0
                        End If
                    End If
                    xStatus = True
                    ' One row per payment: orden holds the document number and text fields go
                    ' through SqlTexto. The amount uses InvariantCulture so the decimal separator
                    ' is always a point, e.g. 1234.5 and never "1234,5". Cod_Suc is left empty.
                    Cn.Execute("INSERT INTO cuadre (fecha,orden,nro_pago,items_pago,items_venta,referencia,cod_pago,mon_pago) VALUES ('" & xFecCierre & "','" & xNroDocu & "','" & xNroPago & "','" & SqlTexto(xLiteral) & "','" & SqlTexto(xItem_Venta) & "','" & SqlTexto(xNota_Cons) & "','" & SqlTexto(xCodPagoT) & "', " & xMonPagsT.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")")
                    .MoveNext()
                Loop
                .Close()
            End With

            'EMPIEZA A TOTALIZAR EL DELIVERY
            With Rc
                ' Sums can_arti over the day's sale lines whose COD_ARTI is exactly 'DV ',
                ' including the trailing space.
                .Open("SELECT *from VENCOM WHERE COD_ARTI = 'DV ' and fec_fac = '" & xFecCierre & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Do While Not .EOF
                    xTotalDelivery = xTotalDelivery + .Fields("can_arti").Value
                    .MoveNext()
                Loop
                .Close()
            End With
            lblTotalDelivery.Text = xTotalDelivery

            ' Fills the report only after cuadre is complete, because LlenoReport reads the whole
            ' table.
            If xStatus = True Then
                Call LlenoReport()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    'ESTA FUNCION LLENA EL REPORT
    Public Sub LlenoReport()
        Dim SQL As String = Nothing
        ' Reads through CnOleDB the rows that TablaDiaria just wrote through Cn.
        SQL = "SELECT *FROM cuadre"
        Dim da As New OleDbDataAdapter(SQL, CnOleDB) ' objeto Data Adapter
        ' Clearing first keeps Fill from appending to the rows of the previous refresh.
        dsCuadreDiario.cuadre.Clear() ' limpia la tabla 
        da.Fill(dsCuadreDiario, "cuadre") 'llena el DataSet
        ReportViewer1.RefreshReport()
    End Sub

    'ESTA FUNCION LLENA EL GRID
    Public Sub Mostrar()
        ' Re-read on every call, so Button3 and Button4 pick up a date changed in the picker.
        xFecCierre = FormatDateTime(DateTimePicker1.Value, DateFormat.ShortDate)
        ' Cleared here and reloaded in _Mostrar, so a day with no earlier closure shows a fund of
        ' 0.
        xFondoDivisaAnt = 0
        xFondoBolivaAnt = 0
        DataGridView1.Focus()
        Dim ACell As DataGridViewCell = DataGridView1.CurrentCell ' OBTIENE LA CELDA ACTIVA
        DataGridView1.Rows.Clear() ' limpiando grilla
        Dim Row As Integer
        Dim Cod As Integer
        Try
            ' Runs first so xdifelocal and xdifedivis are current before CalTotaliza runs at the
            ' end of _Mostrar.
            Call TablaDiaria()
            With Rs
                ' Grid layout: column 0 denomination, 1 counted quantity, 2 amount, 3 unit value,
                ' 4 currency type, 5 id. The columns are filled in id order.
                .Open("Select *From cuadremoneda order by id", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                Do While Not .EOF
                    Row = DataGridView1.Rows.Add(1)

                    If Not IsDBNull(.Fields("id").Value) Then
                        DataGridView1.Rows(Row).Cells(5).Value = .Fields("id").Value
                        Cod = .Fields("id").Value
                    Else
                        DataGridView1.Rows(Row).Cells(5).Value = Nothing
                        Cod = 0
                    End If
                    If Not IsDBNull(.Fields("denominacion").Value) Then
                        DataGridView1.Rows(Row).Cells(0).Value = .Fields("denominacion").Value
                    Else
                        DataGridView1.Rows(Row).Cells(0).Value = Nothing
                    End If
                    With Rx
                        ' Quantity of this denomination for the day. The entrega and fondo fields
                        ' are the same on every row of a day, because GuardarDivisa and
                        ' GuardarLocal update all rows of that day together.
                        .Open("SELECT *FROM cuadremoneda_1 WHERE cuadremoneda_id = '" & Cod & "' and dia_cierre = '" & xFecCierre & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                        If Not .EOF Then
                            If Not IsDBNull(.Fields("cantidad").Value) Then
                                DataGridView1.Rows(Row).Cells(1).Value = .Fields("cantidad").Value
                            Else
                                DataGridView1.Rows(Row).Cells(1).Value = 0
                            End If
                            If Not IsDBNull(.Fields("entrega_divisa").Value) Then
                                TextBox2.Text = .Fields("entrega_divisa").Value
                            End If
                            If Not IsDBNull(.Fields("entrega_bolivar").Value) Then
                                TextBox4.Text = .Fields("entrega_bolivar").Value
                            End If
                            If Not IsDBNull(.Fields("fondo_divisa").Value) Then
                                lblfondodivisahoy.Text = .Fields("fondo_divisa").Value
                            End If
                            If Not IsDBNull(.Fields("fondo_bolivar").Value) Then
                                lblfondolocalhoy.Text = .Fields("fondo_bolivar").Value
                            End If

                            ' A row with fechreg marks the day as closed. The flag is overwritten
                            ' for each denomination, so the last denomination in id order decides
                            ' it.
                            If Not IsDBNull(.Fields("fechreg").Value) Then
                                xStatusCierreDia = False
                            Else
                                xStatusCierreDia = True
                            End If
                        ' A denomination without a row for the day sets its quantity to 0 and also
                        ' resets the shared boxes and labels to 0, even if an earlier denomination
                        ' had filled them.
                        ElseIf .EOF Then
                            xStatusCierreDia = True
                            DataGridView1.Rows(Row).Cells(1).Value = 0
                            TextBox2.Text = 0
                            TextBox4.Text = 0
                            lblfondodivisahoy.Text = 0
                            lblfondolocalhoy.Text = 0
                        End If

                        .Close()
                    End With
                    ' Placeholder only. _Mostrar computes quantity × value into this cell.
                    DataGridView1.Rows(Row).Cells(2).Value = 0
                    If Not IsDBNull(.Fields("valor").Value) Then
                        DataGridView1.Rows(Row).Cells(3).Value = .Fields("valor").Value
                    Else
                        DataGridView1.Rows(Row).Cells(3).Value = 0
                    End If
                    If Not IsDBNull(.Fields("tipomoneda").Value) Then
                        DataGridView1.Rows(Row).Cells(4).Value = .Fields("tipomoneda").Value
                    Else
                        DataGridView1.Rows(Row).Cells(4).Value = Nothing
                    End If
                    .MoveNext()

                Loop
                ' The loop always ends at EOF, so one blank row is always appended. Its empty
                ' column 0 makes _Mostrar and CalTotaliza skip it, and it gives ProcessCmdKey a
                ' row below the last denomination.
                If .EOF Then
                    Row = DataGridView1.Rows.Add(1)
                End If
                .Close()
            End With
            Call _Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)

        End Try
    End Sub


    Public Sub _Mostrar()
        Dim rowp As System.Windows.Forms.DataGridViewRow
        Dim Cantid As Double
        Dim ValoreDolar As Double
        Dim TotalFila As Double
        ' Caption date used when no closed row exists.
        xFondoAnterior = FormatDateTime(Today(), DateFormat.ShortDate)
        Try
            For Each rowp In DataGridView1.Rows
                ' Skips the trailing blank row and any denomination without a name.
                If Not rowp.Cells(0).Value = Nothing Then
                    Cantid = Convert.ToDouble(rowp.Cells(1).Value)
                    ValoreDolar = Convert.ToDouble(rowp.Cells(3).Value)
                    ' For example, 12 pieces of value 20 give 240 in column 2.
                    TotalFila = Cantid * ValoreDolar
                    rowp.Cells(2).Value = TotalFila
                End If
            Next

            'por resultado saca el fondo de la caja
            With Rx
                ' The newest row that has fechreg, by id, supplies the previous fund and its
                ' closing date.
                .Open("SELECT *FROM cuadremoneda_1 where fechreg is not null order by id desc", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("fondo_divisa").Value) Then
                        xFondoDivisaAnt = .Fields("fondo_divisa").Value
                    End If
                    If Not IsDBNull(.Fields("fondo_bolivar").Value) Then
                        xFondoBolivaAnt = .Fields("fondo_bolivar").Value
                    End If
                    ' dia_cierre of that row becomes the "del:" date in the fund captions.
                    xFondoAnterior = FormatDateTime(.Fields("dia_cierre").Value, DateFormat.ShortDate)
                ElseIf .EOF Then
                    xFondoDivisaAnt = 0
                    xFondoBolivaAnt = 0
                End If
                .Close()
            End With

            '-------------------------------------------
            If xStatusCierreDia = False Then
                'bucando fondo del dia de cierre
                With Rx
                    ' For a closed day, the fund comes from the row whose fechreg equals the
                    ' selected date, replacing the latest-closure values read above.
                    .Open("SELECT *FROM cuadremoneda_1 where fechreg = '" & xFecCierre & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    If Not .EOF Then
                        If Not IsDBNull(.Fields("fondo_divisa").Value) Then
                            xFondoDivisaAnt = .Fields("fondo_divisa").Value
                        End If
                        If Not IsDBNull(.Fields("fondo_bolivar").Value) Then
                            xFondoBolivaAnt = .Fields("fondo_bolivar").Value
                        End If
                        xFondoAnterior = FormatDateTime(.Fields("dia_cierre").Value, DateFormat.ShortDate)
                    End If
                    .Close()
                End With
                ' A closed day becomes read-only: quantities, panels and handed-over boxes are
                ' locked, and the message appears on every refresh of that day.
                DataGridView1.Columns(1).ReadOnly = True
                Panel2.Enabled = False
                Panel4.Enabled = False
                TextBox2.Enabled = False
                TextBox4.Enabled = False
                xBusFondo = True
                MsgBox("Día cerrado... Solo se podrá visualizar el cuadre de caja")
            ElseIf xStatusCierreDia = True Then
                ' An open day re-enables everything that an earlier view of a closed day may have
                ' locked.
                xBusFondo = False
                DataGridView1.Columns(1).ReadOnly = False
                Panel2.Enabled = True
                Panel4.Enabled = True
                TextBox2.Enabled = True
                TextBox4.Enabled = True
            End If
            '--------------------------------------------
            Label9.Text = "Fondo caja en Divisa (del: " & xFondoAnterior & ")"
            Label22.Text = "Fondo caja en  Bolívar (del: " & xFondoAnterior & ")"
            ' The fund labels are set before CalTotaliza, which reads xFondoDivisaAnt and
            ' xFondoBolivaAnt, and before msnAlerta, which parses these labels.
            lblfondodivisa.Text = FormatNumber(xFondoDivisaAnt, 2)
            lblfondolocal.Text = FormatNumber(xFondoBolivaAnt, 2)
            Call CalTotaliza()

        Catch ex As Exception

        End Try
    End Sub

    'ESTA PROCEDIMIENTO GUARDA LAS VARIABLES DIVISAS EN LA BD
    Public Sub Guardar(ByVal nroID, ByVal cantidad)
        Try
            With Rx
                ' Insert or update keyed by day and denomination id, so each denomination has at
                ' most one row per day from this method.
                .Open("SELECT *FROM cuadremoneda_1 WHERE dia_cierre = '" & xFecCierre & "'" & " and cuadremoneda_id = '" & nroID & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If .EOF Then
                    ' New rows start with the handed-over amounts at 0 and no fondo or fechreg, so
                    ' the day stays open.
                    Cn.Execute("Insert into cuadremoneda_1 (dia_cierre,cuadremoneda_id,cantidad,entrega_divisa,entrega_bolivar) values ('" & xFecCierre & "', '" & nroID & "', '" & cantidad & "', 0, 0)")
                ElseIf Not .EOF Then
                    ' Only cantidad changes, and the entrega and fondo already saved for the day
                    ' are kept.
                    Cn.Execute("Update cuadremoneda_1 set cantidad = '" & cantidad & "'  WHERE dia_cierre = '" & xFecCierre & "'" & " and cuadremoneda_id = '" & nroID & "'")
                End If
                .Close()
            End With
        Catch ex As Exception

        End Try
    End Sub


    Public Sub GuardarDivisa()
        Dim EntregaDivisa As Double
        Dim TotalDivisa As Double
        Dim Fondo As Double
        Try
            ' Parses the total that CalTotaliza formatted with FormatNumber, using the current
            ' culture.
            TotalDivisa = Convert.ToDouble(lblTotalDivisa.Text)
            EntregaDivisa = Convert.ToDouble(TextBox2.Text)
            ' Fund left in the drawer = counted divisa − amount handed over. For example, 500 −
            ' 300 = 200.
            Fondo = TotalDivisa - EntregaDivisa
            lblfondodivisahoy.Text = FormatNumber(Fondo, 2)
            With Rx
                ' The day's rows are updated only if Guardar has already created at least one.
                ' Otherwise only the label changes.
                .Open("SELECT *FROM cuadremoneda_1 WHERE dia_cierre = '" & xFecCierre & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    ' Sets the same entrega_divisa and fondo_divisa on every denomination row of
                    ' the day.
                    Cn.Execute("Update cuadremoneda_1 set entrega_divisa = '" & EntregaDivisa & "', fondo_divisa = '" & Fondo & "'  WHERE dia_cierre = '" & xFecCierre & "'")
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    Public Sub GuardarLocal()
        Dim EntregaLocal As Double
        Dim TotalLocal As Double
        Dim Fondo As Double
        Try
            ' Reads lblTotalLocal as the last CalTotaliza left it, because TextBox4 saves before
            ' recalculating.
            TotalLocal = Convert.ToDouble(lblTotalLocal.Text)
            EntregaLocal = Convert.ToDouble(TextBox4.Text)
            ' For example, 10000 counted − 7000 handed over leaves a fund of 3000.
            Fondo = TotalLocal - EntregaLocal
            lblfondolocalhoy.Text = FormatNumber(Fondo, 2)
            With Rx
                .Open("SELECT *FROM cuadremoneda_1 WHERE dia_cierre = '" & xFecCierre & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    ' Like GuardarDivisa, it writes the bolívar fields on every row of the day and
                    ' does nothing if the day has no rows.
                    Cn.Execute("Update cuadremoneda_1 set entrega_bolivar = '" & EntregaLocal & "', fondo_bolivar = '" & Fondo & "'  WHERE dia_cierre = '" & xFecCierre & "'")
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    'Convierte a Divisa
    Public Sub ConvertDivisa()
        Dim xTotalDinero As Double
        ' Converts from the stored code to the chosen code at xTasaVigen. With a rate of 36:
        ' bolívar 3600 → Divisa gives 100, and divisa 100 → any other type gives 3600. Same-family
        ' changes keep the amount, and codes 1, 2, 3 and 6 all behave alike.
        Select Case xBusCodPagoOri
            Case "1"
                If xCodPago = "4" Then
                    xTotalDinero = xMonPag / xTasaVigen
                Else
                    xTotalDinero = xMonPag
                End If
            Case "2"
                If xCodPago = "4" Then
                    xTotalDinero = xMonPag / xTasaVigen
                Else
                    xTotalDinero = xMonPag
                End If
            Case "3"
                If xCodPago = "4" Then
                    xTotalDinero = xMonPag / xTasaVigen
                Else
                    xTotalDinero = xMonPag
                End If
            Case "4"
                If xCodPago = "4" Then
                    xTotalDinero = xMonPag
                Else
                    xTotalDinero = xMonPag * xTasaVigen
                End If

            Case "6"
                If xCodPago = "4" Then
                    xTotalDinero = xMonPag / xTasaVigen
                Else
                    xTotalDinero = xMonPag
                End If
        End Select
        ' An unrecognised original code leaves the total at 0, so the label shows 0.
        lblpago.Text = Math.Round(xTotalDinero, 2)
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, _
           ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim CantAnt As Double
        Dim CantAct As Double
        Dim MontoAnt As Double
        Dim ValorAct As Double
        Dim Monto As Double
        Dim Cell As DataGridViewCell
        Dim Col As Integer
        Dim Row As Integer

        Try
            DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect

            ' Only Enter pressed in the grid, or while one of its cells is being edited, is
            ' handled here. Every other key goes to the default processing.
            If Not (DataGridView1.Focused OrElse DataGridView1.IsCurrentCellInEditMode) Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If

            If keyData <> Keys.Enter Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If

            Cell = DataGridView1.CurrentCell
            Col = Cell.ColumnIndex
            Row = Cell.RowIndex

            ' From the last column, Enter wraps to the first cell of the next row, or back to row
            ' 0 from the last row.
            If Col = DataGridView1.Columns.Count - 1 Then
                If Row = DataGridView1.Rows.Count - 1 Then
                    Cell = DataGridView1.Rows(0).Cells(0)
                Else
                    Cell = DataGridView1.Rows(Row + 1).Cells(0)
                End If
            ElseIf Col = 0 Then

            ElseIf Col = 1 Then
                ' From the quantity column, Enter briefly moves to the amount cell and then to the
                ' quantity of the next row, so typing walks down column 1. Column 0 stays in
                ' place.
                Cell = DataGridView1.Rows(Row).Cells(Col + 1)
                DataGridView1.CurrentCell = Cell
                Cell = DataGridView1.Rows(Row + 1).Cells(1)
            End If
            ' Changing CurrentCell ends the edit and commits the typed quantity before it is read
            ' below.
            DataGridView1.CurrentCell = Cell


            ' Row was captured before the move, so the amount is recomputed for the row just
            ' edited.
            CantAct = Convert.ToDouble(DataGridView1.Rows(Row).Cells(1).Value)
            ValorAct = Convert.ToDouble(DataGridView1.Rows(Row).Cells(3).Value)
            Monto = CantAct * ValorAct
            DataGridView1.Rows(Row).Cells(2).Value = Monto

            ' Quantities are saved (through xActBD) and the totals recalculated only while the day
            ' is open.
            If xStatusCierreDia = True Then
                xActBD = True
                Call CalTotaliza()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Returning True consumes Enter, so the grid's own Enter navigation does not also run.
        ' This holds even after an error.
        Return True
    End Function

    Public Sub CalTotaliza()
        Dim Cell As DataGridViewCell
        Dim Col As Integer
        Dim Row As Integer
        Try
            Dim xTotalDolar As Double
            Dim xDifDolar As Double
            Dim xDifLocal As Double
            DataGridView1.Focus()
            Cell = DataGridView1.CurrentCell
            Col = Cell.ColumnIndex
            Row = Cell.RowIndex
            Dim ValorSelect As Double
            Dim xCantiDolar As Double
            Dim xTotalLocal As Double
            Dim xTotalDivisa As Double
            Dim xCodDeno As Integer
            Dim xMonedaDeno As String
            Dim c As DataGridViewRow
            xTotalLocal = 0
            xTotalDivisa = 0
            For Each c In DataGridView1.Rows
                ' Rows with no denomination, such as the trailing blank row, are left out of the
                ' totals and are not saved.
                If System.Convert.ToString(c.Cells(0).Value) <> Nothing Then
                    ' Blank cells become 0 so the conversions below do not fail on them.
                    If c.Cells(1).Value = Nothing Then
                        c.Cells(1).Value = 0
                    End If
                    If c.Cells(2).Value = Nothing Then
                        c.Cells(2).Value = 0
                    End If
                    xCantiDolar = System.Convert.ToString(c.Cells(1).Value)
                    xTotalDolar = System.Convert.ToDouble(c.Cells(2).Value)
                    xMonedaDeno = System.Convert.ToString(c.Cells(4).Value)
                    xCodDeno = System.Convert.ToString(c.Cells(5).Value)
                    ' Only "VEB" rows count as local money. Any other currency type adds to the
                    ' divisa total.
                    If xMonedaDeno = "VEB" Then
                        xTotalLocal = xTotalLocal + xTotalDolar
                    Else
                        xTotalDivisa = xTotalDivisa + xTotalDolar
                    End If
                    ' Saves every named row's quantity, not only the edited one, whenever
                    ' ProcessCmdKey asked for it.
                    If xActBD = True Then
                        Call Guardar(xCodDeno, xCantiDolar)
                    End If
                End If
            Next

            ' Cleared so later recalculations, for example from the text boxes, do not write
            ' quantities again.
            xActBD = False
            lblTotalDivisa.Text = FormatNumber(xTotalDivisa, 2)
            lblTotalLocal.Text = FormatNumber(xTotalLocal, 2)

            'DETERMINAR LA DIFERENCIA------------------------
            xDifDolar = xTotalDivisa - xdifedivis
            ' Counted minus the day's cash payments is the drawer money beyond sales. The previous
            ' fund minus that gives the difference: for example, fund 100, counted 350 and cash
            ' 200 give 100 − 150 = −50, shown as "Sobra" 50.
            xDifLocal = xTotalLocal - xdifelocal
            '-------------------------------------------------------------------
            lblDiferDivisa.Text = FormatNumber(xFondoDivisaAnt - xDifDolar, 2)
            lblDiferLocal.Text = FormatNumber(xFondoBolivaAnt - xDifLocal, 2)
            ' The differences are parsed back from the formatted labels, so msnAlerta gets the
            ' rounded values.
            Call msnAlerta(Convert.ToDouble(lblDiferDivisa.Text), Convert.ToDouble(lblDiferLocal.Text))
        Catch
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Public Sub msnAlerta(ByVal divisa, ByVal bolivar)
        Dim ValorLocal As Double = Convert.ToDouble(lblfondolocal.Text)
        Dim ValorDivisa As Double = Convert.ToDouble(lblfondodivisa.Text)
        ' Negative means more money than expected: it shows "Sobra" in blue and turns the label
        ' into the positive amount. Positive shows "Falta" in red.
        If divisa < 0 Then
            lblMsnDivisa.Text = "Sobra"
            lblMsnDivisa.ForeColor = Color.Blue
            lblDiferDivisa.ForeColor = Color.Blue
            lblDiferDivisa.Text = (Convert.ToDouble(lblDiferDivisa.Text) * -1)
        ElseIf divisa > 0 Then
            lblMsnDivisa.Text = "Falta"
            lblMsnDivisa.ForeColor = Color.Red
            lblDiferDivisa.ForeColor = Color.Red
        ElseIf divisa = 0 Then
            lblMsnDivisa.Text = Nothing
            lblDiferDivisa.ForeColor = Color.FromArgb(0, 64, 0)
        End If
        '-----------------------------------------------
        If bolivar < 0 Then
            lblMsnLocal.Text = "Sobra"
            lblMsnLocal.ForeColor = Color.Blue
            lblDiferLocal.ForeColor = Color.Blue
            lblDiferLocal.Text = (Convert.ToDouble(lblDiferLocal.Text) * -1)
        ElseIf bolivar > 0 Then
            lblMsnLocal.Text = "Falta"
            lblMsnLocal.ForeColor = Color.Red
            lblDiferLocal.ForeColor = Color.Red
        ElseIf bolivar = 0 Then
            lblMsnLocal.Text = Nothing
            lblDiferLocal.ForeColor = Color.FromArgb(0, 64, 0)
        End If
    End Sub

    Public Sub AutoAcceso()
        Dim xUsuario As String
        Dim xAutoriza As Boolean = False
        Try
            ' The lookup below uses Encripta1 after ENCRIPTAR has been called with the typed key.
            Call Funciones.ENCRIPTAR(txtClave.Text)
            With Rt
                ' The first Clave row matching the key gives the user whose rights are checked
                ' next.
                .Open("Select *FROM Clave Where Clave = '" & SqlTexto(Encripta1) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    xUsuario = .Fields("USUARIO").Value
                    xAutoriza = True
                ' An unknown key also withdraws any authorization granted earlier.
                ElseIf .EOF = True Then
                    xAutoriza = False
                    xAutoAccesoAjus = False
                    MsgBox("Clave no Existe", MsgBoxStyle.Critical)
                End If
                .Close()
            End With
            If xAutoriza = True Then
                With Rt
                    .Open("Select *FROM ACCESO Where Usuario = '" & SqlTexto(xUsuario) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    ' MANMONE "O" grants the right and applies the pending adjustment at once, and
                    ' "R" refuses it. Any other value leaves the flag unchanged and shows no
                    ' message.
                    If .Fields("MANMONE").Value = "O" Then
                        xAutoAccesoAjus = True
                        MsgBox("Autorizado", MsgBoxStyle.Information)
                        Call ActAjuste()
                    ElseIf .Fields("MANMONE").Value = "R" Then
                        xAutoAccesoAjus = False
                        MsgBox("Usuario no Autorizado", MsgBoxStyle.Critical)
                    End If
                    .Close()
                End With
            End If
            ' The key panel is hidden and the typed key cleared whatever the outcome.
            Panel6.Visible = False
            txtClave.Text = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try


    End Sub

    Public Sub ActAjuste()
        Dim Item_Pago As String
        Dim NroCheq As String
        Dim NotaCons As String
        Dim CodBanco As String
        Dim Nro_Tajeta As String
        Dim NroDoc As Integer
        Dim NroPag As Integer
        Dim MonPago As Double
        Try
            ' Same payment key as Button1_Click: date, document number and payment number.
            NroDoc = Convert.ToInt32(rOrden.Value)
            NroPag = Convert.ToInt32(rNroPago.Value)
            Item_Pago = Nothing
            NotaCons = Nothing
            ' A missing cheque number is written as "0".
            NroCheq = 0
            CodBanco = Nothing
            Nro_Tajeta = Nothing
            ' lblpago holds the amount as loaded by Button1_Click or converted by ConvertDivisa
            ' for the chosen type.
            MonPago = Convert.ToDouble(lblpago.Text)
            If xCodPago = "1" Then 'en efectivo
                Item_Pago = ComboBox1.Text
            ElseIf xCodPago = "2" Then ' en chquees
                ' Cheques, cards and transfers require a ComboBox2 choice. Without one the method
                ' exits before anything is written.
                If ComboBox2.Text = Nothing Then
                    MsgBox("Banco requerido", MsgBoxStyle.Critical)
                    Exit Sub
                Else
                    ' The cheque literal is "Cheque " followed by the bank name. Button1_Click
                    ' strips that prefix to show the bank again.
                    Item_Pago = ComboBox1.Text & " " & ComboBox2.Text
                End If
                If TextBox3.Text = Nothing Then
                    ' A missing reference is stored as "0" for cheques, cards and transfers.
                    NotaCons = 0
                Else
                    NotaCons = TextBox3.Text
                End If
                If TextBox1.Text = Nothing Then
                    NroCheq = 0
                Else
                    NroCheq = TextBox1.Text
                End If
                CodBanco = xCodBanco
            ElseIf xCodPago = "3" Then

                If ComboBox2.Text = Nothing Then
                    MsgBox("punto para tarjeta requerido", MsgBoxStyle.Critical)
                    Exit Sub
                Else
                    Item_Pago = ComboBox2.Text
                End If
                If TextBox3.Text = Nothing Then
                    NotaCons = 0
                Else
                    NotaCons = TextBox3.Text
                End If
                Nro_Tajeta = TextBox1.Text
            ElseIf xCodPago = "4" Then ' en dolar
                ' The divisa literal is the chosen option text, for example "Divisa Dolar a 36
                ' Efectivo". TablaDiaria later searches it for "Efectivo".
                Item_Pago = ComboBox2.Text
            ElseIf xCodPago = "6" Then ' en Transferencia
                If ComboBox2.Text = Nothing Then
                    MsgBox("Banco requerido", MsgBoxStyle.Critical)
                    Exit Sub
                Else
                    Item_Pago = ComboBox2.Text
                End If
                If TextBox3.Text = Nothing Then
                    NotaCons = 0
                Else
                    NotaCons = TextBox3.Text
                End If
                CodBanco = xCodBanco
            End If
            ' Every payment field is rewritten, so fields that do not apply to the new type are
            ' set to empty text or "0". For example, a cheque changed to cash loses its bank.
            Cn.Execute("UPDATE PAGOS SET MON_PAGO = '" & MonPago & "', COD_PAGO = '" & xCodPago & "', LITERAL = '" & SqlTexto(Item_Pago) & "', NRO_CHEQ = '" & SqlTexto(NroCheq) & "', NRO_TARJ = '" & SqlTexto(Nro_Tajeta) & "', COD_BANCO = '" & SqlTexto(CodBanco) & "', NOTA_CONS = '" & SqlTexto(NotaCons) & "' WHERE FEC_PAGO = '" & xFecCierre & "' and  NRO_DOCU = '" & NroDoc & "' and NRO_PAGO = '" & NroPag & "'")
            ' Refreshing rebuilds cuadre and the cash sums so the report and difference reflect
            ' the change. Limpiar then hides the panel.
            Call Mostrar()
            Call Limpiar()
        Catch
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Every detail control is cleared and shown first, and each branch then hides the ones its
        ' type does not use.
        ComboBox2.Items.Clear()
        ComboBox2.Text = Nothing
        TextBox1.Text = Nothing
        TextBox3.Text = Nothing
        Label3.Visible = True
        Label11.Visible = True
        Label10.Visible = True
        ComboBox2.Visible = True
        TextBox1.Visible = True
        TextBox3.Visible = True
        ' Maps the ComboBox1 text to the payment codes that TablaDiaria, ConvertDivisa and
        ' ActAjuste rely on.
        If ComboBox1.Text = "Efectivo" Then
            xCodPago = "1"
            Label3.Visible = False
            Label11.Visible = False
            Label10.Visible = False
            ComboBox2.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
        ElseIf ComboBox1.Text = "Cheque" Then
            xCodPago = "2"
            Label11.Text = "Banco"
            Label3.Text = "Nro.Cheque"
            Try
                With Rs
                    ' Bank names only. ComboBox2_SelectedIndexChanged later looks up COD_BANC by
                    ' the chosen name.
                    .Open("SELECT *FROM SUBAN", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    Do While Not .EOF
                        ComboBox2.Items.Add(.Fields("NOM_BANC").Value)
                        .MoveNext()
                    Loop
                    .Close()
                End With
            Catch ex As Exception
            End Try
        ElseIf ComboBox1.Text = "Tarjeta" Then
            xCodPago = "3"
            Label11.Text = "Punto Banco"
            Label3.Text = "Nro.Tarjeta"
            Try
                With Rs
                    .Open("SELECT *FROM SUTAR", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    Do While Not .EOF
                        ComboBox2.Items.Add(.Fields("NOM_TARJ").Value)
                        .MoveNext()
                    Loop
                    .Close()
                End With
            Catch ex As Exception
            End Try
        ElseIf ComboBox1.Text = "Trans/Deposito" Then
            xCodPago = "6"
            Label3.Visible = False
            TextBox1.Visible = False
            Label11.Text = "Banco"
            Try
                With Rs
                    .Open("SELECT *FROM SUBAN", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    Do While Not .EOF
                        ' The "Trans/Deposito " prefix becomes part of the stored literal when the
                        ' adjustment is saved.
                        ComboBox2.Items.Add("Trans/Deposito " & .Fields("NOM_BANC").Value)
                        .MoveNext()
                    Loop
                    .Close()
                End With
            Catch ex As Exception
            End Try
        ElseIf ComboBox1.Text = "Divisa" Then
            xCodPago = "4"
            Label11.Text = "Tasa"
            Label3.Visible = False
            TextBox1.Visible = False
            Label10.Visible = False
            TextBox3.Visible = False
            ' Each option text embeds the current rate. Efectivo is preselected, which is the only
            ' option that TablaDiaria also counts as divisa cash.
            ComboBox2.Items.Add("Divisa Dolar a " & xTasaVigen & " Efectivo")
            ComboBox2.Items.Add("Divisa Dolar a " & xTasaVigen & " Tranferencia")
            ComboBox2.Items.Add("Divisa Dolar a " & xTasaVigen & " Zelle")
            ComboBox2.Items.Add("Divisa Dolar a " & xTasaVigen & " Bofa")
            ComboBox2.Items.Add("Divisa Dolar a " & xTasaVigen & " Paypal")
            ComboBox2.Items.Add("Divisa Dolar a " & xTasaVigen & " Payoneer")
            ComboBox2.Items.Add("Divisa Dolar a " & xTasaVigen & " Airtm")
            ComboBox2.Items.Add("Divisa Dolar a " & xTasaVigen & " Dash")
            ComboBox2.Items.Add("Divisa Dolar a " & xTasaVigen & " Otros")
            ComboBox2.Text = "Divisa Dolar a " & xTasaVigen & " Efectivo"
        End If
        ' Recomputes lblpago for the newly chosen type against the stored code in xBusCodPagoOri.
        Call ConvertDivisa()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If xCodPago = "2" Then
            Try
                With Rs
                    ' For cheques, takes the bank code of the chosen name, which ActAjuste writes
                    ' as COD_BANCO.
                    .Open("SELECT *FROM SUBAN WHERE NOM_BANC = '" & SqlTexto(ComboBox2.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    If Not .EOF Then
                        xCodBanco = .Fields("COD_BANC").Value
                    End If
                    .Close()
                End With
            Catch ex As Exception
            End Try
        ElseIf xCodPago = "3" Then
            Try
                With Rs
                    .Open("SELECT *FROM SUTAR WHERE NOM_TARJ = '" & ComboBox1.Text & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    If Not .EOF Then
                    End If
                    .Close()
                End With
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim xLiteral As String
        Dim NroDoc As Integer
        Dim NroPag As Integer
        NroDoc = Convert.ToInt32(rOrden.Value)
        NroPag = Convert.ToInt32(rNroPago.Value)
        Try
            With Rc
                ' Loads one payment by date, document number and payment number, the same key that
                ' ActAjuste updates.
                .Open("SELECT *FROM PAGOS WHERE FEC_PAGO = '" & xFecCierre & "' AND NRO_DOCU = '" & NroDoc & "' AND NRO_PAGO = '" & NroPag & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    Panel5.Visible = True
                    xLiteral = .Fields("LITERAL").Value
                    ' The stored code and amount become the base that ConvertDivisa and ActAjuste
                    ' work from.
                    xCodPago = .Fields("COD_PAGO").Value
                    xMonPag = .Fields("MON_PAGO").Value
                    ' ComboBox1 is set before the detail fields, because changing it runs
                    ' ComboBox1_SelectedIndexChanged, which clears ComboBox2, TextBox1 and
                    ' TextBox3.
                    If xCodPago = "1" Then
                        ComboBox1.Text = "Efectivo"
                    ElseIf xCodPago = "2" Then
                        ComboBox1.Text = "Cheque"
                        ' Removes the "Cheque " prefix that ActAjuste adds, leaving the bank name.
                        ComboBox2.Text = Replace(xLiteral, "Cheque ", Nothing)
                        If Not IsDBNull(.Fields("NRO_CHEQ").Value) Then
                            TextBox1.Text = .Fields("NRO_CHEQ").Value
                        Else
                            TextBox1.Text = 0
                        End If
                        If Not IsDBNull(.Fields("NOTA_CONS").Value) Then
                            TextBox3.Text = .Fields("NOTA_CONS").Value
                        Else
                            TextBox3.Text = Nothing
                        End If
                        If Not IsDBNull(.Fields("COD_BANCO").Value) Then
                            xCodBanco = .Fields("COD_BANCO").Value
                        Else
                            xCodBanco = Nothing
                        End If
                    ElseIf xCodPago = "3" Then
                        ComboBox1.Text = "Tarjeta"
                        ComboBox2.Text = xLiteral
                        If Not IsDBNull(.Fields("NRO_TARJ").Value) Then
                            TextBox1.Text = .Fields("NRO_TARJ").Value
                        Else
                            TextBox1.Text = Nothing
                        End If
                        If Not IsDBNull(.Fields("NOTA_CONS").Value) Then
                            TextBox3.Text = .Fields("NOTA_CONS").Value
                        Else
                            TextBox3.Text = Nothing
                        End If
                    ElseIf xCodPago = "4" Then
                        ComboBox1.Text = "Divisa"
                        ComboBox2.Text = xLiteral
                    ElseIf xCodPago = "6" Then
                        ComboBox1.Text = "Trans/Deposito"
                        ComboBox2.Text = xLiteral
                        If Not IsDBNull(.Fields("NOTA_CONS").Value) Then
                            TextBox3.Text = .Fields("NOTA_CONS").Value
                        Else
                            TextBox3.Text = Nothing
                        End If
                    End If
                Else
                    ' When the payment is not found, xMonPag keeps the value of the previous
                    ' lookup.
                    MsgBox("Transaccion no existe", MsgBoxStyle.Information)
                    Panel5.Visible = False
                End If
                .Close()
            End With
            ' Overwrites the amount that ConvertDivisa wrote while ComboBox1 was being set, so the
            ' stored amount is shown.
            lblpago.Text = FormatNumber(xMonPag, 2)
            ' The stored code becomes the base that later type changes convert from.
            xBusCodPagoOri = xCodPago
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' An already authorized user adjusts directly. Otherwise the key panel opens and
        ' AutoAcceso applies the adjustment after the check.
        If xAutoAccesoAjus = True Then
            Call ActAjuste()
        Else
            Panel6.Visible = True
        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Mostrar before Limpiar, the same order as in Load: refresh the data, then reset the
        ' adjustment panel.
        Call Mostrar()
        Call Limpiar()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Call Mostrar()
        Call Limpiar()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Call AutoAcceso()
        Panel6.Visible = False
    End Sub


    '-----------CAJAS DE LOS TOTALES DE LOS EFECTIVOS FISICOS ((DIVISA Y LOCAL))
    Private Sub TextBox2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        func.enter(e)
        ' Totals are recalculated first, so GuardarDivisa reads a current lblTotalDivisa when it
        ' computes the fund.
        If e.KeyChar = Chr(13) Then
            Call CalTotaliza()
            Call GuardarDivisa()
        End If
    End Sub

    Private Sub TextBox4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        func.enter(e)
        ' Here the save comes first and uses lblTotalLocal from the previous CalTotaliza.
        If e.KeyChar = Chr(13) Then
            Call GuardarLocal()
            Call CalTotaliza()
        End If
    End Sub

    Private Sub TextBox2_Validated(sender As Object, e As System.EventArgs) Handles TextBox2.Validated
        ' Leaving the box with text saves again. After Enter this repeats the same values.
        If CType(sender, TextBox).Text <> Nothing Then
            Call CalTotaliza()
            Call GuardarDivisa()
        End If
    End Sub

    Private Sub TextBox4_Validated(sender As Object, e As System.EventArgs) Handles TextBox4.Validated
        ' Same as TextBox4's Enter path: save, then recalculate, when the box is left with text.
        If CType(sender, TextBox).Text <> Nothing Then
            Call GuardarLocal()
            Call CalTotaliza()
        End If
    End Sub

    Private Sub lblfondodivisa_Click(sender As System.Object, e As System.EventArgs) Handles lblfondodivisa.Click

    End Sub

    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click

    End Sub
End Class
