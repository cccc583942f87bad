' Shows the payments made against one sale or order document. BusDetallePagos loads the client
' from lblCedula, reads header totals and currency from the sale or order tables, and lists each
' PAGOS row in the grid. While listing, it adds up the amount paid, converted with the exchange
' rate for each payment's date, and shows the balance as the sale amount minus that total. It runs
' whenever RadioButton1 changes, so lblCedula, lblDocumento and the shared Tpo_Vta must be set
' first. Printing hands the stored client ID, document number and Tpo_Vta to a report form.
Imports ADODB
Public Class frmDetallePagos

    ''' <summary>
    ''' Holds the client's own CED_CLIE. It is kept apart from lblCedula, which may show the
    ''' responsible person's ID instead, and printing reads it.
    ''' </summary>
    Dim xCedCl As String

    Sub BusDetallePagos()
        DataGridView1.Focus()
        Dim cellActiva As DataGridViewCell = DataGridView1.CurrentCell
        Dim registro As Integer

        ' Clearing the grid first means running the search again does not duplicate rows.
        DataGridView1.Rows.Clear()

        Dim Ced_cl As String = Nothing
        Dim FechaAjusDolar As Date
        Dim PorID As Integer
        Dim MontoAuxSaldo, TComprobante As Double, LocalCurrency As String, Divi As String = Nothing
        LocalCurrency = vbNullString

        Try
            'Datos de Cliente - Cedula, Codigo, Nombre 
            Dim Rs As Recordset = ConexionesBD.Rs
            ' Single quotes are doubled so a quote inside the ID still gives valid SQL.
            Rs.Open("Select Ced_Resp, CED_clie, TIPO_CLIE, NOMB_CLIE, APEL_CLIE, NOMB_RESP, TELE_HAB, CODIGO FROM DATOCLIE Where CED_clie = '" & Replace(lblCedula.Text, "'", "''") & "'", Cn)
            If Not Rs.EOF Then
                Ced_cl = Rs.Fields("CED_CLIE").Value
                ' For type "J" the labels show the responsible person's ID and name. For "N" they
                ' show the client's own. Any other type leaves the ID and name labels as they
                ' were.
                If Rs.Fields("TIPO_CLIE").Value = "J" Then
                    lblCedula.Text = Rs.Fields("Ced_Resp").Value
                    lblNombre.Text = Rs.Fields("NOMB_RESP").Value
                ElseIf Rs.Fields("TIPO_CLIE").Value = "N" Then
                    lblCedula.Text = Rs.Fields("Ced_CLIE").Value
                    lblNombre.Text = Rs.Fields("NOMB_CLIE").Value & " " & Rs.Fields("APEL_CLIE").Value
                End If
                lblTelefonos.Text = Rs.Fields("TELE_HAB").Value
                If Not IsDBNull(Rs.Fields("CODIGO").Value) Then
                    lblCodClie.Text = Rs.Fields("CODIGO").Value
                Else
                    lblCodClie.Text = Nothing
                End If
                xCedCl = Rs.Fields("Ced_CLIE").Value
            End If
            Rs.Close()
            Rs = Nothing
            'Cargo datos de la venta u orden - Cabezera
            Dim Rc As Recordset = ConexionesBD.Rs
            ' Tpo_Vta picks the table pair: "VD" reads SUFAC and SUFAC_1, "OT" reads SUORD and
            ' SUORD_1.
            If Tpo_Vta = "VD" Then Rc.Open("Select *FROM SUFAC Where NRO_FAC = '" & Replace(lblDocumento.Text, "'", "''") & "'", Cn)
            If Tpo_Vta = "OT" Then Rc.Open("Select *FROM SUORD Where NRO_ORDEN = '" & Replace(lblDocumento.Text, "'", "''") & "'", Cn)
            If Not Rc.EOF Then
                lblMonto.Text = FormatNumber(Rc.Fields("MON_VEN").Value, 2)
                lblImpuesto.Text = FormatNumber(Rc.Fields("IMPUESTO").Value, 2)
                lblDescuento.Text = FormatNumber(Rc.Fields("DES_VEN").Value, 2)
            End If
            Rc.Close()
            Rc = Nothing
            'Cargo datos de la venta u orden - Detalle
            Dim Rd As Recordset = ConexionesBD.Rs
            If Tpo_Vta = "VD" Then Rd.Open("Select *FROM SUFAC_1 Where NRO_FAC = '" & Replace(lblDocumento.Text, "'", "''") & "'", Cn)
            If Tpo_Vta = "OT" Then Rd.Open("Select *FROM SUORD_1 Where NRO_ORDEN = '" & Replace(lblDocumento.Text, "'", "''") & "'", Cn)
            ' Only the first detail row supplies the currency code and exchange rate for the whole
            ' document.
            If Not Rd.EOF Then
                If Not IsDBNull(Rd.Fields("TIPO_DIVI").Value) Then Divi = Rd.Fields("TIPO_DIVI").Value
                If Not IsDBNull(Rd.Fields("TASA_CAMB").Value) Then TComprobante = Rd.Fields("TASA_CAMB").Value
            End If
            Rd.Close()
            Rd = Nothing
            'Cargo nombre de la moneda local
            Dim Rj As Recordset = ConexionesBD.Rs
            ' MONEDA_LOCAL for the document's currency decides which conversion branch is used
            ' below. If no currency row is found, LocalCurrency stays vbNullString.
            Rj.Open("SELECT *FROM SUMON WHERE CODIGO = '" & Replace(Divi, "'", "''") & "'")
            If Not Rj.EOF Then
                If Not IsDBNull(Rj.Fields("MONEDA_LOCAL").Value) Then LocalCurrency = Rj.Fields("MONEDA_LOCAL").Value
            End If
            Rj.Close()
            Rj = Nothing
            'Cargo los datos de la forma de cancelacion
            Dim Re As Recordset = ConexionesBD.Rs
            Dim RcTasas As Recordset
            Dim RcTasas2 As Recordset
            ' Only payments with NRO_PAGO above zero are listed and summed.
            Re.Open("Select *FROM PAGOS Where NRO_DOCU = '" & Replace(lblDocumento.Text, "'", "''") & "' and NRO_PAGO > '" & 0 & "'", Cn)

            ' Each payment also overwrites the shared Tpo_Vta with its TIPO_VENTA when present. So
            ' printing uses the value from the last payment that has one.
            Do While Not Re.EOF

                registro = DataGridView1.Rows.Add(1)
                If Not IsDBNull(Re.Fields("NRO_PAGO").Value) Then
                    DataGridView1.Rows(registro).Cells(0).Value = Re.Fields("NRO_PAGO").Value
                End If
                If Not IsDBNull(Re.Fields("MON_PAGO").Value) Then
                    DataGridView1.Rows(registro).Cells(1).Value = FormatNumber(Re.Fields("MON_PAGO").Value, 2)
                End If
                If Not IsDBNull(Re.Fields("LITERAL").Value) Then
                    DataGridView1.Rows(registro).Cells(2).Value = Re.Fields("LITERAL").Value
                End If

                If Not IsDBNull(Re.Fields("FEC_PAGO").Value) Then
                    DataGridView1.Rows(registro).Cells(3).Value = FormatDateTime(Re.Fields("FEC_PAGO").Value, DateFormat.ShortDate)
                End If
                If Not IsDBNull(Re.Fields("NOTA_CONS").Value) Then
                    DataGridView1.Rows(registro).Cells(4).Value = Re.Fields("NOTA_CONS").Value
                End If
                'Capturo el tipo de venta que se va a imprimir
                If Not IsDBNull(Re.Fields("TIPO_VENTA").Value) Then Tpo_Vta = Re.Fields("TIPO_VENTA").Value
                'Conversion de moneda para la impresion del reporte------------------------
                If Not IsDBNull(Re.Fields("FEC_PAGO").Value) Then
                    ' A payment with no date is converted with today's rate.
                    FechaAjusDolar = FormatDateTime(Re.Fields("FEC_PAGO").Value, DateFormat.ShortDate)
                Else
                    FechaAjusDolar = Today
                End If
                PorID = Re.Fields("NRO_PAGO").Value
                ' Resetting to zero drops the rate read from the detail row. Each payment is
                ' converted only with a rate from TASACAM, and zero marks "not found yet".
                TComprobante = 0.0#
                RcTasas = ConexionesBD.Rc
                ' When several rates share the same date, order by ID desc takes the one with the
                ' highest ID.
                RcTasas.Open("Select FEC_CAMBIO, DIVISOR, ID from TASACAM Where FEC_CAMBIO = '" & FechaAjusDolar & "' order by ID desc", Cn)
                If Not RcTasas.EOF Then
                    TComprobante = RcTasas.Fields("Divisor").Value
                End If
                RcTasas.Close()
                RcTasas = Nothing
                'Capturar tasa si es el ultimo registro
                If TComprobante = 0 Then
                    RcTasas2 = ConexionesBD.Rc
                    ' This fallback runs only if the exact date had no rate. It takes the
                    ' highest-ID rate among all earlier dates. If none exists, TComprobante stays
                    ' 0.
                    RcTasas2.Open("Select FEC_CAMBIO, DIVISOR, ID from TASACAM Where FEC_CAMBIO < '" & FechaAjusDolar & "' order by ID desc", Cn)
                    If Not RcTasas2.EOF Then
                        TComprobante = RcTasas2.Fields("Divisor").Value
                    End If
                    RcTasas2.Close()
                    RcTasas2 = Nothing
                End If
                'Calcular ingreso dependiendo del tipo de cambio
                If LocalCurrency = "x" Then 'Moneda local
                    ' Code "4" payments are multiplied by the rate, and all others are added
                    ' unchanged. Example: MON_PAGO 10 at rate 36 adds 360.
                    If Re.Fields("COD_PAGO").Value = "4" Then
                        MontoAuxSaldo = MontoAuxSaldo + Re.Fields("MON_PAGO").Value * TComprobante
                    ElseIf Not Re.Fields("COD_PAGO").Value = "4" Then
                        MontoAuxSaldo = MontoAuxSaldo + Re.Fields("MON_PAGO").Value
                    End If
                ElseIf LocalCurrency = Nothing Then  'Moneda extranjera
                    ' With no MONEDA_LOCAL, the roles swap: code "4" is added unchanged, and
                    ' others are divided by the rate. Example: 360 at rate 36 adds 10.
                    If Re.Fields("COD_PAGO").Value = "4" Then
                        MontoAuxSaldo = MontoAuxSaldo + Re.Fields("MON_PAGO").Value
                    ElseIf Not Re.Fields("COD_PAGO").Value = "4" Then
                        MontoAuxSaldo = MontoAuxSaldo + Re.Fields("MON_PAGO").Value / TComprobante
                    End If
                End If
                '--------------------------------------------------------------------------
                lbltems.Text = Convert.ToDouble(lbltems.Text) + 1
                Re.MoveNext()
            Loop
            Re.Close()
            Re = Nothing
            ' The balance is the header amount minus the converted total. Example: amount 1000.00
            ' with 400 paid shows 600.00.
            lblSaldo.Text = FormatNumber(Convert.ToDouble(lblMonto.Text) - (MontoAuxSaldo), 2)
        Catch ex As Exception
            ' Any failure stops the remaining steps and only shows the error text. Labels and grid
            ' rows filled so far stay on screen.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Unchecking the radio button raises CheckedChanged if it was checked, which runs the search
    ''' once more before the form closes.
    ''' </summary>
    Private Sub frmDetallePagos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            RadioButton1.Checked = False
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The connection must be opened here, before any query in BusDetallePagos runs.
    ''' </summary>
    Private Sub frmDetallePagos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Label8.Text = "Total | Impuesto " & IVA
    End Sub

    ''' <summary>
    ''' Runs the full search on every change, whether the button becomes checked or unchecked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        BusDetallePagos()
    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The report gets the client's own ID from xCedCl rather than lblCedula, together with the
    ''' current Tpo_Vta, which the last search may have changed.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        Dim obj As rpDetallePagos = My.Forms.rpDetallePagos
        obj.txtCodSuc.Text = innCod_Suc
        obj.txtCedula.Text = xCedCl
        obj.txtOrden.Text = lblDocumento.Text
        obj.txtTpoVta.Text = Tpo_Vta
        obj.ShowDialog()
        obj = Nothing
    End Sub

End Class
