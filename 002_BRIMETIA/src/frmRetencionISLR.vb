''' <summary>
''' Issues and prints ISLR withholding vouchers for supplier invoices stored in CTAPAG. Choosing a
''' company loads its next voucher sequence into xComIVA. A provider lookup loads the withholding
''' percentage into xP_Rete. An invoice lookup then loads the invoice's amounts, ID, payment code
''' and any existing voucher, and Calcula fills in the withheld amount when none is stored.
''' GenRetIvaFa numbers the voucher only if the invoice has none, writes it back to CTAPAG and the
''' company counter, logs an audit row and opens the report, so the provider must be looked up
''' before the invoice for the rate to be current.
''' </summary>
Public Class frmRetencionISLR

    ''' <summary>
    ''' Next voucher sequence for the selected company: its stored ULT_ISLR plus one, or 1 when that
    ''' is null; written back to GEMPRESA by GenRetIvaFa.
    ''' </summary>
    Private xComIVA As Integer
    Private xRifGem As String
    Private xDirGem As String
    ''' <summary>
    ''' Withholding percentage of the current provider, read by BusProv and used by Calcula and the
    ''' percentage label.
    ''' </summary>
    Private xP_Rete As Double
    ''' <summary>
    ''' CTAPAG ID of the loaded invoice; 0 means none is loaded and GenRetIvaFa refuses to run.
    ''' </summary>
    Private xIDFact As Integer
    ''' <summary>
    ''' True when the loaded invoice already has a voucher number, so GenRetIvaFa only updates the
    ''' date and reprints.
    ''' </summary>
    Dim xValIVA As Boolean
    ''' <summary>
    ''' Invoice date as read from CTAPAG, compared with the picker to detect an edited date.
    ''' </summary>
    Dim xFecfac As String
    ''' <summary>
    ''' Payment concept code of the loaded invoice, used for the SUPAG lookup and passed to the
    ''' report.
    ''' </summary>
    Private xCodPag As String

    ''' <summary>
    ''' Assigns and saves a voucher when needed, then shows the report for the loaded invoice.
    ''' </summary>
    Public Sub GenRetIvaFa()
        Try
            Dim xMonRete As Double
            Dim xNumRet As String
            Dim xNum As Long
            If xIDFact = 0 Then
                MsgBox("Factura no cargada", MsgBoxStyle.Information)
                Exit Sub
            End If
            If xValIVA = False Then
                ' Takes today's date as yyyyMMdd and keeps its first six characters, the year and
                ' month, as the voucher prefix.
                xNumRet = Today
                xNumRet = Format(Convert.ToDateTime(xNumRet), "yyyyMMdd")
                xNumRet = Mid(xNumRet, 1, 6)

                ' Zero-pads the sequence to eight digits after the prefix, e.g. sequence 42 gives
                ' prefix & "00000042"; a sequence longer than eight digits matches no branch and
                ' leaves the label as it was.
                If Len(Convert.ToString(xComIVA)) = 1 Then
                    lblComprobante.Text = xNumRet & "0000000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 2 Then
                    lblComprobante.Text = xNumRet & "000000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 3 Then
                    lblComprobante.Text = xNumRet & "00000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 4 Then
                    lblComprobante.Text = xNumRet & "0000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 5 Then
                    lblComprobante.Text = xNumRet & "000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 6 Then
                    lblComprobante.Text = xNumRet & "00" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 7 Then
                    lblComprobante.Text = xNumRet & "0" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 8 Then
                    lblComprobante.Text = xNumRet & xComIVA
                End If

                ' The 14-digit voucher text is stored as a number in CTAPAG.ULT_ISLR, with the
                ' withheld amount taken from the label that BusFactura or Calcula filled.
                xNum = Convert.ToInt64(lblComprobante.Text)
                xMonRete = Convert.ToDouble(lblRetenG.Text)
                Cn.Execute("Update CTAPAG Set FECHA_ISLR = '" & FormatDateTime(DateTimePicker1.Value, DateFormat.ShortDate) & "', ULT_ISLR = '" & xNum & "', MONTO_ISLR = '" & xMonRete & "'  Where ID = '" & xIDFact & "'")
                ' Saves the bare sequence, not the full voucher number, as the company counter so
                ' the next company selection continues from it.
                Cn.Execute("Update GEMPRESA Set Ult_ISLR = '" & xComIVA & "' Where Cod_Emp = '" & Globalvariables.xCod_Tit & "'")
                ' The audit amount is taxable plus exempt; tax and total are parsed from the
                ' labels, and quotes are doubled only in the document number.
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','" & "PLANILLA GENERADA" & "','" & "Factura" & "','" & Replace(txtDocumento.Text, "'", "''") & "','" & "" & "','" & lblNroCon.Text & "','" & Convert.ToDouble(lblGrabableG.Text) + Convert.ToDouble(lblExento.Text) & "','" & Convert.ToDouble(lblImpuestoG.Text) & "','" & Convert.ToDouble(lblTotal.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Globalvariables.innCod_Usu & "-" & Globalvariables.innNom_Usu & "')")
            End If

            ' Runs whether or not a number was just assigned; if the picker differs from the
            ' loaded invoice date, the user may store the picker date as FECHA_ISLR.
            If Not CDate(xFecfac) = DateTimePicker1.Value Then
                Dim DialogResult As DialogResult 'Guardamos en una variable el resultado que nos devuelva el MessageBox
                DialogResult = MessageBox.Show("Deseas Actualizar fecha de factura..?", " Actualizando registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If DialogResult = System.Windows.Forms.DialogResult.Yes Then ' Si el usuario selecciona el boton aceptar
                    Cn.Execute("Update CTAPAG Set FECHA_ISLR = '" & FormatDateTime(DateTimePicker1.Value, DateFormat.ShortDate) & "' Where ID = '" & xIDFact & "'")
                End If
            End If

            ' The report receives branch, provider, invoice ID and payment code and is shown
            ' modally.
            With rpPlanillaFacISLR
                .txtCodSuc.Text = Globalvariables.innCod_Suc
                .txtCodProv.Text = txtCodProv.Text
                .txtIdCarga.Text = xIDFact
                .txtCodPago.Text = xCodPag
                .ShowDialog()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to its empty state, refills the company list and reselects the current
    ''' company; used on load, New, exit and when BusFactura finds no valid invoice.
    ''' </summary>
    Public Sub Limpiar()
        StaRecorset()
        Try
            Combo5.Enabled = True
            txtDocumento.Enabled = True
            txtCodProv.Enabled = True
            txtProveedor.Enabled = False
            Combo5.Items.Clear()
            txtCodProv.Text = Nothing
            txtProveedor.Text = Nothing
            txtDocumento.Text = Nothing
            DateTimePicker1.Value = Today
            lblComprobante.Text = Nothing
            ' Clearing the ID blocks GenRetIvaFa until another invoice is loaded.
            xIDFact = 0
            lblNroFac.Text = Nothing
            lblNroCon.Text = Nothing
            lblPorRete.Text = FormatNumber(0, 0) & "%"
            lblTotal.Text = FormatNumber(0, 2)
            lblTotal.Text = FormatNumber(0, 2)
            lblExento.Text = FormatNumber(0, 2)
            lblGrabableG.Text = FormatNumber(0, 2)
            lblImpuestoG.Text = FormatNumber(0, 2)
            lblRetenG.Text = FormatNumber(0, 2)
            lblGrabableR.Text = FormatNumber(0, 2)
            lblImpuestoR.Text = FormatNumber(0, 2)
            lblRetenR.Text = FormatNumber(0, 2)
            lblGrabableA.Text = FormatNumber(0, 2)
            lblImpuestoA.Text = FormatNumber(0, 2)
            lblRetenA.Text = FormatNumber(0, 2)

            ' Falls back to company code 00001 when no company is set yet.
            If Globalvariables.xCod_Tit = Nothing Then Globalvariables.xCod_Tit = "00001"
            With Rs
                .Open("Select *FROM GEMPRESA order by Cod_EMP asc", Cn)
                Do While Not .EOF
                    Combo5.Items.Add(.Fields("Nom_Emp").Value)
                    .MoveNext()
                Loop
                .Close()
            End With

            ' Setting the combo text to a listed name selects that item, so
            ' Combo5_SelectedIndexChanged reloads the counter and company data.
            With Rs
                .Open("SELECT *FROM GEMPRESA WHERE COD_EMP = '" & Globalvariables.xCod_Tit & "'")
                If Not .EOF Then
                    Combo5.Text = .Fields("NOM_EMP").Value
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Normalises the provider code and loads the provider's name and withholding rate.
    ''' </summary>
    Public Sub BusProv()
        ' Left-pads the code with zeros to five characters, e.g. 37 becomes 00037; the checks run
        ' from longest to shortest so each code is padded at most once, and codes of five or more
        ' characters stay as typed.
        If Len(txtCodProv.Text) = 5 Then txtCodProv.Text = txtCodProv.Text
        If Len(txtCodProv.Text) = 4 Then txtCodProv.Text = "0" & txtCodProv.Text
        If Len(txtCodProv.Text) = 3 Then txtCodProv.Text = "00" & txtCodProv.Text
        If Len(txtCodProv.Text) = 2 Then txtCodProv.Text = "000" & txtCodProv.Text
        If Len(txtCodProv.Text) = 1 Then txtCodProv.Text = "0000" & txtCodProv.Text
        Try
            With Rs
                .Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("NOM_PROV").Value) Then txtProveedor.Text = .Fields("NOM_PROV").Value
                    txtCodProv.Enabled = False
                    ' The rate stays in xP_Rete for later invoice lookups; when the provider is
                    ' not found the previous rate is kept.
                    xP_Rete = .Fields("ISLR").Value
                ElseIf .EOF Then
                    MsgBox("No existe proveedor", MsgBoxStyle.Information)
                    txtCodProv.Enabled = True
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the invoice matching company, document number and provider, decides whether it already
    ''' has a voucher, and fills the amount labels.
    ''' </summary>
    Public Sub BusFactura()
        Dim xVal As Boolean 'DECLARAMOS VARIABLE XVAL COMO BOOLEAN
        Dim xStatus As String 'VARIABLE STATUS
        Try
            With Rs
                .Open("SELECT *FROM CTAPAG WHERE COD_EMP = '" & Globalvariables.xCod_Tit & "' AND FACTURA = '" & Replace(txtDocumento.Text, "'", "''") & "' AND COD_PRO = '" & Replace(txtCodProv.Text, "'", "''") & "' ", Cn) 'CON ESTO   SELECCIONAREMOS TODO DE LA TABLA CTAPAG DONDE EL CODIGO DE EMPRESA SEA IGUAL AL LABEL XCOD_Tit   Y TAMÈN LA FACTURA SEA IGUAL AL TEXT BOX DOCUMENTO  Y EL CODIGO DE PROVEEDOR SEA IGUAL AL DEL TEXT BOX CODIGO PROVEEDOR
                If Not .EOF Then
                    xVal = True
                    Combo5.Enabled = False
                    txtDocumento.Enabled = False
                    txtCodProv.Enabled = False
                    xCodPag = .Fields("COD_PAG").Value
                    ' A stored voucher number marks the invoice as already issued.
                    If Not IsDBNull(.Fields("ULT_ISLR").Value) Then
                        lblComprobante.Text = .Fields("ULT_ISLR").Value
                        xValIVA = True
                    Else
                        xValIVA = False
                        lblComprobante.Text = Nothing
                    End If
                    ' A stored withheld amount is kept; 0 lets Calcula compute one.
                    If Not IsDBNull(.Fields("MONTO_ISLR").Value) Then
                        lblRetenG.Text = .Fields("MONTO_ISLR").Value
                    Else
                        lblRetenG.Text = 0
                    End If
                    If Not IsDBNull(.Fields("Status").Value) Then
                        xStatus = .Fields("Status").Value
                    Else
                        xStatus = Nothing
                    End If
                    DateTimePicker1.Value = .Fields("FEC_FACT").Value
                    xFecfac = .Fields("FEC_FACT").Value
                    xIDFact = .Fields("ID").Value
                    lblNroFac.Text = .Fields("FACTURA").Value
                    lblNroCon.Text = .Fields("CONTROL").Value
                    ' A decimal count of -1 uses the regional default number of digits.
                    lblTotal.Text = FormatNumber(.Fields("NETO").Value, -1)
                    lblExento.Text = FormatNumber(.Fields("EXENTO").Value, -1)
                    lblGrabableG.Text = FormatNumber(.Fields("MONTO").Value, -1)
                    lblImpuestoG.Text = FormatNumber(.Fields("IMPUESTO").Value, -1)
                    lblRetenG.Text = FormatNumber(Convert.ToDouble(lblRetenG.Text), 2)


                    ' Status B marks a voided invoice; its data is still read but the form is
                    ' reset after the calculation below.
                    If xStatus = "B" Then
                        MsgBox("Factura Anulada", MsgBoxStyle.Information)
                        xVal = False
                    End If
                ElseIf .EOF Then
                    MsgBox("Factura no cargada", MsgBoxStyle.Information)
                    xVal = False
                    xValIVA = False
                End If
                .Close()
            End With
            ' Shows the rate from the last provider lookup, not a rate stored with the invoice.
            lblPorRete.Text = FormatNumber(xP_Rete, 2) & "%"


            Calcula()

            ' Missing or voided invoices clear the whole form.
            If Not xVal = True Then Limpiar()

            With Rs
                ' Adds the payment concept name to the label when the code exists in SUPAG.
                .Open("SELECT *FROM SUPAG WHERE COD_PAGO = '" & xCodPag & "'", Cn)
                If Not .EOF Then
                    lblConceptoPago.Text = xCodPag & "-" & .Fields("NOM_PAGO").Value
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Computes only when the amount is zero, so a stored MONTO_ISLR is never overwritten; the base
    ''' is taxable plus exempt, e.g. 1,000.00 plus 200.00 at rate 2 gives 1,200.00 × 2 / 100 =
    ''' 24.00.
    ''' </summary>
    Public Sub Calcula()
        'CALCULAMOS EL PORCENTAJE DE RETENCIÒN DE ISLR APLICADO AL MONTO GRABADO DE LA COMPRA Y LO REDONDEAMOS A DOS DECIMALES
        If CDbl(lblRetenG.Text) = 0 Then
            lblRetenG.Text = FormatNumber(((Convert.ToDouble(lblGrabableG.Text) + Convert.ToDouble(lblExento.Text)) * xP_Rete / 100), 2)
        End If
    End Sub

    Private Sub frmRetencionISLR_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then 'SI EL USUARIO PRESIONA TECLA ESC
            Limpiar()
            Me.Close() 'CERRAMOS FORMULARIO
        End If
    End Sub

    Private Sub frmRetencionISLR_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ConectADO()
        Limpiar()
    End Sub

    Private Sub txtDocumento_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDocumento.KeyPress
        ' Enter in the document box runs the invoice lookup.
        If e.KeyChar = ChrW(13) Then BusFactura()
    End Sub

    Private Sub txtCodProv_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodProv.KeyPress
        If e.KeyChar = ChrW(13) Then
            ' FormAct is set to 27 before any lookup; an empty code opens the provider lookup
            ' dialog, otherwise the typed code is padded and searched directly.
            Globalvariables.FormAct = 27
            If txtCodProv.Text = Nothing Then
                frmConsultaProveed.ShowDialog()
            Else
                BusProv()
            End If
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Changing the radio button repeats the provider lookup with the current code.
        BusProv()
    End Sub

    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Limpiar()
        Me.Close()
    End Sub

    Private Sub btNuevo_Click(sender As Object, e As EventArgs) Handles btNuevo.Click
        Limpiar()
    End Sub

    Private Sub btPrint_Click(sender As Object, e As EventArgs) Handles btPrint.Click
        GenRetIvaFa()
    End Sub

    Private Sub btBusFac_Click(sender As Object, e As EventArgs) Handles btBusFac.Click
        BusFactura()
    End Sub

    ''' <summary>
    ''' Loads the chosen company by name: sets the global company code, its tax ID and address, and
    ''' the next voucher sequence.
    ''' </summary>
    Private Sub Combo5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo5.SelectedIndexChanged
        Try
            With Rx
                .Open("Select *FROM GEMPRESA Where Nom_Emp = '" & Replace(Combo5.Text, "'", "''") & "'", Cn)
                If Not .EOF Then
                    Globalvariables.xCod_Tit = .Fields("Cod_Emp").Value
                    xRifGem = .Fields("RIF_EMP").Value
                    If Not IsDBNull(.Fields("ULT_ISLR").Value) Then
                        ' The next sequence is the last one stored plus one, e.g. 41 gives 42, or
                        ' 1 when the company has none.
                        xComIVA = .Fields("ULT_ISLR").Value + 1
                    Else
                        xComIVA = 1
                    End If

                    xDirGem = .Fields("DIR_EMP").Value
                End If
                .Close()
            End With

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
