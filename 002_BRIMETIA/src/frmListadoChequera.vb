' Builds the cheque or transfer listing for one bank account. The print button checks the inputs,
' makes sure TeEdoP_1 exists, and lets Actualiza empty and refill it. The report opens only when
' at least one row was written, and an audit row follows once the report is closed. Actualiza
' first resolves the account, its bank name and its company from SUCTA, SUBAN and GEMPRESA, then
' copies SUCTA_1 cheques or CTAPAG_1 transfer lines, each stamped with the same range and header
' values. Values from the screen or from read rows reach SQL only as Comando parameters.
Imports ADODB

''' <summary>
''' Lists an account's cheques (FormAct 68, rpListadoChequera) or transfers (FormAct 69,
''' rpListadoTransferencia) for a date range through the work table TeEdoP_1.
''' </summary>
Public Class frmListadoChequera

    ''' <summary>
    ''' Builds a command on the shared connection with one positional ? per value, in order. Every
    ''' value is sent as adVarChar text: Nothing and DBNull become an empty string rather than NULL,
    ''' and numbers and dates go as their CStr text under the current culture. The size is kept at
    ''' least 1 so an empty value still gets a positive length.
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

    ''' <summary>
    ''' Creates TeEdoP_1 with the columns both reports read. Every error is swallowed, including the
    ''' one raised when the table already exists, so it can be called before each fill without
    ''' checking first.
    ''' </summary>
    Sub ArchTemporal()
        Try
            Cn.Execute("CREATE TABLE TeEdoP_1 (Cod_Suc NVARCHAR(05) ,Id float ,Fecha smalldatetime ,Fec_Ini NVARCHAR(10) ,Fec_Fin NVARCHAR(10) ,Cod_Emp NVARCHAR(05) ,Banco NVARCHAR(30) ,NroCta NVARCHAR(20) ,Benefic NVARCHAR(100) ,Concepto NVARCHAR(200) ,Monto float ,Status NVARCHAR(20) ,NroCheq NVARCHAR(50) ,Nom_Emp NVARCHAR(100) ,Rif_Emp NVARCHAR(15) )")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' True when the value's date part lies between the two pickers, both ends inclusive; times are
    ''' ignored, so a cheque written late on the Hasta day is still in range. A null or missing date
    ''' is never in range.
    ''' </summary>
    Private Function EnRango(ByVal Fecha As Object) As Boolean
        If IsDBNull(Fecha) OrElse Fecha Is Nothing Then Return False
        Return CDate(Fecha).Date >= DateTimePicker1.Value.Date And CDate(Fecha).Date <= DateTimePicker2.Value.Date
    End Function

    ''' <summary>
    ''' Fills TeEdoP_1 and returns the number of rows written.
    ''' </summary>
    Function Actualiza() As Integer
        ' Header values repeated in every inserted row; when the account, bank or company is not
        ' found they stay Nothing and go out as empty text.
        Dim xCodCta As String = Nothing, xCodEmp As String = Nothing, xNomEmp As String = Nothing, xRifEmp As String = Nothing, xBanco As String = Nothing
        Dim xFilas As Integer = 0
        With Rs
            ' The account is found by the number in cmbCuenta; its COD_CTA links it to its cheques
            ' in SUCTA_1 and its COD_EMP to its company in GEMPRESA.
            .Open(Comando("SELECT *FROM SUCTA WHERE NRO_CTA = ?", cmbCuenta.Text))
            If Not .EOF Then
                xCodCta = .Fields("COD_CTA").Value
                xCodEmp = Convert.ToString(.Fields("COD_EMP").Value)
                Rc.Open(Comando("SELECT *FROM SUBAN WHERE COD_BANC = ?", .Fields("COD_BANC").Value))
                If Not Rc.EOF Then xBanco = Rc.Fields("NOM_BANC").Value
                Rc.Close()
            End If
            .Close()
        End With
        With Rs
            .Open(Comando("SELECT *FROM GEMPRESA WHERE COD_EMP = ?", xCodEmp))
            If Not .EOF Then
                xNomEmp = Convert.ToString(.Fields("NOM_EMP").Value)
                xRifEmp = Convert.ToString(.Fields("RIF_EMP").Value)
            End If
            .Close()
        End With
        ' The whole table is emptied, not only this user's rows, so each fill starts from nothing.
        Cn.Execute("DELETE FROM TeEdoP_1")
        ' The range is stored in every row as short date text for the report header.
        Dim xIni As String = DateTimePicker1.Value.ToShortDateString, xFin As String = DateTimePicker2.Value.ToShortDateString
        ' Any FormAct other than 68 takes the transfer branch.
        If FormAct = 68 Then
            ' Cheques written in the range, and those still available in the chequebook.
            With Rs
                .Open(Comando("SELECT *FROM SUCTA_1 WHERE COD_CTA = ? ORDER BY NRO_CHE", xCodCta))
                Do While Not .EOF
                    ' A PENDIENTE cheque is kept whatever its date, even with none at all; any
                    ' other status needs a date inside the range.
                    If EnRango(.Fields("FECHA").Value) Or Convert.ToString(.Fields("ESTADO").Value) = "PENDIENTE" Then
                        xFilas = xFilas + 1
                        ' Id is the running row count, so cheque rows are numbered 1, 2, 3 in
                        ' cheque-number order. A null date becomes empty text and a null amount
                        ' becomes 0.
                        Comando("INSERT INTO TeEdoP_1 (Cod_Suc,Id,Fecha,Fec_Ini,Fec_Fin,Cod_Emp,Banco,NroCta,Benefic,Concepto,Monto,Status,NroCheq,Nom_Emp,Rif_Emp) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)",
                                innCod_Suc, xFilas, If(IsDBNull(.Fields("FECHA").Value), Nothing, CDate(.Fields("FECHA").Value).ToShortDateString), xIni, xFin, xCodEmp, xBanco, cmbCuenta.Text,
                                .Fields("BENEFICIARIO").Value, .Fields("MOTIVO").Value, If(IsDBNull(.Fields("MONTO").Value), 0, .Fields("MONTO").Value), .Fields("ESTADO").Value, .Fields("NRO_CHE").Value, xNomEmp, xRifEmp).Execute()
                    End If
                    .MoveNext()
                Loop
                .Close()
            End With
        Else
            ' Transfers are the payment-order lines with TIPO_PAGO 3; the payee is the invoice's
            ' supplier.
            With Rs
                .Open(Comando("SELECT *FROM CTAPAG_1 WHERE NCTA_BANC = ? ORDER BY FECHA", cmbCuenta.Text))
                Do While Not .EOF
                    ' TIPO_PAGO is compared as text, so a numeric 3 and the string "3" both match.
                    If Convert.ToString(.Fields("TIPO_PAGO").Value) = "3" And EnRango(.Fields("FECHA").Value) Then
                        Dim xBenef As String = Nothing
                        ' The line's ID leads to its CTAPAG header, whose COD_PRO gives the
                        ' supplier name; if either lookup finds nothing, the beneficiary stays
                        ' Nothing.
                        Rc.Open(Comando("SELECT *FROM CTAPAG WHERE ID = ?", .Fields("ID").Value))
                        If Not Rc.EOF Then
                            Rx.Open(Comando("SELECT *FROM PROVEEDO WHERE COD_PROV = ?", Rc.Fields("COD_PRO").Value))
                            If Not Rx.EOF Then xBenef = Rx.Fields("NOM_PROV").Value
                            Rx.Close()
                        End If
                        Rc.Close()
                        xFilas = xFilas + 1
                        ' Here Id keeps the payment line's own ID, and xFilas only counts rows.
                        ' Concepto becomes "Factura " plus the invoice number, every row is marked
                        ' PAGADO, and REF_PAGO fills the cheque-number column.
                        Comando("INSERT INTO TeEdoP_1 (Cod_Suc,Id,Fecha,Fec_Ini,Fec_Fin,Cod_Emp,Banco,NroCta,Benefic,Concepto,Monto,Status,NroCheq,Nom_Emp,Rif_Emp) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)",
                                innCod_Suc, .Fields("ID").Value, CDate(.Fields("FECHA").Value).ToShortDateString, xIni, xFin, xCodEmp, xBanco, cmbCuenta.Text,
                                xBenef, "Factura " & Convert.ToString(.Fields("FACTURA").Value), If(IsDBNull(.Fields("PAGO").Value), 0, .Fields("PAGO").Value), "PAGADO", .Fields("REF_PAGO").Value, xNomEmp, xRifEmp).Execute()
                    End If
                    .MoveNext()
                Loop
                .Close()
            End With
        End If
        ' Zero means nothing matched, and the print button then shows a message instead of an
        ' empty report.
        Return xFilas
    End Function

    Private Sub frmListadoChequera_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        ' Any value other than 69 gets the cheque titles.
        If FormAct = 69 Then
            Text = " .:. Relación de transferencias .:."
            Label16.Text = "Relación de transferencias"
        Else
            Text = " .:. Relación de cheques .:."
            Label16.Text = "Relación de cheques"
        End If
        Try
            cmbCuenta.Items.Clear()
            With Rs
                ' Every account is offered, in account-number order.
                .Open("SELECT *FROM SUCTA ORDER BY NRO_CTA", Cn)
                Do While Not .EOF
                    cmbCuenta.Items.Add(.Fields("NRO_CTA").Value)
                    .MoveNext()
                Loop
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
        ' The default range runs from the first day of the current month to today.
        DateTimePicker1.Value = New Date(Today.Year, Today.Month, 1)
        DateTimePicker2.Value = Today
    End Sub

    Private Sub frmListadoChequera_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ' In Visual Basic string comparison an empty text equals Nothing, so this catches a blank
        ' account.
        If cmbCuenta.Text = Nothing Then
            MsgBox("Seleccione cuenta bancaria", MsgBoxStyle.Information)
            cmbCuenta.Focus()
            Exit Sub
        End If
        ' Full values are compared, times included; an inverted range resets Hasta to today and
        ' waits for another click.
        If DateTimePicker2.Value < DateTimePicker1.Value Then
            MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", vbInformation)
            DateTimePicker2.Value = Today
            Exit Sub
        End If
        Try
            ' The table must exist before Actualiza deletes from it.
            ArchTemporal()
            If Actualiza() = 0 Then
                MsgBox("No existen registros para el período seleccionado", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' ShowDialog is modal, so the audit row below is written only after the report window
            ' closes.
            If FormAct = 69 Then
                rpListadoTransferencia.ShowDialog()
            Else
                rpListadoChequera.ShowDialog()
            End If
            ' PROCESO records the window title, which tells cheques from transfers, and
            ' NRO_TRANSACCION records the account number.
            Comando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REPORTE GENERADO',null,?,null,null,null,null,null, ?, ?, ?)", Text, cmbCuenta.Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Close()
    End Sub
End Class
