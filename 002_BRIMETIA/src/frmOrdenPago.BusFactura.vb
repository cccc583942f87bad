' Loads an open payable invoice into the payment order form, holds an exclusive per-company lock
' while the user works, and builds the list of payment lines for the order. Limpiar resets every
' amount and control. It takes the company lock by writing the user's code into GEMPRESA.USUARIO,
' and it works out the next voucher and payment numbers. BusFactura reads the invoice, its
' company, its payment form, its supplier and the payments already made, then hands over to
' PagMulti0 only while the shared Procede flag stays True. AddPago checks and appends one payment
' line at a time. Closing the form, or pressing Escape, clears every lock held by this user.
Imports ADODB
Imports System.Data.OleDb
Imports System.Data
Imports System.Data.Odbc
Imports System.Math
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports TfhkaNet.IF.VZ
Partial Public Class frmOrdenPago
    Inherits Form

    ''' <summary>
    ''' Finds the payable whose ID is typed in Text1. It fills the form from the invoice, its
    ''' company, its payment form and its supplier, and works out the outstanding balance from the
    ''' payments already recorded. Any failed lookup sets Procede to False, and the form then closes
    ''' instead of going on to PagMulti0.
    ''' </summary>
    Sub BusFactura()
        Try
            Dim Ordpag As String
            With Rs
                ' Only rows with Status 'A' are accepted, so a paid or annulled invoice takes the
                ' Else branch. Quotes in the typed ID are doubled so the ID stays inside the SQL
                ' literal.
                .Open("Select *FROM CTAPAG Where Id = '" & Replace(Text1.Text, "'", "''") & "' and Status = 'A'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    'Titular de la Orden
                    If xCod_Tit <> .Fields("Cod_Emp").Value Then
                        ' Before switching to the invoice's company, the lock on the company held
                        ' so far is released. The USUARIO filter means only this user's own lock
                        ' is cleared. Limpiar then locks the new company while Rs is still open,
                        ' which works because Limpiar only uses Rx and Rc.
                        Cn.Execute("Update GEMPRESA set USUARIO = null Where Cod_Emp = '" & Replace(xCod_Tit, "'", "''") & "' and USUARIO = '" & Replace(innCod_Usu, "'", "''") & "'")
                        xCod_Tit = .Fields("Cod_Emp").Value
                        Limpiar()
                    End If
                    xCod_Tit = .Fields("Cod_Emp").Value
                    Ordpag = .Fields("COD_PAG").Value
                    ' xUltComEg comes from Limpiar, which runs again above when the invoice
                    ' belongs to another company.
                    Comprobante.Text = xCod_Tit & "-" & xUltComEg
                    'Datos de la empresa
                    With Rc
                        .Open("Select *FROM GEMPRESA Where COD_Emp = '" & Replace(xCod_Tit, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        If Not .EOF Then
                            Empresa.Text = .Fields("Nom_Emp").Value
                            FecCheq = .Fields("Ciudad").Value
                        Else
                            MsgBox("Empresa seleccionada no existe", vbCritical)
                            ' The remaining fields still load, but the False flag makes the form
                            ' close at the end instead of calling PagMulti0.
                            Procede = False
                        End If
                        .Close()
                    End With
                    'Forma de Pago de la Orden
                    With Rc
                        .Open("Select *FROM SUPAG Where COD_PAGO = '" & Replace(Ordpag, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        If Not .EOF Then
                            Concepto.Text = .Fields("Nom_Pago").Value
                        End If
                        .Close()
                    End With

                    'Datos del Proveedor
                    xCodProvc = .Fields("Cod_Pro").Value
                    ' Supplier retention settings are read into the a* variables. A null column
                    ' leaves its variable unchanged, except aISLRReb, which falls back to 0.
                    With Rx
                        .Open("Select *From Proveedo where cod_prov = '" & Replace(xCodProvc, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        If Not .EOF Then
                            If Not IsDBNull(.Fields("NOM_Prov").Value) Then
                                Proveedor.Text = .Fields("NOM_Prov").Value
                            End If
                            If Not IsDBNull(.Fields("Porc_Ret").Value) Then
                                aImpuFac = .Fields("Porc_Ret").Value
                            End If
                            If Not IsDBNull(.Fields("ISLR").Value) Then
                                aMontFac = .Fields("ISLR").Value
                            End If
                            If Not IsDBNull(.Fields("otros").Value) Then
                                aNetoFac = .Fields("otros").Value
                            End If
                            If Not IsDBNull(.Fields("SUSTRAE").Value) Then
                                xSustraendo = .Fields("SUSTRAE").Value
                            End If
                            If Not IsDBNull(.Fields("SUSTRAE").Value) Then
                                aISLRReb = .Fields("SUSTRAE").Value
                            Else
                                aISLRReb = 0
                            End If
                        Else
                            MsgBox("Proveedor seleccionada no existe", vbCritical)
                            Procede = False
                        End If
                        .Close()
                    End With

                    ' The ID box is locked so the invoice cannot change while payment lines are
                    ' built. It is enabled again when the invoice is not found or the form closes.
                    Text1.Text = .Fields("ID").Value
                    Text1.Enabled = False
                    Factura.Text = .Fields("Factura").Value
                    xConFactu = .Fields("Control").Value
                    Plazo.Text = .Fields("Dias").Value
                    Total.Text = FormatNumber(.Fields("Neto").Value, 2)

                    Check6.Checked = True
                    With Rx
                        .Open("Select *FROM CTAPAG_1 Where Id = '" & Replace(Text1.Text, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        ' Sums every recorded payment into Saldo. The sum starts from the current
                        ' Saldo text, which Limpiar sets to 0.00.
                        Do While Not .EOF
                            Saldo.Text = FormatNumber(Convert.ToDouble(Saldo.Text) + .Fields("Pago").Value, 2)
                            ' Payment types 4, 5, 7 and 10 each mark their matching check box as
                            ' already applied and disable it, so that deduction cannot be applied
                            ' twice. ValChk notes that at least one such type was found.
                            If .Fields("Tipo_Pago").Value = 4 Then
                                ValChk = True
                                Check1.Checked = True
                                Check1.Enabled = False
                            End If
                            If .Fields("Tipo_Pago").Value = 5 Then
                                ValChk = True
                                Check2.Checked = True
                                Check2.Enabled = False
                            End If
                            If .Fields("Tipo_Pago").Value = 7 Then
                                ValChk = True
                                Check3.Checked = True
                                Check3.Enabled = False
                            End If
                            If .Fields("Tipo_Pago").Value = 10 Then
                                ValChk = True
                                Check7.Checked = True
                                Check7.Enabled = False
                            End If
                            ' Only types 3 or below and type 6 count as payments on account in
                            ' aAbonFac. The other types count toward Saldo only.
                            If .Fields("Tipo_Pago").Value <= 3 Or .Fields("Tipo_Pago").Value = 6 Then
                                aAbonFac = aAbonFac + .Fields("Pago").Value
                            End If
                            .MoveNext()
                        Loop
                        .Close()
                    End With
                    ' The running sum becomes the outstanding balance. For example, a total of
                    ' 1,000.00 with recorded payments of 300 and 200 gives 1,000 − 500 = 500.00.
                    ' That figure also fills Text2 as the suggested amount to pay.
                    Saldo.Text = FormatNumber(Convert.ToDouble(Total.Text) - Convert.ToDouble(Saldo.Text), 2)
                    Text2.Text = FormatNumber(Convert.ToDouble(Saldo.Text), 2)
                    xImpuFac = .Fields("Impuesto").Value
                    xMontFac = .Fields("monto").Value
                    xNetoFac = .Fields("Neto").Value
                    ' For condition "G" the invoice number, the retention checks and the amount
                    ' box are hidden or locked. The beneficiary box is shown empty, and only
                    ' Cheque or Transferencia can be chosen.
                    If .Fields("COND").Value = "G" Then

                        Label3.Visible = False
                        Label5.Visible = False
                        Text2.Enabled = False
                        Factura.Visible = False
                        Check1.Visible = False
                        Check2.Visible = False
                        Check3.Visible = False
                        Check7.Visible = False
                        Check6.Enabled = False
                        Text6.Visible = True
                        Text6.Text = Nothing
                        Combo3.Items.Clear()
                        Combo3.Items.Add("Cheque")
                        Combo3.Items.Add("Transferencia")
                    End If
                Else
                    If .EOF Then
                        Text1.Enabled = True
                        MsgBox("Factura pagada o Anulado", MsgBoxStyle.Information)
                        Procede = False
                    End If
                End If
                .Close()
            End With
            ' Closing the form raises FormClosed, which releases the company lock taken in
            ' Limpiar.
            If Procede = True Then
                PagMulti0()
            End If
            If Procede = False Then
                Me.Close()
            End If
        Catch ex As Exception
            ' Rs, Rx and Rc are shared recordsets, so any left open by the error is closed.
            ' Otherwise the next Open on the same object would fail.
            MessageBox.Show(Err.Description)
            If Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
            If Rx.State <> ObjectStateEnum.adStateClosed Then Rx.Close()
            If Rc.State <> ObjectStateEnum.adStateClosed Then Rc.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills DataGrid1 through the shared DataView dv with the cheques still pending on account
    ''' xCodCtaB, in cheque-number order. The three width settings follow the column order of the
    ''' SELECT: account, cheque number and status.
    ''' </summary>
    Sub Car_Data()
        Try
            Dim xSQL As String = Nothing
            xSQL = "SELECT COD_CTA, NRO_CHE, ESTADO FROM SUCTA_1 " _
                 & "Where COD_CTA = '" & Replace(xCodCtaB, "'", "''") & "' and ESTADO = 'PENDIENTE' " _
                 & "Order By NRO_CHE"
            Dim ADP As New OleDbDataAdapter(xSQL, CnOleDB)
            Dim ds As New DataSet
            ADP.Fill(ds)
            dv.Table = ds.Tables(0)
            DataGrid1.DataSource = dv
            DataGrid1.Columns(0).Width = 80
            DataGrid1.Columns(1).Width = 100
            DataGrid1.Columns(2).Width = 80

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Resets all amounts, totals and controls for a new order and makes Procede True again. It
    ''' then tries to lock company xCod_Tit, lists its banks, and works out the next voucher and
    ''' payment numbers. It turns Procede to False when the lock cannot be taken.
    ''' </summary>
    Sub Limpiar()
        Procede = True
        xImpuFac = Nothing
        xMontFac = Nothing
        xNetoFac = Nothing
        xMontFacPro = Nothing
        xAjusimpo = Nothing
        aAbonFac = Nothing
        aImpuFac = Nothing
        aMontFac = Nothing
        aNetoFac = Nothing
        aISLRReb = Nothing
        xRetChk1 = Nothing
        xRetChk2 = Nothing
        xRetChk3 = Nothing
        xRetChk7 = Nothing
        xRetChk7IVA = Nothing
        xSustraendo = Nothing
        xMonIniCta = Nothing
        xMonFinCta = Nothing
        xTotAjusImp = Nothing
        xMonPago = Nothing
        xAddpago = Nothing
        PrintMontoChe = Nothing
        PrintMontoTra = Nothing
        PrintMontoEfe = Nothing
        PrintMontoDep = Nothing

        Proveedor.Text = Nothing
        Empresa.Text = Nothing
        Factura.Text = Nothing
        Plazo.Text = FormatNumber(0, 0)
        Total.Text = FormatNumber(0, 2)
        Saldo.Text = FormatNumber(0, 2)
        Label15.Text = FormatNumber(0, 2)
        Label16.Text = FormatNumber(0, 2)
        Label17.Text = FormatNumber(0, 2)
        Label22.Text = Nothing
        Label23.Text = Nothing
        Label29.Text = FormatNumber(0, 2)
        Label32.Text = FormatNumber(0, 2)
        Check1.Checked = False
        Check2.Checked = False
        Check3.Checked = False
        Check4.Checked = False
        Check5.Checked = False
        Check6.Checked = False
        Check7.Checked = False
        Combo3.Text = "Efectivo"
        Combo1.Text = Nothing
        Combo2.Text = Nothing
        Combo1.Items.Clear()
        Combo2.Items.Clear()
        Text2.Text = Nothing
        Text3.Text = Nothing
        Text4.Text = Nothing
        Text5.Text = FormatNumber(0, 2)
        Text6.Text = Nothing
        Text7.Text = Nothing
        Text8.Text = FormatNumber(0, 2)

        xOrdLote = False

        Frame4.Visible = False
        Frame5.Visible = False
        Frame6.Visible = False

        FecComp = Today

        Frame3.Visible = False
        ValChk = False
        Command4.Enabled = False
        Label15.Visible = False
        Label16.Visible = False
        Label17.Visible = False
        Label29.Visible = False
        Text6.Visible = False
        Text2.Visible = True

        MSFlexGrid1.Rows.Clear()
        MSFlexGrid2.Rows.Clear()

        ' With no company chosen yet, company "00001" is used.
        If xCod_Tit = Nothing Then
            xCod_Tit = "00001"
        End If
        With Rx
            .Open("Select *FROM GEMPRESA Where Cod_Emp = '" & Replace(xCod_Tit, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not .EOF Then
                ' Any non-null USUARIO blocks the process, whichever user holds it.
                If Not IsDBNull(.Fields("Usuario").Value) Then
                    MsgBox("Proceso tomado por el usuario " & .Fields("Usuario").Value & " Favor intente más tarde", MsgBoxStyle.Information)
                    Procede = False
                End If
                If IsDBNull(.Fields("Usuario").Value) Then
                    Dim xAfectados As Object = Nothing
                    ' The update only matches while USUARIO is still null, so when two users race,
                    ' only one of them changes the row. The affected-row count coming back as 0
                    ' means another user took the lock between the read and the update.
                    Cn.Execute("Update GEMPRESA set USUARIO = '" & Replace(innCod_Usu, "'", "''") & "' Where Cod_Emp = '" & Replace(xCod_Tit, "'", "''") & "' and USUARIO is null", xAfectados)
                    If CInt(xAfectados) = 0 Then
                        MsgBox("Proceso tomado por otro usuario. Favor intente más tarde", MsgBoxStyle.Information)
                        Procede = False
                    End If
                End If

                ' The next voucher number is one past the stored last one, or 1 when none is
                ' stored. If the company row is missing, xUltComEg keeps its old value.
                If Not IsDBNull(.Fields("ULT_COMP").Value) Then
                    xUltComEg = .Fields("ULT_COMP").Value + 1
                Else
                    xUltComEg = 1
                End If
            End If
            .Close()
        End With

        'Datos de las cuentas del titular de la empresa seleccionada
        With Rx
            ' Accounts come sorted by bank code, so comparing each row with the previous bank adds
            ' each bank name once. For example, accounts at banks 01, 01 and 02 add two names.
            .Open("Select *FROM SUCTA Where COD_Emp = '" & Replace(xCod_Tit, "'", "''") & "' and STATUS is null order by COD_BANC", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            Do While Not .EOF
                If xCod_Ban <> .Fields("Cod_Banc").Value Then
                    xCod_Ban = .Fields("Cod_Banc").Value
                    With Rc
                        .Open("Select *FROM SUBAN Where cod_Banc = '" & Replace(xCod_Ban, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        If Not .EOF Then
                            Combo1.Items.Add(.Fields("NOM_BANC").Value)
                        End If
                        .Close()
                    End With
                End If
                .MoveNext()
            Loop
            .Close()
        End With
        ' Cleared so that no bank code from this loop remains as the selected bank.
        xCod_Ban = Nothing
        'confirmación y numeración de pagos
        With Rc
            ' Rows are sorted newest first, so the first row holds the highest payment number.
            ' Payments 1, 2 and 3 give 4 as the next number; no payments gives 1.
            .Open("Select *FROM CTAPAG_1 Where ID = '" & Replace(Text1.Text, "'", "''") & "' order by Nro_Pago DESC", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If .EOF Then
                xNroPaCTA = 1
            ElseIf Not .EOF Then
                xNroPaCTA = .Fields("Nro_Pago").Value + 1
            End If
            .Close()
        End With
    End Sub

    ''' <summary>
    ''' Validates the payment line described by the form and appends it to MSFlexGrid2. It then
    ''' lowers the amount still to be assigned and resets the entry controls for the next line.
    ''' Every check runs and each failure shows its own message, so several messages can appear for
    ''' one attempt.
    ''' </summary>
    Sub AddPago()
        Try
            Procede = True
            ' The amount still to assign starts from the outstanding balance the first time, and
            ' then carries over between calls.
            If xAddpago = Nothing Then
                xAddpago = Convert.ToDouble(Saldo.Text)
            End If

            xMonPago = Text2.Text

            ' Blocks the line when the grid already has more than five rows.
            If MSFlexGrid2.RowCount > 5 Then
                MsgBox("No puedes selecciona más formas de pago para esta orden", MsgBoxStyle.Information)
                Procede = False
            End If

            If Text6.Text = Nothing Then
                MsgBox("Selecciones beneficiario para el pago", MsgBoxStyle.Information)
                Procede = False
            End If

            ' Reference, bank and account are only required for types above 0; type 0 is cash.
            If Text3.Text = Nothing And xTpoPagoF > 0 Then
                MsgBox("Selecciones referencia de pago", MsgBoxStyle.Information)
                Procede = False
            End If

            ' Rejects an amount larger than what remains to be assigned.
            If xAddpago < xMonPago Then
                MsgBox("Verifique el monto de pago", MsgBoxStyle.Information)
                Procede = False
            End If

            If Combo1.Text = Nothing And xTpoPagoF > 0 Then
                MsgBox("Seleccione institución financiera", MsgBoxStyle.Information)
                Procede = False
            End If

            If Combo2.Text = Nothing And xTpoPagoF > 0 Then
                MsgBox("Seleccione cuenta bancaria", MsgBoxStyle.Information)
                Procede = False
            End If

            If Combo3.Text = Nothing Then
                MsgBox("Seleccione forma de Pago", MsgBoxStyle.Information)
                Procede = False
            End If

            ' Types 0 and 1 are allowed only once per order, which is checked by comparing column
            ' 0 of each existing row.
            If xTpoPagoF = 0 Or xTpoPagoF = 1 Then
                For Each X As DataGridViewRow In MSFlexGrid2.Rows
                    If X.Cells(0).Value = Convert.ToString(xTpoPagoF) Then
                        MsgBox("Ya seleccionaste forma de pago [" & Combo3.Text & "]", MsgBoxStyle.Information)
                        Procede = False
                    End If
                Next
            End If

            If Procede = True Then

                Dim xItemc4 As DataGridViewCell = MSFlexGrid2.CurrentCell
                Dim rowIDX As Integer = Nothing
                Dim i As Integer = rowIDX

                ' The columns are: type, bank code, account, reference, amount, invoice ID, and
                ' the balance minus this line's amount.
                i = MSFlexGrid2.Rows.Add(1)
                MSFlexGrid2.Rows.Item(i).Cells(0).Value = xTpoPagoF
                MSFlexGrid2.Rows.Item(i).Cells(1).Value = xCod_Ban
                MSFlexGrid2.Rows.Item(i).Cells(2).Value = Combo2.Text
                MSFlexGrid2.Rows.Item(i).Cells(3).Value = Text3.Text
                MSFlexGrid2.Rows.Item(i).Cells(4).Value = Text2.Text
                MSFlexGrid2.Rows.Item(i).Cells(5).Value = Text1.Text
                MSFlexGrid2.Rows.Item(i).Cells(6).Value = Convert.ToDouble(Saldo.Text) - xMonPago

                ' Cash and cheque totals are replaced, since only one line of each is allowed.
                ' Deposit and transfer totals accumulate over several lines.
                If xTpoPagoF = 0 Then
                    PrintMontoEfe = Text2.Text
                End If

                If xTpoPagoF = 1 Then
                    PrintMontoChe = Text2.Text
                    PrintBancoChe = xCod_Ban
                End If

                If xTpoPagoF = 2 Then
                    PrintMontoDep = PrintMontoDep + Text2.Text
                End If

                If xTpoPagoF = 3 Then
                    PrintMontoTra = PrintMontoTra + Text2.Text
                End If
                PrintBenefChe = Text6.Text
                ' For example, with Saldo 500.00, a first line of 200 leaves 300 to assign and
                ' Label32 at 200. A second line of 300 brings Label32 to 500, which equals Saldo,
                ' so Text2 is set to 0 and hidden.
                xAddpago = xAddpago - xMonPago
                Label32.Text = Convert.ToDouble(Label32.Text) + xMonPago
                Text2.Text = xAddpago
                If Convert.ToDouble(Label32.Text) = Convert.ToDouble(Saldo.Text) Then
                    Text2.Text = 0
                    Text2.Visible = False
                End If
                ' The save lowers this line's account's balance, so the account and balance outlive
                ' the reset to Efectivo, whose handler clears them. The cheque's number stays in its
                ' line, not in the box a cash line after it copies.
                Dim xCtaChe As String = xCodCtaB, xSalChe As Double = xMonFinCta
                Combo1.Text = Nothing
                Combo2.Text = Nothing
                Text3.Text = Nothing
                Combo3.Text = "Efectivo"
                xCodCtaB = xCtaChe : xMonFinCta = xSalChe
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Releases every GEMPRESA lock held by this user, not just the current company's. The query
    ''' first checks whether any such lock exists and only then runs the update.
    ''' </summary>
    Private Sub frmOrdenPago_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Text1.Enabled = True
        Text1.Text = Nothing
        With Rc
            .Open("Select *FROM GEMPRESA Where USUARIO = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not .EOF Then
                Cn.Execute("Update GEMPRESA set USUARIO = null Where USUARIO = '" & Replace(innCod_Usu, "'", "''") & "'")
            End If
            .Close()
        End With
    End Sub

    ''' <summary>
    ''' Escape releases this user's locks and then resets the form before closing. Limpiar may take
    ''' the company lock again, but the FormClosed handler raised by the close releases it once
    ''' more.
    ''' </summary>
    Private Sub frmOrdenPago_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            With Rc
                .Open("Select *FROM GEMPRESA Where USUARIO = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    Cn.Execute("Update GEMPRESA set USUARIO = null Where USUARIO = '" & Replace(innCod_Usu, "'", "''") & "'")
                End If
                .Close()
            End With
            Limpiar()
            Me.Close()
        End If
    End Sub
End Class
