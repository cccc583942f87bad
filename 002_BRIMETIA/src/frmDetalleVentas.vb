' Shows the detail of one sales document and reprints it: an order ("OT"), an invoice ("VD") or a
' credit note ("NC"), chosen by Globalvariables.Tpo_Vta. BusVenta runs when RadioButton1 changes.
' It reads the client, the document lines and the header through parameterized ADODB commands
' built by CrearComando, then fills the grid and labels. It also leaves totals, document numbers,
' flags and IGTF payment sums in form fields. The three print buttons read those fields, so they
' only carry data after BusVenta has run, and each first checks the user's reprint permission in
' ACCESO. Invoices go to a report form or, when Tpo_Imp is "F", to a fiscal printer through the
' Tfhka library.
Imports ADODB
Imports TfhkaNet.IF.VE
Public Class frmDetalleVentas
    ''' <summary>
    ''' Fiscal printer driver used only by the "F" branch of btImprimirFac_Click, where the port is
    ''' opened and closed again on every print.
    ''' </summary>
    Dim Impresora As New TfhkaNet.IF.VE.Tfhka

    ' Variable para las respuestas comunes de la Impresora
    Dim Respuesta As Boolean

    ' Preparar el reporte
    Dim Reporte As TfhkaNet.IF.VE.ReportData
    Dim ReporteArray As TfhkaNet.IF.VE.ReportData()
    Dim cadena As TfhkaNet.IF.VE.ReportData()
    Dim ReporteS1 As TfhkaNet.IF.VE.S1PrinterData
    Dim ReporteS2 As TfhkaNet.IF.VE.S2PrinterData
    Dim ReporteS3 As TfhkaNet.IF.VE.S3PrinterData
    Dim ReporteS4 As TfhkaNet.IF.VE.S4PrinterData
    Dim ReporteS5 As TfhkaNet.IF.VE.S5PrinterData
    Dim ReporteS8E As TfhkaNet.IF.VE.S8EPrinterData
    Dim ReporteS8P As TfhkaNet.IF.VE.S8PPrinterData
    ' Variables de Datos
    Dim StatusError As TfhkaNet.IF.PrinterStatus
    Dim ModeloPais As TfhkaNet.IF.SVPrinterData
    Dim localizador As String
    ''' <summary>
    ''' Running sums built line by line in BusVenta and printed as report totals. xExent and xGrava
    ''' both take gross minus discount, split by whether the line's tax rate is zero.
    ''' </summary>
    Dim xDscto, xExent, xGrava, xImpue, xTotal As Double
    ''' <summary>
    ''' xCedCl is the header CEDULA, xFecDo the document date (FEC_FACT for OT, FEC_FAC for VD) and
    ''' Bus_Ent the header's employee code; all three are passed to the reports.
    ''' </summary>
    Dim xCedCl, xFecDo, Bus_Ent As String
    ''' <summary>
    ''' Currency code of the last line read, passed to every report as txtCodMoneda.
    ''' </summary>
    Dim xPrintCodDisa As String

    ''' <summary>
    ''' True when the document has an invoice. It is always True for VD, and for OT only when
    ''' NRO_FACT &gt; 0; btImprimirFac_Click needs it to print an OT invoice.
    ''' </summary>
    Dim xValFac As Boolean = False
    ''' <summary>
    ''' Set only for credit notes: "A" when ABONO is "X", otherwise "F". If it stays Nothing,
    ''' btImprimirNcr_Click refuses to print.
    ''' </summary>
    Dim xValNcr As String = Nothing

    '20-10-2021
    Dim Opc_Mot As String   'Para la motivo de la nota de credito

    ''' <summary>
    ''' Number sent to the fiscal printer: the header CONTROL in "F" mode, otherwise the invoice
    ''' number (NRO_FAC for VD, NRO_FACT for OT); 0 when null.
    ''' </summary>
    Dim xCopiFac As Integer

    ''' <summary>
    ''' Taken from CON_PAGO for orders only, with 0 when null; a value of 1 makes the invoice button
    ''' print the delivery-note report instead.
    ''' </summary>
    Dim xTpoDocumento As Long = 0 '0 = contado 1 = credito

    ''' <summary>
    ''' IGTF payment sums filled in BusVenta: mDivHis adds Mon_Pago times the rate and is rounded to
    ''' 2 decimals after each add, while mBsHis adds Mon_Pago unchanged.
    ''' </summary>
    Private mDivHis As Double                   '20-10-2021
    Private mBsHis As Double                   '20-10-2021

    ''' <summary>
    ''' Source document of a credit note: its number and type from SUNOC, and its date from VENHIS;
    ''' all three go to the rpNotaCreOT report.
    ''' </summary>
    Dim xVarDocu, xVarTDoc, xVarFDoc As String
    ''' <summary>
    ''' MONEDA_LOCAL flag of the last line's currency; when it is "x", the print handlers multiply
    ''' the IGTF amount and the paid sum by the rate in lbltasa.
    ''' </summary>
    Dim xMonedaLocal As String

    'Crea un comando con parametros para la consulta
    Private Function CrearComando(ByVal sql As String, ByVal ParamArray valores() As String) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = ConexionesBD.Cn
        cmd.CommandText = sql
        For Each valor As String In valores
            ' Nothing becomes an empty string, so a missing label or field value is still bound as
            ' a parameter.
            Dim texto As String = If(valor, "")
            ' The size is the text length but never below 1, e.g. "ABC" gives size 3 and "" gives
            ' size 1.
            cmd.Parameters.Append(cmd.CreateParameter(, DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, Math.Max(1, texto.Length), texto))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Loads the document named by lblDocumento.Text into the grid and labels, and fills the form
    ''' fields the print buttons read. It expects lblCliente.Text to hold the bare client id and
    ''' lbltems.Text to hold a number.
    ''' </summary>
    Public Sub BusVenta()
        Dim iFila As Integer
        Dim CedCliente As String
        Dim d As String = Nothing
        Dim MonSimb As String = Nothing
        Dim MonCod As String = Nothing
        Dim TasaCambio As Double = 0

        DataGridView1.Focus()
        Dim col As DataGridViewCell = DataGridView1.CurrentCell
        ' The grid is emptied before the lines are read, so each call shows only the current
        ' document's lines.
        DataGridView1.Rows.Clear()

        Try


            With ConexionesBD.Rs
                ' The client label is overwritten with id and name. Type "J" shows the responsible
                ' person, type "N" the client's own id, name and surname, and any other type
                ' leaves the label as it was.
                .Open(CrearComando("Select Ced_Resp, CED_clie, TIPO_CLIE, NOMB_CLIE, APEL_CLIE, NOMB_RESP, TELE_HAB, CODIGO FROM DATOCLIE Where CED_clie = ?", lblCliente.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    CedCliente = .Fields!CED_CLIE.Value
                    If .Fields!TIPO_CLIE.Value = "J" Then
                        lblCliente.Text = .Fields!Ced_Resp.Value & " - " & .Fields!NOMB_RESP.Value
                    ElseIf .Fields!TIPO_CLIE.Value = "N" Then
                        lblCliente.Text = .Fields!Ced_CLIE.Value & " - " & .Fields!NOMB_CLIE.Value & " " & .Fields!APEL_CLIE.Value                 'Se pressenta el nombre el cliente
                    End If
                    If Not IsDBNull(.Fields!CODIGO.Value) Then
                        lblCodClie.Text = .Fields!CODIGO.Value         'Se pressenta el codigo
                    Else
                        lblCodClie.Text = Nothing
                    End If
                End If
                .Close()
            End With
            'Detallado de Ventas
            With ConexionesBD.Rs
                ' Only the query matching Tpo_Vta opens; the three detail tables are keyed by
                ' order, invoice and note number.
                If Globalvariables.Tpo_Vta = "OT" Then      'Ingresa si cumple la condicion
                    .Open(CrearComando("Select *FROM SUORD_1 Where NRO_ORDEN = ?", lblDocumento.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                End If
                If Globalvariables.Tpo_Vta = "VD" Then      'Ingresa si cumple la condicion
                    .Open(CrearComando("Select *FROM SUFAC_1 Where NRO_FAC = ?", lblDocumento.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                End If

                If Globalvariables.Tpo_Vta = "NC" Then      'Ingresa si cumple la condicion
                    .Open(CrearComando("Select *FROM SUNOC_1 Where NRO_NOTA = ?", lblDocumento.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                End If

                ' Adds one grid row per detail line and adds each line's amounts into the totals.
                Do While Not .EOF               'Se hara un bucle para mostrar los productos hasta que llegue al final del recordset
                    iFila = DataGridView1.Rows.Add(1)

                    ' A line without a currency code is treated as "VEB".
                    If Not IsDBNull(.Fields!TIPO_DIVI.Value) Then
                        MonCod = .Fields!TIPO_DIVI.Value
                    Else
                        MonCod = "VEB"
                    End If

                    ' Only the last line's rate survives the loop; it is what lbltasa shows
                    ' afterwards.
                    If Not IsDBNull(.Fields!TASA_CAMB.Value) Then
                        TasaCambio = .Fields!TASA_CAMB.Value
                    Else
                        TasaCambio = 0
                    End If

                    ' When COD_ARTI is null, d keeps the previous line's code for the NC product
                    ' lookup below.
                    If Not IsDBNull(.Fields!COD_ARTI.Value) Then
                        d = .Fields!COD_ARTI.Value
                    End If


                    ' Uses the separate recordset Rx because Rs is still open on the detail lines.
                    With ConexionesBD.Rx
                        .Open(CrearComando("SELECT CODIGO, SIMBOLO, MONEDA_LOCAL FROM SUMON WHERE CODIGO = ?", MonCod), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        If Not .EOF Then
                            If Not IsDBNull(.Fields!SIMBOLO.Value) Then
                                MonSimb = .Fields!SIMBOLO.Value
                            Else
                                MonSimb = Nothing
                            End If
                            If Not IsDBNull(.Fields!MONEDA_LOCAL.Value) Then
                                xMonedaLocal = .Fields!MONEDA_LOCAL.Value
                            Else
                                xMonedaLocal = Nothing
                            End If
                        Else
                            MonSimb = Nothing
                            xMonedaLocal = Nothing
                        End If
                        .Close()
                    End With

                    DataGridView1.Rows(iFila).Cells(0).Value = .Fields!COD_ARTI.Value
                    ' Only OT and VD lines carry a description; for NC it is looked up in PRODUCTO
                    ' further down.
                    If Globalvariables.Tpo_Vta = "VD" Or Globalvariables.Tpo_Vta = "OT" Then
                        DataGridView1.Rows(iFila).Cells(1).Value = .Fields!DES_ARTI.Value
                    End If

                    DataGridView1.Rows(iFila).Cells(2).Value = .Fields!CAN_ARTI.Value
                    ' Column 3 shows PVP_ARTI for orders and PRE_ARTI for invoices and credit
                    ' notes.
                    If Globalvariables.Tpo_Vta = "OT" Then
                        DataGridView1.Rows(iFila).Cells(3).Value = MonSimb + FormatNumber(.Fields!PVP_ARTI.Value, 2)
                    End If
                    If Globalvariables.Tpo_Vta = "VD" Or Globalvariables.Tpo_Vta = "NC" Then
                        DataGridView1.Rows(iFila).Cells(3).Value = MonSimb + FormatNumber(.Fields!PRE_ARTI.Value, 2)                 'Mostrara el precio neto del producto.
                    End If

                    DataGridView1.Rows(iFila).Cells(4).Value = MonSimb + FormatNumber(.Fields!PVP_BRUTO.Value, 2)
                    DataGridView1.Rows(iFila).Cells(5).Value = .Fields!P_DESC.Value & "%"
                    DataGridView1.Rows(iFila).Cells(6).Value = MonSimb + FormatNumber(.Fields!B_DESC.Value, 2)
                    DataGridView1.Rows(iFila).Cells(7).Value = .Fields!P_IMPUESTO.Value & "%"
                    DataGridView1.Rows(iFila).Cells(8).Value = MonSimb + FormatNumber(.Fields!B_IMPUESTO.Value, 2)
                    DataGridView1.Rows(iFila).Cells(9).Value = MonSimb + FormatNumber(.Fields!PVP_NETO.Value, 2)

                    If Globalvariables.Tpo_Vta = "NC" Then
                        ConexionesBD.Rx.Open(CrearComando("SELECT COD_ARTI, DES_ARTI FROM PRODUCTO WHERE COD_ARTI = ?", d), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)

                        If Not ConexionesBD.Rx.EOF Then
                            DataGridView1.Rows(iFila).Cells(1).Value = ConexionesBD.Rx.Fields!DES_ARTI.Value
                        End If

                        ConexionesBD.Rx.Close()
                    End If

                    ' Adds to whatever number the label already holds, e.g. "0" plus quantities 2
                    ' and 3 ends at 5.
                    lbltems.Text = Convert.ToDouble(lbltems.Text) + .Fields!CAN_ARTI.Value    'Mostrara la cantidad de items suma de la cantidad de productos
                    xPrintCodDisa = MonCod
                    xDscto += .Fields!B_DESC.Value
                    ' Example: PVP_BRUTO 100, B_DESC 10. With tax rate 16 the line adds 90 to
                    ' xGrava; with rate 0 it adds 90 to xExent. In both cases B_IMPUESTO goes to
                    ' xImpue and PVP_NETO to xTotal.
                    If .Fields!P_IMPUESTO.Value = 0 Then
                        xExent += .Fields!PVP_BRUTO.Value - .Fields!B_DESC.Value
                    End If
                    If Not .Fields!P_IMPUESTO.Value = 0 Then
                        xGrava += .Fields!PVP_BRUTO.Value - .Fields!B_DESC.Value
                    End If
                    xImpue += .Fields!B_IMPUESTO.Value
                    xTotal += .Fields!PVP_NETO.Value
                    .MoveNext()
                Loop
                .Close()
            End With
            ' Header of the same document, from the table matching Tpo_Vta.
            With ConexionesBD.Rs
                If Globalvariables.Tpo_Vta = "OT" Then      'Ingresa si cumple la condicion
                    .Open(CrearComando("Select *FROM SUORD Where NRO_ORDEN = ?", lblDocumento.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                End If
                If Globalvariables.Tpo_Vta = "VD" Then      'Ingresa si cumple la condicion
                    .Open(CrearComando("Select *FROM SUFAC Where NRO_FAC = ?", lblDocumento.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                End If

                If Globalvariables.Tpo_Vta = "NC" Then      'Ingresa si cumple la condicion
                    .Open(CrearComando("Select *FROM SUNOC Where NRO_NOTA = ?", lblDocumento.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                End If

                ' All header amounts are prefixed with MonSimb, the currency symbol of the last
                ' line read.
                If Not .EOF Then
                    If Globalvariables.Tpo_Vta = "OT" Or Globalvariables.Tpo_Vta = "VD" Then    'Muestra los saldos si mejor la condicion
                        lblMonto.Text = MonSimb + FormatNumber(.Fields!MON_VEN.Value, 2)
                    End If
                    If Globalvariables.Tpo_Vta = "NC" Then
                        lblMonto.Text = MonSimb + FormatNumber(.Fields!MON_CRED.Value, 2)
                    End If
                    If Globalvariables.Tpo_Vta = "OT" Or Globalvariables.Tpo_Vta = "VD" Then    'Mostrara los montos del total
                        lblImpuesto.Text = MonSimb + FormatNumber(.Fields!IMPUESTO.Value, 2)
                    End If
                    If Globalvariables.Tpo_Vta = "OT" Or Globalvariables.Tpo_Vta = "VD" Then
                        lblDescuento.Text = MonSimb + FormatNumber(.Fields!DES_VEN.Value, 2)
                    End If
                    If Globalvariables.Tpo_Vta = "OT" Then
                        lblSaldo.Text = MonSimb + FormatNumber(.Fields!SALDO.Value, 2)
                    End If

                    If Globalvariables.Tpo_Vta = "NC" Then
                        lblImpuesto.Text = MonSimb + FormatNumber(.Fields!MON_DISP.Value, 2)
                    End If

                    If Not IsDBNull(.Fields!COD_EMP.Value) Then
                        lblCodEmp.Text = .Fields!COD_EMP.Value
                    End If

                    If Globalvariables.Tpo_Vta = "OT" Then
                        If Not IsDBNull(.Fields!COD_EMP2.Value) Then
                            lblCodEmp2.Text = .Fields!COD_EMP2.Value
                        End If
                    End If

                    If Not IsDBNull(.Fields!COD_OPT.Value) Then
                        lblCodOpt.Text = .Fields!COD_OPT.Value
                    End If

                    ' For a credit note, the source document's date comes from the first VENHIS
                    ' row with that NRO_DOC whose TRANSAC is not 251.
                    If Globalvariables.Tpo_Vta = "NC" Then
                        xVarDocu = .Fields!NRO_DOC.Value
                        xVarTDoc = .Fields!TIPODOC.Value

                        With ConexionesBD.Rc    'Conexión al recursoset
                            .Open(CrearComando("SELECT *FROM VENHIS WHERE TRANSAC <> 251 AND NRO_DOC = ?", xVarDocu), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            If Not .EOF Then        'Consulta si el recurso set tiene algo
                                xVarFDoc = .Fields!FEC_FAC.Value
                            End If
                            .Close()
                        End With

                        lblDatosFactura.Text = xVarDocu
                    End If

                    ' Chooses the number the fiscal printer command uses; in "N" mode credit notes
                    ' leave xCopiFac unchanged.
                    If Globalvariables.Tpo_Imp = "F" Then
                        If Not IsDBNull(.Fields!CONTROL.Value) Then
                            xCopiFac = .Fields!CONTROL.Value
                        Else
                            xCopiFac = 0
                        End If
                    ElseIf Globalvariables.Tpo_Imp = "N" Then
                        If Globalvariables.Tpo_Vta = "VD" Then
                            If Not IsDBNull(.Fields!NRO_FAC.Value) Then
                                xCopiFac = .Fields!NRO_FAC.Value
                            Else
                                xCopiFac = 0
                            End If
                        End If

                        If Globalvariables.Tpo_Vta = "OT" Then
                            If Not IsDBNull(.Fields!NRO_FACT.Value) Then
                                xCopiFac = .Fields!NRO_FACT.Value
                            Else
                                xCopiFac = 0
                            End If
                        End If
                    End If
                    xCedCl = .Fields!CEDULA.Value

                    If Globalvariables.Tpo_Vta = "OT" Then
                        If Not IsDBNull(.Fields!FEC_FACT.Value) Then
                            xFecDo = .Fields!FEC_FACT.Value
                        End If
                    End If

                    If Globalvariables.Tpo_Vta = "VD" Then
                        If Not IsDBNull(.Fields!FEC_FAC.Value) Then
                            xFecDo = .Fields!FEC_FAC.Value
                        End If
                    End If


                    If Not IsDBNull(.Fields!COD_EMP.Value) Then
                        Bus_Ent = .Fields!COD_EMP.Value
                    End If

                    ' VD always counts as invoiced. OT counts as invoiced only when NRO_FACT > 0,
                    ' and a null NRO_FACT also hides the invoice caption and label.
                    If Globalvariables.Tpo_Vta = "VD" Then
                        xValFac = True
                        lblDatosFactura.Text = .Fields!NRO_FAC.Value & " | " & .Fields!CONTROL.Value & " | " & .Fields!FEC_FAC.Value
                    ElseIf Globalvariables.Tpo_Vta = "OT" Then
                        If Not IsDBNull(.Fields!CON_PAGO.Value) Then
                            xTpoDocumento = .Fields!CON_PAGO.Value
                        ElseIf IsDBNull(.Fields!CON_PAGO.Value) Then
                            xTpoDocumento = 0
                        End If

                        If Not IsDBNull(.Fields!NRO_FACT.Value) Then
                            lblDatosFactura.Text = .Fields!NRO_FACT.Value & " | " & .Fields!CONTROL.Value & " | " & .Fields!FEC_FACT.Value
                            If .Fields!NRO_FACT.Value > 0 Then
                                xValFac = True
                            Else
                                xValFac = False
                            End If
                        Else
                            xValFac = False
                            lblDatosFactura.Visible = False
                            Label11.Visible = False
                        End If
                    End If


                    ' Keeps the motive for the NC reports and sets xValNcr, which picks the
                    ' credit-note report.
                    If Globalvariables.Tpo_Vta = "NC" Then
                        Opc_Mot = .Fields!COD_MOTIVO.Value
                        If Not IsDBNull(.Fields!ABONO.Value) Then
                            If .Fields!ABONO.Value = "X" Then
                                xValNcr = "A"
                            Else
                                xValNcr = "F"
                            End If
                        End If
                    End If
                End If
                .Close()
            End With
            lbltasa.Text = CType(TasaCambio, Double)
            'Nombre del vendedor
            ConexionesBD.Rs.Open(CrearComando("SELECT *FROM EMPL WHERE COD_EMP = ?", lblCodEmp.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not ConexionesBD.Rs.EOF Then
                lblCodEmp.Text = lblCodEmp.Text + " " & ConexionesBD.Rs.Fields!NOMBRE.Value
            End If
            ConexionesBD.Rs.Close()
            'Nombre del Vendedor 2
            ConexionesBD.Rs.Open(CrearComando("SELECT *FROM EMPL WHERE COD_EMP = ?", lblCodEmp2.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not ConexionesBD.Rs.EOF Then
                lblCodEmp2.Text = lblCodEmp2.Text + " " & ConexionesBD.Rs.Fields!NOMBRE.Value
            End If
            ConexionesBD.Rs.Close()
            'Nombre del Optometrista
            ConexionesBD.Rs.Open(CrearComando("SELECT *FROM EMPL WHERE COD_EMP = ?", lblCodOpt.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not ConexionesBD.Rs.EOF Then
                lblCodOpt.Text = lblCodOpt.Text + " " & ConexionesBD.Rs.Fields!NOMBRE.Value
            End If
            ConexionesBD.Rs.Close()

            'INICIO SECCION: DATOS PARA EL PAGO IGTF
            If Globalvariables.sIGTF = "x" Then
                With ConexionesBD.Rs
                    If Globalvariables.Tpo_Vta = "NC" Then
                        .Open(CrearComando("Select *From PAGOS WHERE COD_PAGO = '4' and TIPO_VENTA = ? and NRO_DOCU  = ? and FEC_PAGO >= '28/03/2022'", xVarTDoc, xVarDocu), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    Else
                        .Open(CrearComando("Select *From PAGOS WHERE COD_PAGO = '4' and TIPO_VENTA = ? and NRO_DOCU  = ? and FEC_PAGO >= '28/03/2022'", Globalvariables.Tpo_Vta, lblDocumento.Text), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    End If

                    Do While Not .EOF
                        mDivHis += .Fields!Mon_Pago.Value * TasaCambio
                        mBsHis += .Fields!Mon_Pago.Value
                        mDivHis = CType(FormatNumber(mDivHis, 2), Double)

                        .MoveNext()
                    Loop
                    .Close()
                End With
            End If
            'TERMINO SECCION


            If Globalvariables.Tpo_Vta = "NC" Then
                Label10.Visible = False
                Label14.Visible = False
                Label12.Visible = False
                lblDescuento.Visible = False
                lbltems.Visible = False
                lblSaldo.Visible = False

                Label9.Text = "Total | Crédito"
                Label8.Text = "Total | Disponible"
            End If

        Catch ex As Exception
            ' Whichever shared recordsets are still open are closed, so the next Open on them does
            ' not fail because they are already open.
            MessageBox.Show(Err.Description)
            If ConexionesBD.Rs.State = ObjectStateEnum.adStateOpen Then ConexionesBD.Rs.Close()
            If ConexionesBD.Rx.State = ObjectStateEnum.adStateOpen Then ConexionesBD.Rx.Close()
            If ConexionesBD.Rc.State = ObjectStateEnum.adStateOpen Then ConexionesBD.Rc.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Escape does the same as the exit button.
    ''' </summary>
    Private Sub frmDetalleVentas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            RadioButton1.Checked = False   'Evento btnsalir
            Me.Close()
        End If
    End Sub
    Private Sub frmDetalleVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opens the shared ADO objects that every query in this form uses.
        ConectADO()     'Llama la conexión de los datos
        ' The invoice caption depends on the print mode, matching the fields BusVenta puts into
        ' lblDatosFactura.
        If Globalvariables.Tpo_Imp = "N" Then
            Label11.Text = "Factura | Control | Fecha"
        End If
        If Globalvariables.Tpo_Imp = "F" Then
            Label11.Text = "Ref | Factura | Fecha"
        End If

        Label8.Text = "Total | Impuesto " & Globalvariables.IVA
    End Sub
    'Esta  cargando los datos  al darle click en la opcion -Historial de Ventas-
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Runs on every change of Checked, including when the exit paths set it to False.
        BusVenta()
    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        RadioButton1.Checked = False   'Evento btnsalir
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reprints the invoice when the user's REIMORD permission is "O". It chooses the delivery-note
    ''' report for credit orders, the OT invoice report in "N" mode, or the fiscal printer in "F"
    ''' mode.
    ''' </summary>
    Private Sub btImprimirFac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimirFac.Click
        Dim mReImpresion As String = Nothing

        '20-10-2021
        Dim mIGTF As Double
        Dim mIGTFDolar As Double
        Dim xImpuestoIGTF As Double
        ' Starts from the raw paid sum found by BusVenta and is scaled by the rate below for
        ' local-currency documents.
        Dim xBsPago As Double = mBsHis

        With ConexionesBD.Rs
            ' Reprint permission comes from the user's ACCESO row; a missing row leaves
            ' mReImpresion as Nothing and access is refused.
            .Open(CrearComando("Select *From ACCESO Where Usuario = ?", Globalvariables.innCod_Usu), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not .EOF Then
                mReImpresion = .Fields!REIMORD.Value
            End If
            .Close()
        End With

        If mReImpresion = "O" Then
            'ADDENDUM: NO FORMA PARTE DEL PLAN DE DESARROLLO, BAJO EL REQUERIMIENTO DE LA GERENTE
            If Globalvariables.sIGTF = "x" Then
                ' The IGTF rate is read from the first IVA row; with no row it stays 0 and both
                ' IGTF amounts come out 0.
                With ConexionesBD.Rs
                    .Open("Select *From IVA", ConexionesBD.Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    If Not .EOF Then
                        xImpuestoIGTF = CType(.Fields!IMP_IGTF.Value, Double)
                    End If
                    .Close()
                End With
                ' Example: mDivHis 50 at rate 3 gives mIGTF 1.5, and mBsHis 10 gives mIGTFDolar
                ' 0.3; both are rounded to 2 decimals.
                If mDivHis <> 0 Then
                    mIGTF = mDivHis * xImpuestoIGTF / 100
                    mIGTFDolar = mBsHis * xImpuestoIGTF / 100
                    mIGTF = CType(FormatNumber(mIGTF, 2), Double)
                    mIGTFDolar = CType(FormatNumber(mIGTFDolar, 2), Double)
                End If
            End If
            '20-10-2021

            If xMonedaLocal = "x" Then
                ' Example: mIGTFDolar 0.3 at rate 5 becomes 1.5, and a paid sum of 10 becomes 50.
                mIGTFDolar = mIGTFDolar * Convert.ToDouble(lbltasa.Text)
                xBsPago = xBsPago * Convert.ToDouble(lbltasa.Text)
            End If

            ' A credit order prints the delivery-note report with today's date instead of the
            ' document date.
            If xTpoDocumento = 1 Then
                Dim rp As rpNotaEntrega = My.Forms.rpNotaEntrega

                rp.txtDscto.Text = FormatNumber(xDscto, 2)
                rp.txtExen.Text = FormatNumber(xExent, 2)
                rp.txtGrab.Text = FormatNumber(xGrava, 2)
                rp.txtImpu.Text = FormatNumber(xImpue, 2)
                rp.txtTotal.Text = FormatNumber(xTotal, 2)

                rp.txtCodSuc.Text = Globalvariables.innCod_Suc
                rp.txtCedula.Text = xCedCl  'COD. DEL CLIENTE
                rp.txtOrden.Text = lblDocumento.Text
                rp.txtTpoVta.Text = Globalvariables.Tpo_Vta
                rp.txtFecPago.Text = Today

                rp.txtEmpleado.Text = Bus_Ent
                rp.txtCodMoneda.Text = xPrintCodDisa
                rp.txtTpo_Imp.Text = "G"
                rp.ShowDialog()
                rp = Nothing
            Else
                If Globalvariables.Tpo_Imp = "N" Then
                    ' In "N" mode only an order with an invoice is printed; VD and uninvoiced
                    ' orders get the message.
                    If Globalvariables.Tpo_Vta = "OT" And xValFac Then
                        Dim rp As rpFactura_SerieOT = My.Forms.rpFactura_SerieOT
                        rp.txtPagoIGTF.Text = FormatNumber(mDivHis, 2)
                        rp.txtPagoIGTFDolar.Text = FormatNumber(xBsPago, 2)
                        rp.txtTasa.Text = Convert.ToDouble(lbltasa.Text)
                        rp.txtDscto.Text = FormatNumber(xDscto, 2)
                        rp.txtExen.Text = FormatNumber(xExent, 2)
                        rp.txtGrab.Text = FormatNumber(xGrava, 2)
                        rp.txtImpu.Text = FormatNumber(xImpue, 2)
                        rp.txtTotal.Text = FormatNumber(xTotal, 2)
                        rp.txtIGTF.Text = FormatNumber(mIGTF, 2)
                        rp.txtIGTFDolar.Text = FormatNumber(mIGTFDolar, 2)
                        rp.txtCodSuc.Text = Globalvariables.innCod_Suc
                        rp.txtCedula.Text = xCedCl  'COD. DEL CLIENTE
                        rp.txtOrden.Text = lblDocumento.Text
                        rp.txtTpoVta.Text = Globalvariables.Tpo_Vta
                        rp.txtFecPago.Text = xFecDo
                        rp.txtEmpleado.Text = Bus_Ent
                        rp.txtCodMoneda.Text = xPrintCodDisa
                        rp.txtTpo_Imp.Text = "G"
                        rp.ShowDialog()
                        rp = Nothing
                    Else
                        MsgBox("Documento sin factura", MsgBoxStyle.Information)
                    End If
                ElseIf Globalvariables.Tpo_Imp = "F" Then
                    Try
                        ' Printer models PF220 and PF300 take no action in this branch.
                        If Globalvariables.CONFIG_IMP = "PF220" Or Globalvariables.CONFIG_IMP = "PF300" Then
                            'Rutina de archivo plano
                        Else
                            ' The port comes from the global settings. CloseFpCtrl is reached
                            ' after any open attempt, also when an exception is raised.
                            Respuesta = Impresora.OpenFpCtrl(Globalvariables.ConexionP)               ' Se inicia la comunicación con la impresora.
                            ' The status check runs only on an open port, and the report command
                            ' only when the printer answers.
                            If Respuesta Then 'Conexión realizada con Exito
                                Respuesta = Impresora.CheckFPrinter()        ' Chequeo de impresora
                                If Respuesta Then
                                    ' Sends xCopiFac twice, each time zero-padded to 7 digits,
                                    ' e.g. 42 gives "RF00000420000042".
                                    Dim cadena As String = "RF" & xCopiFac.ToString("D7") & xCopiFac.ToString("D7")       ' Preparar el reporte
                                    Respuesta = Impresora.SendCmd(cadena)                ' Enviando el reporte final.

                                Else
                                    MsgBox(My.Resources.texto.offline, MsgBoxStyle.Critical)
                                End If
                            Else ' Error intentando establecer la comunicación
                                MsgBox(My.Resources.texto.errorPort, MsgBoxStyle.Critical)
                            End If
                            ' Se cierra la comunicación con la impresora
                            Impresora.CloseFpCtrl()
                        End If

                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical)
                        ' The port is also closed when an exception is raised, so the next print
                        ' can open it again.
                        Impresora.CloseFpCtrl()
                    End Try
                End If
            End If

        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Reprints the payment receipt for orders only, when the user's REIMABO permission is "O".
    ''' </summary>
    Private Sub btImprimirRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimirRec.Click
        Dim mReImpresion As String = Nothing

        With ConexionesBD.Rs
            .Open(CrearComando("Select *From ACCESO Where Usuario = ?", Globalvariables.innCod_Usu), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not .EOF Then
                mReImpresion = .Fields!REIMABO.Value
            End If
            .Close()
        End With

        If mReImpresion = "O" Then
            If Globalvariables.Tpo_Vta = "OT" Then
                Dim rp As rpAbonos = My.Forms.rpAbonos

                rp.txtCodSuc.Text = Globalvariables.innCod_Suc
                rp.txtCedula.Text = xCedCl  'COD. DEL CLIENTE
                rp.txtOrden.Text = lblDocumento.Text
                rp.txtTpoVta.Text = Globalvariables.Tpo_Vta
                rp.txtFecPago.Text = xFecDo
                rp.txtEmpleado.Text = Bus_Ent
                rp.txtCodMoneda.Text = xPrintCodDisa
                rp.ShowDialog()
                rp = Nothing
            Else
                MsgBox("Transacción no aplicable para recibo", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Reprints a credit note when the user's REIMNCR permission is "O". The IGTF amounts are
    ''' worked out first, as in the invoice handler, and xValNcr picks either the payment-note
    ''' report or the invoice-note report.
    ''' </summary>
    Private Sub btImprimirNcr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimirNcr.Click
        Dim mReImpresion As String = Nothing

        Dim mIGTF As Double                   '20-10-2021
        Dim mIGTFDolar As Double              '20-10-2021

        '20-10-2021
        Dim xImpuestoIGTF As Double
        Dim xBsPago As Double = mBsHis


        ' IGTF rate and amounts are computed the same way as in btImprimirFac_Click, from the sums
        ' BusVenta collected for the source document.
        If Globalvariables.sIGTF = "x" Then
            With ConexionesBD.Rs
                .Open("Select *From IVA", ConexionesBD.Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)

                If Not .EOF Then
                    xImpuestoIGTF = CType(.Fields!IMP_IGTF.Value, Double)
                End If
                .Close()
            End With

            If mDivHis <> 0 Then
                mIGTF = mDivHis * xImpuestoIGTF / 100
                mIGTFDolar = mBsHis * xImpuestoIGTF / 100
                mIGTF = CType(FormatNumber(mIGTF, 2), Double)
                mIGTFDolar = CType(FormatNumber(mIGTFDolar, 2), Double)
            End If
        End If

        If xMonedaLocal = "x" Then
            mIGTFDolar = mIGTFDolar * Convert.ToDouble(lbltasa.Text)
            xBsPago = xBsPago * Convert.ToDouble(lbltasa.Text)
        End If


        With ConexionesBD.Rs
            .Open(CrearComando("Select *From ACCESO Where Usuario = ?", Globalvariables.innCod_Usu), , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not .EOF Then
                mReImpresion = .Fields!REIMNCR.Value
            End If
            .Close()
        End With

        If mReImpresion = "O" Then
            ' "A" notes print a short report with note, motive and employee. "F" notes carry the
            ' source document, the rate, the IGTF amounts and the line totals.
            If xValNcr = "A" Then
                Dim rp As rpNcAbonos = My.Forms.rpNcAbonos

                rp.txtCodSuc.Text = Globalvariables.innCod_Suc
                rp.txtCedula.Text = xCedCl  'COD. DEL CLIENTE
                rp.txtNota.Text = lblDocumento.Text
                rp.txtMotivo.Text = Opc_Mot
                rp.txtEmpleado.Text = Bus_Ent
                rp.txtCodMoneda.Text = xPrintCodDisa
                rp.ShowDialog()
                rp = Nothing
            ElseIf xValNcr = "F" Then
                Dim rp As rpNotaCreOT = My.Forms.rpNotaCreOT

                rp.txtPagoIGTF.Text = FormatNumber(mDivHis, 2)                '20-10-2021
                rp.txtPagoIGTFDolar.Text = FormatNumber(xBsPago, 2)           '20-10-2021

                rp.txtCodSuc.Text = Globalvariables.innCod_Suc
                rp.txtTasa.Text = Convert.ToDouble(lbltasa.Text)
                rp.txtCedula.Text = xCedCl  'COD. DEL CLIENTE
                rp.txtEmpleado.Text = Bus_Ent
                rp.txtNota.Text = lblDocumento.Text
                rp.txtDoc.Text = xVarDocu
                rp.txtTpoVta.Text = xVarTDoc
                rp.txtFecPago.Text = xVarFDoc
                rp.txtIGTF.Text = FormatNumber(mIGTF, 2)                        '20-10-2021
                rp.txtIGTFDolar.Text = FormatNumber(mIGTFDolar, 2)              '20-10-2021
                rp.txtCodMoneda.Text = xPrintCodDisa
                rp.txtTpo_Imp.Text = "G"
                rp.txtMotivo.Text = Opc_Mot
                rp.txtDscto.Text = FormatNumber(xDscto, 2)          '20-10-2021
                rp.txtExen.Text = FormatNumber(xExent, 2)           '20-10-2021
                rp.txtGrab.Text = FormatNumber(xGrava, 2)           '20-10-2021
                rp.txtImpu.Text = FormatNumber(xImpue, 2)           '20-10-2021
                rp.txtTotal.Text = FormatNumber(xTotal, 2)          '20-10-2021
                rp.ShowDialog()
                rp = Nothing
            Else
                MsgBox("Transacción no aplicable para nota de crédito", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub
End Class
