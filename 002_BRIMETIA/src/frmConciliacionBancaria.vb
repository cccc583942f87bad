' Reconciles one bank account over a date range and prints the result. Load opens the connection,
' fills the account list and resets the form. Procesar then reads the account's opening balance,
' bank and company. It feeds each ITTRANS and CTAPAG_1 row through Movimiento, which either adds
' it to the opening balance or lists it in the grid. Diferencia is recomputed whenever a tick or
' the bank balance changes. Printing copies the grid and the balances left by the last Procesar
' into work tables. The shared recordsets Rs and Rc must be closed before their next Open.
Imports ADODB

''' <summary>
''' Bank reconciliation of one account for a date range. The book movements of the range (bank
''' transactions ITTRANS and supplier payments by cheque, deposit or transfer in CTAPAG_1) are
''' listed; the user ticks the ones the bank statement shows. The book balance, the bank balance
''' and the unticked items are printed with rpConciliacion (work tables TempConB and EdoCtaLBan).
''' </summary>
Public Class frmConciliacionBancaria
    ''' <summary>
    ''' xSaldoIni is the balance carried up to the day before Desde. xSaldoLib is xSaldoIni plus
    ''' every listed movement. Procesar writes both, and Diferencia and the print read them.
    ''' </summary>
    Dim xSaldoIni As Double, xSaldoLib As Double
    ''' <summary>
    ''' Procesar sets these from the account row. xBanco and xNomEmp keep their previous values when
    ''' their lookup finds no row, and every TempConB row carries them.
    ''' </summary>
    Dim xCodEmp As String, xNomEmp As String, xBanco As String

    ''' <summary>
    ''' Builds a command whose "?" placeholders are filled in argument order. Each value is sent as
    ''' text made by CStr in the current regional format, and Nothing or DBNull becomes an empty
    ''' string. The size is at least 1, so an empty value still has a valid length.
    ''' </summary>
    Private Function Comando(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandText = sql
        For Each valor As Object In valores
            Dim texto As String = If(valor Is Nothing OrElse IsDBNull(valor), "", CStr(valor))
            cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(1, texto.Length), texto))
        Next
        Return cmd
    End Function

    Sub Limpiar()
        DataGridView1.Rows.Clear()
        ' Desde is reset to the first day of the current month and Hasta to today.
        DateTimePicker1.Value = New Date(Today.Year, Today.Month, 1)
        DateTimePicker2.Value = Today
        txtSaldoBan.Text = Nothing
        lblSaldoIni.Text = Nothing : lblSaldoLib.Text = Nothing : lblDiferencia.Text = Nothing
        xSaldoIni = 0 : xSaldoLib = 0
    End Sub

    Sub Cuentas()
        Try
            cmbCuenta.Items.Clear()
            With Rs
                ' Only accounts whose STATUS is null are offered.
                .Open("SELECT *FROM SUCTA WHERE STATUS IS NULL ORDER BY NRO_CTA", Cn)
                Do While Not .EOF
                    cmbCuenta.Items.Add(.Fields("NRO_CTA").Value)
                    .MoveNext()
                Loop
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one movement: before the range it only moves the opening balance, inside the range
    ''' it is listed, after the range it is left out.
    ''' </summary>
    Private Sub Movimiento(ByVal Fecha As Object, ByVal Tipo As String, ByVal Concepto As String, ByVal Referencia As String, ByVal Debe As Double, ByVal Haber As Double)
        ' A row with no date is dropped entirely. It changes neither the opening balance nor the
        ' list.
        If IsDBNull(Fecha) Then Exit Sub
        Dim xFecha As Date = CDate(Fecha).Date
        ' Only dates are compared, and times are ignored. Example: with Desde 01/03 and Hasta
        ' 31/03, a 500 debit dated 28/02 adds 500 to xSaldoIni. A 200 credit dated 05/03 becomes a
        ' grid row, and anything after 31/03 is ignored.
        If xFecha < DateTimePicker1.Value.Date Then
            xSaldoIni = xSaldoIni + Debe - Haber
        ElseIf xFecha <= DateTimePicker2.Value.Date Then
            DataGridView1.Rows.Add(False, xFecha.ToShortDateString, Tipo, Concepto, Referencia, FormatNumber(Debe, 2), FormatNumber(Haber, 2))
        End If
    End Sub

    Sub Procesar()
        Dim xMonto As Double
        DataGridView1.Rows.Clear()
        ' The reset keeps repeated runs from piling one account's balance onto another's.
        xSaldoIni = 0
        Try
            With Rs
                .Open(Comando("SELECT *FROM SUCTA WHERE NRO_CTA = ?", cmbCuenta.Text))
                If Not .EOF Then
                    ' SAL_INI is the base. Movements dated before Desde are added on top of it by
                    ' Movimiento.
                    If Not IsDBNull(.Fields("SAL_INI").Value) Then xSaldoIni = .Fields("SAL_INI").Value
                    xCodEmp = Convert.ToString(.Fields("COD_EMP").Value)
                    ' Rc is used because Rs is still open on the account row.
                    Rc.Open(Comando("SELECT *FROM SUBAN WHERE COD_BANC = ?", .Fields("COD_BANC").Value))
                    If Not Rc.EOF Then xBanco = Rc.Fields("NOM_BANC").Value
                    Rc.Close()
                End If
                .Close()
            End With
            With Rs
                .Open(Comando("SELECT *FROM GEMPRESA WHERE COD_EMP = ?", xCodEmp))
                If Not .EOF Then xNomEmp = .Fields("NOM_EMP").Value
                .Close()
            End With
            ' Bank transactions: debits raise the balance and credits lower it, as frmActTransBancaria
            ' does with SAL_FIN.
            With Rs
                ' Any TTRANSA other than exactly "Débitos", including null, is treated as a
                ' credit.
                .Open(Comando("SELECT *FROM ITTRANS WHERE NRO_CTA = ? ORDER BY FECHA", cmbCuenta.Text))
                Do While Not .EOF
                    If Not IsDBNull(.Fields("MONTO").Value) Then xMonto = .Fields("MONTO").Value Else xMonto = 0
                    If Convert.ToString(.Fields("TTRANSA").Value) = "Débitos" Then
                        Movimiento(.Fields("FECHA").Value, "Débito", Convert.ToString(.Fields("TIPO").Value), Convert.ToString(.Fields("REF").Value), xMonto, 0)
                    Else
                        Movimiento(.Fields("FECHA").Value, "Crédito", Convert.ToString(.Fields("TIPO").Value), Convert.ToString(.Fields("REF").Value), 0, xMonto)
                    End If
                    .MoveNext()
                Loop
                .Close()
            End With
            ' Payment orders: TIPO_PAGO 1 cheque, 2 deposit, 3 transfer, as frmOrdenPago writes them.
            With Rs
                ' Payment orders are always credits to the account. Rows whose TIPO_PAGO is not 1,
                ' 2 or 3 leave xTipo empty and are skipped.
                .Open(Comando("SELECT *FROM CTAPAG_1 WHERE NCTA_BANC = ? ORDER BY FECHA", cmbCuenta.Text))
                Do While Not .EOF
                    Dim xTipo As String = Nothing
                    Select Case Convert.ToString(.Fields("TIPO_PAGO").Value)
                        Case "1" : xTipo = "Cheque"
                        Case "2" : xTipo = "Depósito"
                        Case "3" : xTipo = "Transferencia"
                    End Select
                    If xTipo <> Nothing Then
                        If Not IsDBNull(.Fields("PAGO").Value) Then xMonto = .Fields("PAGO").Value Else xMonto = 0
                        Movimiento(.Fields("FECHA").Value, "Crédito", xTipo & " Fact. " & Convert.ToString(.Fields("FACTURA").Value), Convert.ToString(.Fields("REF_PAGO").Value), 0, xMonto)
                    End If
                    .MoveNext()
                Loop
                .Close()
            End With
            ' Example: SAL_INI 1000 plus a 500 debit before the range gives xSaldoIni 1500. A
            ' listed credit of 200 then gives xSaldoLib 1300.
            xSaldoLib = xSaldoIni
            For Each row As DataGridViewRow In DataGridView1.Rows
                xSaldoLib = xSaldoLib + Convert.ToDouble(row.Cells(5).Value) - Convert.ToDouble(row.Cells(6).Value)
            Next
            lblSaldoIni.Text = FormatNumber(xSaldoIni, 2)
            lblSaldoLib.Text = FormatNumber(xSaldoLib, 2)
            ' Refreshes the difference against whatever bank balance is already typed.
            Diferencia()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Bank balance minus the book balance corrected by the items the bank has not shown yet
    ''' (unticked): zero when the account is reconciled.
    ''' </summary>
    Sub Diferencia()
        ' Each unticked row is reversed from the book balance. Example: xSaldoLib 1300 with an
        ' unticked 200 cheque in Haber gives 1500. A bank balance of 1500 then shows 0.00.
        Dim xAjuste As Double = xSaldoLib
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not Convert.ToBoolean(row.Cells(0).Value) Then
                xAjuste = xAjuste - Convert.ToDouble(row.Cells(5).Value) + Convert.ToDouble(row.Cells(6).Value)
            End If
        Next
        ' An empty or non-numeric bank balance blanks the label instead of raising an error.
        If txtSaldoBan.Text <> Nothing AndAlso IsNumeric(txtSaldoBan.Text) Then
            lblDiferencia.Text = FormatNumber(Convert.ToDouble(txtSaldoBan.Text) - xAjuste, 2)
        Else
            lblDiferencia.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Work tables of the report; a table left from an earlier print is reused.
    ''' </summary>
    Sub ArchTemporal()
        Try
            ' The CREATE fails when the table already exists, and that error is ignored. Only
            ' TempConB is created here, so EdoCtaLBan must already exist.
            Cn.Execute("CREATE TABLE TempConB (Cod_Suc NVARCHAR(05) ,Cod_Usu NVARCHAR(05) ,Nro_Cta NVARCHAR(20) ,Banco NVARCHAR(30) ,Empresa NVARCHAR(100) ,Fecha smalldatetime ,Tipo NVARCHAR(10) ,Concepto NVARCHAR(100) ,Referencia NVARCHAR(50) ,Debe float ,Haber float ,Conciliado NVARCHAR(2) )")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmConciliacionBancaria_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is opened before Cuentas runs its query on Cn.
        ConectADO()
        Cuentas()
        Limpiar()
    End Sub

    Private Sub frmConciliacionBancaria_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub btProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btProcesar.Click
        If cmbCuenta.Text = Nothing Then
            MsgBox("Seleccione cuenta bancaria", MsgBoxStyle.Information)
            cmbCuenta.Focus()
            Exit Sub
        End If
        ' Only the order of the dates is checked, so Desde equal to Hasta is accepted.
        If DateTimePicker2.Value < DateTimePicker1.Value Then
            MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", vbInformation)
            DateTimePicker2.Value = Today
            Exit Sub
        End If
        Procesar()
    End Sub

    Private Sub txtSaldoBan_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSaldoBan.KeyPress
        func.soloPrecio(e)
        func.enter(e)
    End Sub

    Private Sub txtSaldoBan_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSaldoBan.TextChanged
        Diferencia()
    End Sub

    Private Sub DataGridView1_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellDirtyStateChanged
        ' The tick is committed at once so the difference follows each click.
        If DataGridView1.IsCurrentCellDirty Then DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        ' Only the tick column triggers a recompute. RowIndex -1, the header row, is excluded.
        If e.ColumnIndex = 0 And e.RowIndex >= 0 Then Diferencia()
    End Sub

    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        If cmbCuenta.Text = Nothing Then
            MsgBox("Seleccione cuenta bancaria", MsgBoxStyle.Information)
            cmbCuenta.Focus()
            Exit Sub
        End If
        If txtSaldoBan.Text = Nothing Then
            MsgBox("Ingrese saldo según estado de cuenta bancario", MsgBoxStyle.Information)
            txtSaldoBan.Focus()
            Exit Sub
        End If
        Try
            ' The ticks are the user's: the movements are read again only when none are listed.
            If DataGridView1.Rows.Count = 0 Then Procesar()
            ArchTemporal()
            ' rpConciliacion reads both tables whole, so only this reconciliation may be in them.
            Cn.Execute("DELETE FROM TempConB")
            Cn.Execute("DELETE FROM EdoCtaLBan")
            For Each row As DataGridViewRow In DataGridView1.Rows
                ' One TempConB row is written per grid row, with the session branch and user. The
                ' date is sent as the displayed short-date text and the tick as SI or NO.
                Comando("INSERT INTO TempConB (Cod_Suc,Cod_Usu,Nro_Cta,Banco,Empresa,Fecha,Tipo,Concepto,Referencia,Debe,Haber,Conciliado) VALUES (?,?,?,?,?,?,?,?,?,?,?,?)",
                        innCod_Suc, innCod_Usu, cmbCuenta.Text, xBanco, xNomEmp, row.Cells(1).Value, row.Cells(2).Value, row.Cells(3).Value, row.Cells(4).Value,
                        Convert.ToDouble(row.Cells(5).Value), Convert.ToDouble(row.Cells(6).Value), If(Convert.ToBoolean(row.Cells(0).Value), "SI", "NO")).Execute()
            Next
            ' The single header row stores the range as short-date text. It uses xSaldoIni and
            ' xSaldoLib exactly as the last Procesar left them.
            Comando("INSERT INTO EdoCtaLBan (NRO_CTA,xRanIni,xRanFin,SaldoIni,SaldoLib,SaldoBan) VALUES (?,?,?,?,?,?)",
                    cmbCuenta.Text, DateTimePicker1.Value.ToShortDateString, DateTimePicker2.Value.ToShortDateString, xSaldoIni, xSaldoLib, Convert.ToDouble(txtSaldoBan.Text)).Execute()
            ' The report is modal, so the audit row is written only after it is closed.
            rpConciliacion.ShowDialog()
            ' The form caption is stored as PROCESO and the account number as NRO_TRANSACCION. The
            ' date and time are stored as text.
            Comando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REPORTE GENERADO',null,?,null,null,null,null,null, ?, ?, ?)", Text, cmbCuenta.Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Close()
    End Sub
End Class
