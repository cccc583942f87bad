' Lets the user pick a company, a supplier and one of that supplier's purchase invoices or credit
' notes, shows the document's amounts and the retained share of its tax, then stores a retention
' voucher number on the document and opens the voucher report. The usual flow is: Load runs
' Limpiar, which fills the company list and selects the current company, and that selection loads
' the next sequence number into xComIVA through Combo5_SelectedIndexChanged. BusProv then sets the
' supplier rate xP_Rete. BusFactura or BusNota loads the document, sets xIDFact, xFecfac and
' xValIVA, and calls Calcula. Finally btPrint runs GenRetIvaFa or GenRetIvaNc. The form-level
' fields carry state between these steps, so the supplier lookup must come before the document
' search for the retention to use the right rate. All database work goes through the shared Cn
' connection and the Rs and Rx recordsets, with SQL built as concatenated strings.
Option Explicit On
Imports System.Data.SqlClient
Imports System.Math
Imports System.Data.Sql
Public Class frmRetencionIVA

    ''' <summary>
    ''' Next voucher sequence for the selected company. Combo5_SelectedIndexChanged sets it to
    ''' ULT_RETENCION + 1, or to 1 when that column is null. The generate methods pad it into the
    ''' voucher number and write it back as ULT_RETENCION.
    ''' </summary>
    Dim xComIVA As Integer
    Dim xRifGem As String
    Dim xDirGem As String
    ''' <summary>
    ''' Supplier retention percentage, read from PROVEEDO.PORC_RET by BusProv. It keeps the last
    ''' found supplier's value until another lookup succeeds, and Calcula and lblPorRete both read
    ''' it.
    ''' </summary>
    Dim xP_Rete As Double
    ''' <summary>
    ''' ID of the CTAPAG or CTANC row loaded by BusFactura or BusNota. The generate methods update
    ''' that row and pass the ID to the report.
    ''' </summary>
    Dim xIDFact As Integer
    ''' <summary>
    ''' True when the loaded document already holds an NRO_RETENCION. In that case generation writes
    ''' no new number and only offers the date update and the report.
    ''' </summary>
    Dim xValIVA As Boolean
    ''' <summary>
    ''' Document date as it was loaded, kept so the generate methods can tell whether the user
    ''' changed the picker.
    ''' </summary>
    Dim xFecfac As String

    ''' <summary>
    ''' Doubles every single quote so the text can sit inside a quoted SQL literal; for example, A'B
    ''' becomes A''B.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Needs a loaded invoice, which means lblNroFac is filled by BusFactura. The voucher number is
    ''' built from the current year and month plus xComIVA padded to eight digits. It then stores
    ''' the number and the retained amount on the CTAPAG row, advances the company counter, logs an
    ''' audit row and opens the invoice voucher report.
    ''' </summary>
    Public Sub GenRetIvaFa()
        If lblNroFac.Text = Nothing Then Exit Sub
        Try
            Dim xComEMp As String
            Dim ID As Long
            ' Only documents without a stored voucher get a new number, so reprinting an already
            ' retained invoice leaves its number and amount unchanged.
            If xValIVA = False Then
                xComEMp = Today
                xComEMp = Format(Convert.ToDateTime(xComEMp), "yyyyMMdd")
                ' The yyyyMMdd string is cut to its first six characters, leaving year and month,
                ' so every voucher issued in one month shares the same prefix.
                xComEMp = Mid(xComEMp, 1, 6)
                ' Left-pads the sequence to eight digits. For example, xComIVA = 42 has two
                ' digits, gets six zeros, and the voucher becomes yyyyMM00000042. A sequence
                ' longer than eight digits matches no branch, and the label keeps its earlier
                ' text.
                If Len(Convert.ToString(xComIVA)) = 1 Then
                    lblComprobante.Text = xComEMp & "0000000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 2 Then
                    lblComprobante.Text = xComEMp & "000000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 3 Then
                    lblComprobante.Text = xComEMp & "00000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 4 Then
                    lblComprobante.Text = xComEMp & "0000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 5 Then
                    lblComprobante.Text = xComEMp & "000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 6 Then
                    lblComprobante.Text = xComEMp & "00" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 7 Then
                    lblComprobante.Text = xComEMp & "0" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 8 Then
                    lblComprobante.Text = xComEMp & xComIVA
                End If

                ID = Convert.ToInt64(lblComprobante.Text)

                Dim IVARETEN As Double
                IVARETEN = Convert.ToDouble(lblRetenG.Text)
                ' Records the issue date, voucher number and the retained amount shown in
                ' lblRetenG, which may come from the database or from Calcula, on the row picked
                ' by xIDFact.
                Cn.Execute("Update CTAPAG Set Fecha_Reten = '" & Today & "', Nro_Retencion = '" & ID & "', IVA_Retenido = '" & IVARETEN & "'  Where ID = '" & xIDFact & "'")
                ' Stores the sequence just used as the company's last one. xComIVA itself is only
                ' reloaded from this column when Combo5's selection changes.
                Cn.Execute("Update GEMPRESA Set Ult_Retencion = '" & xComIVA & "' Where Cod_Emp = '" & xCod_Tit & "'")
                ' The audit MONTO is the taxable amount plus the exempt amount. The date and time
                ' come from the local clock, and the user is written as code-name.
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','PLANILLA GENERADA','" & cmbtipoent.Text & "','" & SqlTexto(txtDocumento.Text) & "','','" & SqlTexto(lblNroCon.Text) & "','" & Convert.ToDouble(lblGrabableG.Text) + Convert.ToDouble(lblExento.Text) & "','" & Convert.ToDouble(lblImpuestoG.Text) & "','" & Convert.ToDouble(lblTotal.Text) & "', '" & Today.ToShortDateString() & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")
            End If

            ' The string xFecfac is compared with the picker's Date through Visual Basic
            ' conversion. Any difference, such as a user edit, triggers the offer to rewrite
            ' FEC_FACT.
            If xFecfac <> DateTimePicker1.Value Then
                Dim confirmar2 As DialogResult
                confirmar2 = MessageBox.Show("Deseas Actualizar fecha de factura..?", " Actualizando registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If confirmar2 = DialogResult.Yes Then
                    Cn.Execute("Update CTAPAG Set FEC_FACT = '" & DateTimePicker1.Value & "'   Where ID = '" & xIDFact & "'")
                End If
            End If

            ' The report is filtered by branch, supplier and document ID, and it opens whether or
            ' not a new number was generated.
            With rpPlanillaFacIVA
                .txtCodSuc.Text = innCod_Suc
                .txtCodProv.Text = txtCodProv.Text
                .txtIdCarga.Text = xIDFact
                .ShowDialog()
            End With

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as GenRetIvaFa, but it works on the credit note table CTANC and its FEC_NC date,
    ''' requires lblNroCre to be filled, and writes no audit row.
    ''' </summary>
    Public Sub GenRetIvaNc()
        If lblNroCre.Text = Nothing Then Exit Sub
        Try
            Dim xComEMp As String
            Dim ID As Long
            If xValIVA = False Then
                xComEMp = Today
                xComEMp = Format(Convert.ToDateTime(xComEMp), "yyyyMMdd")
                xComEMp = Mid(xComEMp, 1, 6)
                If Len(Convert.ToString(xComIVA)) = 1 Then
                    lblComprobante.Text = xComEMp & "0000000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 2 Then
                    lblComprobante.Text = xComEMp & "000000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 3 Then
                    lblComprobante.Text = xComEMp & "00000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 4 Then
                    lblComprobante.Text = xComEMp & "0000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 5 Then
                    lblComprobante.Text = xComEMp & "000" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 6 Then
                    lblComprobante.Text = xComEMp & "00" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 7 Then
                    lblComprobante.Text = xComEMp & "0" & xComIVA
                ElseIf Len(Convert.ToString(xComIVA)) = 8 Then
                    lblComprobante.Text = xComEMp & xComIVA
                End If

                ID = Convert.ToInt64(lblComprobante.Text)

                Dim IVARETEN As Double
                IVARETEN = Convert.ToDouble(lblRetenG.Text)
                Cn.Execute("Update CTANC Set Fecha_Reten = '" & Today & "', Nro_Retencion = '" & ID & "', IVA_Retenido = '" & IVARETEN & "'  Where ID = '" & xIDFact & "'")
                Cn.Execute("Update GEMPRESA Set Ult_Retencion = '" & xComIVA & "' Where Cod_Emp = '" & xCod_Tit & "'")
            End If

            If xFecfac <> DateTimePicker1.Value Then
                Dim confirmar2 As DialogResult
                confirmar2 = MessageBox.Show("Deseas Actualizar fecha de N/Crédito..?", " Actualizando registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If confirmar2 = DialogResult.Yes Then
                    Cn.Execute("Update CTANC Set FEC_NC = '" & DateTimePicker1.Value & "'   Where ID = '" & xIDFact & "'")
                End If
            End If

            With rpPlanillaNcIVA
                .txtCodSuc.Text = innCod_Suc
                .txtCodProv.Text = txtCodProv.Text
                .txtIdCarga.Text = xIDFact
                .ShowDialog()
            End With

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Resets every input and amount label to its empty or zero state. It then refills the company
    ''' list and reselects the current company. It runs on load, on New, before closing, and
    ''' whenever a document search fails.
    ''' </summary>
    Public Sub Limpiar()
        StaRecorset()
        Try
            Combo5.Enabled = True
            cmbtipoent.Enabled = True
            txtDocumento.Enabled = True
            txtCodProv.Enabled = True
            txtProveedor.Enabled = False
            Combo5.Items.Clear()
            txtCodProv.Text = Nothing
            txtProveedor.Text = Nothing
            cmbtipoent.Text = "Factura"
            txtDocumento.Text = Nothing
            DateTimePicker1.Value = Today
            lblComprobante.Text = Nothing
            lblNroFac.Text = Nothing
            lblNroDeb.Text = Nothing
            lblNroCre.Text = Nothing
            lblNroCon.Text = Nothing
            lblFacAfecta.Text = Nothing
            lblTransacci.Text = Nothing
            ' The R and A label groups are only zeroed here, so Calcula always produces 0.00 for
            ' them in this file.
            lblPorRete.Text = FormatNumber(0, 0) + "%"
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

            ' With no company chosen yet, the form falls back to code 00001.
            If xCod_Tit = Nothing Then
                xCod_Tit = "00001"
            End If

            ' Lists every company name in code order. Combo5_SelectedIndexChanged later maps the
            ' chosen name back to its code.
            With Rs
                .Open("Select *FROM GEMPRESA order by Cod_EMP asc", Cn)
                Do While Not .EOF
                    Combo5.Items.Add(.Fields("Nom_Emp").Value)
                    .MoveNext()
                Loop
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM GEMPRESA WHERE COD_EMP = '" & xCod_Tit & "'")
                If Not .EOF Then
                    ' Setting the text to a listed name selects that item, which runs
                    ' Combo5_SelectedIndexChanged and reloads xCod_Tit and xComIVA for that
                    ' company.
                    Combo5.Text = .Fields("NOM_EMP").Value
                End If
                .Close()
            End With

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Left-pads the supplier code to five characters before the lookup. The checks run in order
    ''' from longest to shortest, so each code is padded once; for example, "7" becomes "00007".
    ''' Codes that are empty or longer than five characters are left as they are.
    ''' </summary>
    Public Sub BusProv()
        If Len(txtCodProv.Text) = 5 Then
            txtCodProv.Text = txtCodProv.Text
        End If
        If Len(txtCodProv.Text) = 4 Then
            txtCodProv.Text = "0" + txtCodProv.Text
        End If
        If Len(txtCodProv.Text) = 3 Then
            txtCodProv.Text = "00" + txtCodProv.Text
        End If
        If Len(txtCodProv.Text) = 2 Then
            txtCodProv.Text = "000" + txtCodProv.Text
        End If
        If Len(txtCodProv.Text) = 1 Then
            txtCodProv.Text = "0000" + txtCodProv.Text
        End If
        Try
            With Rs
                .Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & SqlTexto(txtCodProv.Text) & "'", Cn)
                If Not .EOF Then
                    If IsDBNull(.Fields("NOM_PROV").Value) = False Then
                        txtProveedor.Text = .Fields("NOM_PROV").Value
                    End If
                    txtCodProv.Enabled = False
                    ' The rate is taken only when the supplier exists. On a miss, xP_Rete keeps
                    ' its previous value.
                    xP_Rete = .Fields("PORC_RET").Value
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
    ''' Finds the company's invoice by number and supplier, skipping rows with status B. It locks
    ''' the header controls, fills the amount labels and records the row ID, date and whether a
    ''' voucher already exists. It then shows the rate and computes the retention. If the invoice is
    ''' missing or has no taxable base, it clears the form through Limpiar.
    ''' </summary>
    Public Sub BusFactura()
        Try
            Dim valor As Boolean
            Dim Status As String

            With Rs
                .Open("SELECT *FROM CTAPAG WHERE COD_EMP = '" & xCod_Tit & "' AND FACTURA = '" & SqlTexto(txtDocumento.Text) & "' AND COD_PRO = '" & SqlTexto(txtCodProv.Text) & "' AND NOT STATUS = 'B'", Cn)
                If Not .EOF Then
                    valor = True
                    Combo5.Enabled = False
                    cmbtipoent.Enabled = False
                    txtDocumento.Enabled = False
                    txtCodProv.Enabled = False
                    If IsDBNull(.Fields("NRO_RETENCION").Value) = False Then
                        lblComprobante.Text = .Fields("NRO_RETENCION").Value
                        xValIVA = True
                    Else
                        xValIVA = False
                        lblComprobante.Text = Nothing
                    End If
                    If IsDBNull(.Fields("IVA_RETENIDO").Value) = False Then
                        ' A stored retained amount is kept as is. A value of 0 lets Calcula derive
                        ' the amount from the tax and the supplier rate.
                        lblRetenG.Text = .Fields("IVA_RETENIDO").Value
                    Else
                        lblRetenG.Text = 0
                    End If
                    If IsDBNull(.Fields("Status").Value) = False Then
                        Status = .Fields("Status").Value
                    Else
                        Status = Nothing
                    End If
                    DateTimePicker1.Value = .Fields("FEC_FACT").Value
                    xFecfac = .Fields("FEC_FACT").Value
                    xIDFact = .Fields("ID").Value
                    lblNroFac.Text = .Fields("FACTURA").Value
                    lblNroCon.Text = .Fields("CONTROL").Value
                    ' A digit count of -1 makes FormatNumber use the regional default number of
                    ' decimals.
                    lblTotal.Text = FormatNumber(.Fields("NETO").Value, -1)
                    lblExento.Text = FormatNumber(.Fields("EXENTO").Value, -1)
                    lblGrabableG.Text = FormatNumber(.Fields("MONTO").Value, -1)
                    lblImpuestoG.Text = FormatNumber(.Fields("IMPUESTO").Value, -1)
                    lblRetenG.Text = FormatNumber(Convert.ToDouble(lblRetenG.Text), 2)
                    lblTransacci.Text = "01 Registro"
                    If Status = "B" Then
                        MsgBox("Factura Anulada", MsgBoxStyle.Information)
                        valor = False
                    End If
                    ' The inner comparison gives a Boolean, and True converts to 1. So the message
                    ' appears exactly when the taxable amount equals zero.
                    If Convert.ToDouble(lblGrabableG.Text = 0) <> 0 Then
                        MsgBox("Factura no aplica para retención, no posee base gravable", MsgBoxStyle.Information)
                        valor = False
                    End If
                ElseIf .EOF Then
                    MsgBox("Factura no cargada", MsgBoxStyle.Information)
                    valor = False
                    xValIVA = False
                End If
                .Close()
            End With
            lblPorRete.Text = FormatNumber(xP_Rete, 2) + "%"
            ' Calcula runs before the Limpiar check, so a rejected document briefly gets computed
            ' values that are then cleared.
            Call Calcula()
            If valor = False Then
                Call Limpiar()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Works like BusFactura on the credit note table CTANC, with three differences. It applies no
    ''' status filter, it also shows the affected invoice number, and it marks the transaction as 03
    ''' instead of 01.
    ''' </summary>
    Public Sub BusNota()
        Try
            Dim valor As Boolean
            With Rs
                .Open("SELECT *FROM CTANC WHERE COD_EMP = '" & xCod_Tit & "' AND NOTA = '" & SqlTexto(txtDocumento.Text) & "' AND COD_PRO = '" & SqlTexto(txtCodProv.Text) & "' ", Cn)
                If Not .EOF Then
                    valor = True
                    Combo5.Enabled = False
                    cmbtipoent.Enabled = False
                    txtDocumento.Enabled = False
                    txtCodProv.Enabled = False
                    If IsDBNull(.Fields("NRO_RETENCION").Value) = False Then
                        lblComprobante.Text = .Fields("NRO_RETENCION").Value
                        xValIVA = True
                    Else
                        xValIVA = False
                        lblComprobante.Text = Nothing
                    End If
                    If IsDBNull(.Fields("IVA_RETENIDO").Value) = False Then
                        lblRetenG.Text = .Fields("IVA_RETENIDO").Value
                    Else
                        lblRetenG.Text = 0
                    End If
                    DateTimePicker1.Value = .Fields("FEC_NC").Value
                    xFecfac = .Fields("FEC_NC").Value
                    xIDFact = .Fields("ID").Value
                    lblNroCre.Text = .Fields("NOTA").Value
                    lblNroCon.Text = .Fields("CONTROL").Value
                    lblFacAfecta.Text = .Fields("FACTURA").Value
                    lblTotal.Text = FormatNumber(.Fields("NETO").Value, -1)
                    lblExento.Text = FormatNumber(.Fields("EXENTO").Value, -1)
                    lblGrabableG.Text = FormatNumber(.Fields("MONTO").Value, -1)
                    lblImpuestoG.Text = FormatNumber(.Fields("IMPUESTO").Value, -1)
                    lblRetenG.Text = FormatNumber(Convert.ToDouble(lblRetenG.Text), 2)
                    lblTransacci.Text = "03 Registro"
                    If Convert.ToDouble(lblGrabableG.Text = 0) <> 0 Then
                        MsgBox("N/Crédito no aplica para retención, no posee base gravable", MsgBoxStyle.Information)
                        valor = False
                    End If
                ElseIf .EOF Then
                    MsgBox("Nota de crédito no cargada", MsgBoxStyle.Information)
                    valor = False
                    xValIVA = False
                End If
                .Close()
            End With
            lblPorRete.Text = FormatNumber(xP_Rete, 2) + "%"
            Call Calcula()
            If valor = False Then
                Call Limpiar()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Fills each retention label that is still zero with tax × rate / 100, rounded to two
    ''' decimals. For example, a tax of 1600 at a rate of 75 gives 1200.00. A nonzero label, such as
    ''' an amount already stored on the document, is kept.
    ''' </summary>
    Public Sub Calcula()
        If lblRetenG.Text = 0 Then
            lblRetenG.Text = FormatNumber(lblImpuestoG.Text * xP_Rete / 100, 2)
        End If
        If lblRetenR.Text = 0 Then
            lblRetenR.Text = FormatNumber(lblImpuestoR.Text * xP_Rete / 100, 2)
        End If
        If lblRetenA.Text = 0 Then
            lblRetenA.Text = FormatNumber(lblImpuestoA.Text * xP_Rete / 100, 2)
        End If
    End Sub


    Private Sub frmRetencionIVA_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Call Limpiar()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Limpiar queries through Cn, so it comes after ConectADO.
    ''' </summary>
    Private Sub frmRetencionIVA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ConectADO()
        Call Limpiar()

    End Sub

    ''' <summary>
    ''' Pressing Enter in the document number runs the search that matches the selected document
    ''' type, the same as the search button.
    ''' </summary>
    Private Sub txtDocumento_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDocumento.KeyPress
        If e.KeyChar = Chr(13) Then
            If cmbtipoent.Text = "Factura" Then
                Call BusFactura()
            End If
            If cmbtipoent.Text = "Nota de Crédito" Then
                Call BusNota()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter with an empty code opens the supplier lookup dialog. Otherwise it searches
    ''' the typed code. FormAct is set before either path.
    ''' </summary>
    Private Sub txtCodProv_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodProv.KeyPress
        If e.KeyChar = Chr(13) Then
            FormAct = 26
            If txtCodProv.Text = Nothing Then
                frmConsultaProveed.ShowDialog()
            Else
                Call BusProv()
            End If
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Call BusProv()
    End Sub

    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Call Limpiar()
        Me.Close()
    End Sub

    Private Sub btNuevo_Click(sender As Object, e As EventArgs) Handles btNuevo.Click
        Call Limpiar()
    End Sub

    ''' <summary>
    ''' Generates or reprints the voucher for the selected document type. Any other combo text does
    ''' nothing.
    ''' </summary>
    Private Sub btPrint_Click(sender As Object, e As EventArgs) Handles btPrint.Click
        If cmbtipoent.Text = "Factura" Then
            Call GenRetIvaFa()
        ElseIf cmbtipoent.Text = "Nota de Crédito" Then
            Call GenRetIvaNc()
        End If

    End Sub

    Private Sub btBusFac_Click(sender As Object, e As EventArgs) Handles btBusFac.Click
        If cmbtipoent.Text = "Factura" Then
            Call BusFactura()
        End If
        If cmbtipoent.Text = "Nota de Crédito" Then
            Call BusNota()
        End If
    End Sub


    ''' <summary>
    ''' Only relabels the number and date captions to match the chosen document type.
    ''' </summary>
    Private Sub cmbtipoent_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbtipoent.SelectedIndexChanged
        If cmbtipoent.Text = "Factura" Then
            Label3.Text = "Factura Nro."
            Label11.Text = "Fecha Factura"
        ElseIf cmbtipoent.Text = "Nota de Crédito" Then
            Label3.Text = "Nota Nro."
            Label11.Text = "Fecha Nota"
        End If
    End Sub


    ''' <summary>
    ''' Loads the chosen company's code, tax ID, address and next voucher sequence. Limpiar calls
    ''' this while Rs is still open, which is why this handler works through Rx.
    ''' </summary>
    Private Sub Combo5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo5.SelectedIndexChanged
        Try
            With Rx
                .Open("Select *FROM GEMPRESA Where Nom_Emp = '" & SqlTexto(Combo5.Text) & "'", Cn)
                If Not .EOF Then
                    xCod_Tit = .Fields("Cod_Emp").Value
                    xRifGem = .Fields("RIF_EMP").Value
                    If IsDBNull(.Fields("ULT_RETENCION").Value) = False Then
                        ' For example, a stored ULT_RETENCION of 41 makes the next voucher
                        ' sequence 42.
                        xComIVA = .Fields("ULT_RETENCION").Value + 1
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
