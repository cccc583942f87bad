' Handles the payment-order form's button and checkbox events. These cover switching to batch
' payment, releasing the current user's company rows, voiding a voucher, and applying or reversing
' withholdings on the grid rows marked "SI". Check1, Check2 and Check3 each look up the invoice
' whose id sits in grid column 8. Each subtracts a percentage of that invoice from Saldo and keeps
' the running total in a form-level field (xRetChk1, xRetChk2, xRetChk3), so unchecking can add
' exactly that amount back. Check7 depends on Check2 having been checked, because Check2 fills
' xRetChk7. After each change Text2 mirrors Saldo, and a True ValChk makes a checkbox handler skip
' its recalculation once.
Imports ADODB
Partial Public Class frmOrdenPago
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form into batch payment mode after the user confirms. It needs a company in Empresa
    ''' and a visible Label3; when Label3 is hidden it refuses with a message for expense orders. On
    ''' OK the four withholding boxes are unchecked and enabled, Frame4 shows the company and
    ''' supplier, and PagMulti0 runs. Cancel sets xOrdLote to False and leaves the form unchanged.
    ''' </summary>
    Private Sub PagMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PagMulti.Click
        Dim Res2 As DialogResult
        Try
            If Empresa.Text = Nothing Then
                MsgBox("Seleccione empresa antes de continuar", MsgBoxStyle.Information)
                Exit Sub
            End If
            If Label3.Visible = False Then
                MsgBox("Opción no disponible para órdenes de egresos", MsgBoxStyle.Information)
                Exit Sub
            End If
            If Empresa.Text = Nothing Then
                MsgBox("Seleccione[ENTER] Antes hasta que aparezca la información de Orden de Pago", MsgBoxStyle.Information)
                Text1.Focus()
                Exit Sub
            End If
            Res2 = MessageBox.Show("Importante... si va a realizar abonos a una factura, no puedes seleccionar " + " opción por lote ", " Orden - Pago ", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
            If Res2 = Windows.Forms.DialogResult.OK Then
                ' Turning off a box that is checked raises its CheckedChanged handler. For Check1
                ' to Check3, that handler adds the stored withholding back to Saldo when ValChk is
                ' False.
                Check1.Checked = False
                Check2.Checked = False
                Check3.Checked = False
                Check7.Checked = False
                If Check1.Enabled = False Then Check1.Enabled = True
                If Check2.Enabled = False Then Check2.Enabled = True
                If Check3.Enabled = False Then Check3.Enabled = True
                If Check7.Enabled = False Then Check7.Enabled = True

                Frame4.Visible = True
                Label23.Text = Empresa.Text
                Label22.Text = Proveedor.Text

                Call PagMulti0()
                ' Set only after PagMulti0 returns; if PagMulti0 throws, the Catch below runs and
                ' xOrdLote keeps its previous value.
                xOrdLote = True
            Else
                xOrdLote = False
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Frame6 is shown here and hidden again by Abortar_Click.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Frame6.Visible = True
    End Sub
    ''' <summary>
    ''' Re-enables the entry field and clears USUARIO on the GEMPRESA rows held by the current user,
    ''' then resets the form through Limpiar. Limpiar runs whether or not any row was found.
    ''' </summary>
    Private Sub Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Refresh.Click
        Text1.Text = Nothing
        Text1.Enabled = True

        Dim Rc As ADODB.Recordset = ConexionesBD.Rc

        ' Single quotes in the user code are doubled so the value stays inside the SQL literal,
        ' for example ab'c becomes ab''c.
        Rc.Open("Select *FROM GEMPRESA Where USUARIO = " & "'" & Replace(innCod_Usu, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
        ' When any company row matches the current user, USUARIO is cleared on the rows held by
        ' that user.
        If Rc.EOF = False Then Cn.Execute("Update GEMPRESA set USUARIO = null Where USUARIO = " & "'" & Replace(innCod_Usu, "'", "''") & "'")
        Rc.Close()
        ' Only the local variable is cleared here; the recordset was already closed on the line
        ' before.
        Rc = Nothing
        Call Limpiar()
    End Sub
    Private Sub btAddPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddPago.Click
        Call AddPago()
    End Sub
    Private Sub Command5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command5.Click
        Me.Close()
    End Sub
    Private Sub Abortar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abortar.Click
        Frame6.Visible = False
    End Sub
    ''' <summary>
    ''' Voids voucher Text7 after a Yes. For each CTAPAG_1 row whose Nota matches, it loads the
    ''' row's ID, Ref_Pago and Factura into the form and reads the check's beneficiary from SUCTA_1.
    ''' With PrivMOD "Y" it zeroes Pago and sets Tipo_Pago to 8 in CTAPAG_1. It returns the check to
    ''' PENDIENTE with its date, amount and beneficiary nulled, sets CTAPAG STATUS to 'A', and
    ''' writes an AUDITORIA row.
    ''' </summary>
    Private Sub Anular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Anular.Click
        Dim Res2 As DialogResult
        Dim xAnulado As Boolean = False
        Dim Rs As ADODB.Recordset
        Dim Rc As ADODB.Recordset

        Try
            Res2 = MessageBox.Show("seguro en anular comprobante Nro. " + Text7.Text + "?",
                    " Orden - Pago ", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Res2 = Windows.Forms.DialogResult.Yes Then
                Rs = ConexionesBD.Rs
                Rs.Open("Select *FROM CTAPAG_1 Where Nota = " & "'" & Replace(Text7.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                ' With no match the loop body never runs, so xAnulado stays False and the form is
                ' not cleared.
                If Rs.EOF = True Then MsgBox("Registro inexistente", MsgBoxStyle.Information)
                Do While Not Rs.EOF
                    Text1.Text = Rs("ID").Value
                    Text3.Text = Rs("Ref_Pago").Value
                    Factura.Text = Rs("Factura").Value
                    Rc = ConexionesBD.Rc
                    Rc.Open(" Select *FROM SUCTA_1 Where Nro_Che = " & "'" & Replace(Text3.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    If Rc.EOF = False Then
                        ' The beneficiary is read before the SUCTA_1 update below nulls it. A NULL
                        ' beneficiary leaves Empresa unchanged.
                        If IsDBNull(Rc("Beneficiario").Value) = False Then Empresa.Text = Rc("Beneficiario").Value
                    End If
                    Rc.Close()
                    Rc = Nothing
                    If PrivMOD = "Y" Then
                        ' This update filters on NOTA rather than on the row's ID, so every pass
                        ' of the loop rewrites all rows of the voucher with the same values.
                        Cn.Execute("Update CTAPAG_1 set Pago = " & "'" & CType(0, Integer) & "'" & ", Tipo_Pago = " &
                                            "'" & CType(8, Integer) & "' Where NOTA = '" & Replace(Text7.Text, "'", "''") & "'")
                        Cn.Execute("Update SUCTA_1 set ESTADO = 'PENDIENTE', FECHA = NULL, MONTO = NULL," &
                        " BENEFICIARIO = NULL Where NRO_CHE = '" & Replace(Text3.Text, "'", "''") & "'")
                        Cn.Execute("Update CTAPAG set STATUS = 'A' Where ID = '" & Replace(Text1.Text, "'", "''") & "'")
                        ' Saldo goes into MONTO and Total into TOTAL, and the user is stored as
                        ' code-name. If Saldo or Total cannot be converted to a number, the Catch
                        ' below shows the error after the three updates above have already run.
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO," &
                            "IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (" & "'" & Replace(Me.Text, "'", "''") & "','" & "REGISTRO ANULADO" & "','" &
                                "Factura" & "','" & "ID-" & Replace(Text1.Text, "'", "''") & "','" & Replace(Comprobante.Text, "'", "''") & "','" & Replace(Factura.Text, "'", "''") & "','" & Convert.ToDouble(Saldo.Text) & "',NULL,'" &
                                Convert.ToDouble(Total.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
                        xAnulado = True
                    ElseIf PrivMOD = "N" Then
                        MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                    End If
                    Rs.MoveNext()
                Loop
                Rs.Close()
                Rs = Nothing
            End If

            ' Shown only when at least one row was updated.
            If xAnulado Then
                MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)
                Call Limpiar()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Applies or reverses the IVA withholding. When checked, each selected row's CTAPAG Impuesto
    ''' is added to the total shown on Label15. The withholding is Impuesto times aImpuFac over 100,
    ''' written to column 5 and subtracted from Saldo. For example, a tax of 160 at aImpuFac 75
    ''' gives 120, so a Saldo of 1,000.00 becomes 880.00. When unchecked, xRetChk1 is added back to
    ''' Saldo and column 5 is cleared.
    ''' </summary>
    Private Sub Check1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.CheckedChanged
        Dim Cell As DataGridViewCell
        Dim iColumn As Integer
        Dim iRow As Integer
        Dim xAcumIVA As Double
        Dim xRetFac As Double
        Dim xNroChk As String
        Dim xIvaChk As Double
        Try
            MSFlexGrid1.Focus()
            Cell = MSFlexGrid1.CurrentCell
            iColumn = Nothing
            iRow = Nothing
            ' A value above zero in Label32 locks the order, so the box is forced back off before
            ' anything is recalculated.
            If Convert.ToDouble(Label32.Text) > 0 Then
                MsgBox("No puedes modificar orden", MsgBoxStyle.Information)
                Check1.Checked = False : Exit Sub
            End If

            ' When ValChk is True the recalculation is skipped, but Text2 is still refreshed and
            ' ValChk is reset to False below, so the flag suppresses only one event.
            If ValChk = False Then
                Dim Rs As ADODB.Recordset
                Dim Rc As ADODB.Recordset
                If Check1.Checked = True Then
                    'Cargando retención IVA
                    For Each row As DataGridViewRow In MSFlexGrid1.Rows  'recorre fila por fila
                        If Convert.ToString(row.Cells(0).Value) = "SI" Then
                            Text1.Text = Convert.ToDouble(row.Cells(8).Value)
                            Rs = ConexionesBD.Rs
                            Rs.Open("Select *FROM CTAPAG Where Id = '" & Text1.Text & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                            ' If the id has no CTAPAG row, xImpuFac keeps whatever value it held
                            ' before, and that value is used for this row.
                            If Rs.EOF = False Then xImpuFac = Rs("Impuesto").Value
                            Rs.Close()
                            Rs = Nothing
                            Rc = ConexionesBD.Rs
                            Rc.Open("Select *FROM CTANC Where Id = '" & Text1.Text & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                            Do While Not Rc.EOF
                                xNroChk = Rc("Nota").Value
                                xIvaChk = Rc("Impuesto").Value
                                Rc.MoveNext()
                            Loop
                            Rc.Close()
                            Rc = Nothing

                            xAcumIVA += xImpuFac

                            Label15.Visible = True
                            Label15.Text = "Sobre" + Convert.ToString(xAcumIVA) ' sobre el IVA del Pago Neto Calculado

                            xRetFac = xImpuFac * aImpuFac / 100

                            Saldo.Text = FormatNumber(Convert.ToDouble(Saldo.Text) - xRetFac, 2)

                            ' Keeps the total subtracted so that the unchecked branch can restore
                            ' exactly that amount.
                            xRetChk1 += xRetFac

                            row.Cells(5).Value = xRetFac
                        End If
                    Next
                    ' After the loop xImpuFac holds the summed tax of all selected rows, not only
                    ' the last row's tax.
                    xImpuFac = xAcumIVA
                Else
                    Label15.Visible = False

                    ' Saldo is not passed through FormatNumber here; only Text2 below gets two
                    ' decimals.
                    Saldo.Text = Convert.ToDouble(Saldo.Text) + xRetChk1

                    xRetChk1 = 0

                    For Each row As DataGridViewRow In MSFlexGrid1.Rows  'recorre fila por fila
                        If Convert.ToString(row.Cells(0).Value) = "SI" Then
                            row.Cells(5).Value = Nothing
                        End If
                    Next
                End If
            End If

            Text2.Text = FormatNumber(Convert.ToDouble(Saldo.Text), 2)

            ValChk = False
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Applies or reverses the ISLR withholding, with the same flow as Check1. It uses the CTAPAG
    ''' monto and the rate aMontFac, writes to column 6 and keeps its total in xRetChk2. For
    ''' example, a monto of 10,000 at aMontFac 2 gives 200, and because 200 exceeds an aISLRReb of
    ''' 50, the 200 is also added to xRetChk7 for Check7.
    ''' </summary>
    Private Sub Check2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check2.CheckedChanged
        Dim Cell As DataGridViewCell
        Dim iColumn As Integer
        Dim iRow As Integer
        Dim xAcumMnt As Double
        Dim xRetFac As Double
        Try
            MSFlexGrid1.Focus()
            Cell = MSFlexGrid1.CurrentCell
            iRow = Nothing
            iColumn = Nothing
            If Convert.ToDouble(Label32.Text) > 0 Then
                MsgBox("No puedes modificar orden", MsgBoxStyle.Information)
                Check2.Checked = False : Exit Sub
            End If

            ' xRetChk7 is cleared on every call that passes the lock check, including unchecking
            ' and ValChk-suppressed calls, so Check7 sees only the amounts from the latest checked
            ' pass.
            xRetChk7 = 0
            If ValChk = False Then
                Dim Rs As ADODB.Recordset

                If Check2.Checked = True Then
                    'Cargando retención ISLR, traer la factura y tomar el monto
                    'para calcular el ISLR
                    For Each row As DataGridViewRow In MSFlexGrid1.Rows  'recorre fila por fila
                        If Convert.ToString(row.Cells(0).Value) = "SI" Then
                            Text1.Text = Convert.ToDouble(row.Cells(8).Value)
                            Rs = ConexionesBD.Rs
                            Rs.Open("Select *FROM CTAPAG Where Id = '" & Text1.Text & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                            If Rs.EOF = False Then xMontFac = Rs("monto").Value
                            Rs.Close()
                            Rs = Nothing
                            xAcumMnt += xMontFac
                            Label16.Visible = True
                            Label16.Text = "Sobre" + Convert.ToString(xAcumMnt)
                            xRetFac = xMontFac * aMontFac / 100
                            Saldo.Text = FormatNumber(Convert.ToDouble(Saldo.Text) - xRetFac, 2)
                            xRetChk2 += xRetFac
                            row.Cells(6).Value = xRetFac
                            If xRetFac - aISLRReb > 0 Then xRetChk7 += xRetFac 'Para el ISLR sustraendo
                        End If
                    Next
                    ' Leaves xMontFac as the summed amount of the selected invoices. Check3 tests
                    ' this field before it reloads it.
                    xMontFac = xAcumMnt
                Else
                    Label16.Visible = False
                    Saldo.Text = Convert.ToDouble(Saldo.Text) + xRetChk2
                    xRetChk2 = 0
                    For Each row As DataGridViewRow In MSFlexGrid1.Rows  'recorre fila por fila
                        If Convert.ToString(row.Cells(0).Value) = "SI" Then
                            row.Cells(6).Value = Nothing
                        End If
                    Next
                End If
            End If
            Text2.Text = FormatNumber(Convert.ToDouble(Saldo.Text), 2)
            ValChk = False
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Applies or reverses the municipal activities withholding named in the comment below, at rate
    ''' aNetoFac. It writes to column 7 and keeps its total in xRetChk3. For example, a monto of
    ''' 10,000 at aNetoFac 0.1 gives 10. It refuses while xMontFac or aNetoFac is zero.
    ''' </summary>
    Private Sub Check3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check3.CheckedChanged
        Dim Cell As DataGridViewCell
        Dim iColumn As Integer
        Dim iRow As Integer
        Dim xAcumMnt As Double
        Dim xRetFac As Double
        Try
            MSFlexGrid1.Focus()
            Cell = MSFlexGrid1.CurrentCell
            iColumn = Nothing
            iRow = Nothing
            If Convert.ToDouble(Label32.Text) > 0 Then
                MsgBox("No puedes modificar orden", MsgBoxStyle.Information)
                Check3.Checked = False : Exit Sub
            End If
            ' xMontFac is tested with the value it holds at click time, such as the sum left by
            ' Check2, before the loop below reloads it row by row.
            If xMontFac = 0 Then
                Check3.Checked = False
                MsgBox("Monto no cargado en Factura", MsgBoxStyle.Information)
                Exit Sub
            End If

            If aNetoFac = 0 Then
                Check3.Checked = False
                MsgBox("Alícuota no cargado en el proveedor", MsgBoxStyle.Information)
                Exit Sub
            End If
            If ValChk = False Then
                Dim Rs As ADODB.Recordset

                If Check3.Checked = True Then
                    'traer la factura y tomar el monto
                    'para calcular el Actividades urbanas 1X1000

                    For Each row As DataGridViewRow In MSFlexGrid1.Rows  'recorre fila por fila
                        If Convert.ToString(row.Cells(0).Value) = "SI" Then
                            Text1.Text = Convert.ToDouble(row.Cells(8).Value)
                            Rs = ConexionesBD.Rs
                            Rs.Open("Select *FROM CTAPAG Where Id = '" & Text1.Text & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                            If Rs.EOF = False Then xMontFac = Rs("monto").Value
                            Rs.Close()
                            Rs = Nothing

                            xAcumMnt += xMontFac
                            Label17.Visible = True
                            Label17.Text = "Sobre" + Convert.ToString(xAcumMnt)
                            xRetFac = xMontFac * aNetoFac / 100
                            Saldo.Text = FormatNumber(Convert.ToDouble(Saldo.Text) - xRetFac, 2)
                            xRetChk3 += xRetFac
                            row.Cells(7).Value = xRetFac
                        End If
                    Next
                    xMontFac = xAcumMnt
                Else
                    Label17.Visible = False
                    Saldo.Text = Convert.ToDouble(Saldo.Text) + xRetChk3
                    xRetChk3 = 0
                    For Each row As DataGridViewRow In MSFlexGrid1.Rows  'recorre fila por fila
                        If Convert.ToString(row.Cells(0).Value) = "SI" Then
                            row.Cells(7).Value = Nothing
                        End If
                    Next
                End If
            End If
            Text2.Text = FormatNumber(Convert.ToDouble(Saldo.Text), 2)
            ValChk = False
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' When checked, the beneficiary Text6 takes the supplier name and is hidden. When unchecked,
    ''' Text6 is emptied, shown and focused so a different beneficiary can be typed.
    ''' </summary>
    Private Sub Check6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6.CheckedChanged
        If Check6.Checked = True Then
            Text6.Text = Proveedor.Text
            Text6.Visible = False
        End If
        If Check6.Checked = False Then
            Text6.Text = Nothing
            Text6.Visible = True
            Text6.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Applies the ISLR deduction (sustraendo) on top of Check2. When checked, xRetChk7IVA becomes
    ''' xRetChk7 minus aISLRReb, and if the case applies, aISLRReb is added back to Saldo. For
    ''' example, with xRetChk7 at 200 and aISLRReb at 50, xRetChk7IVA is 150 and a Saldo of 880.00
    ''' becomes 930.00. When unchecked, aISLRReb is subtracted again.
    ''' </summary>
    Private Sub Check7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check7.CheckedChanged
        Try
            If Convert.ToDouble(Label32.Text) > 0 Then
                MsgBox("No puedes modificar orden", MsgBoxStyle.Information)
                Check7.Checked = False : Exit Sub
            End If

            If Check2.Checked = True Then 'Se evalúa si fue puesto el click en retención ISLR.

                If Check7.Checked = True Then
                    Label29.Visible = True
                    Label29.Text = "Sobre" + Convert.ToString(xRetChk7)
                    xRetChk7IVA = xRetChk7 - aISLRReb

                    If xRetChk7IVA < 0 Or aISLRReb = 0 Then
                        MsgBox("Sujeto no aplica para sustraendo de ISLR", MsgBoxStyle.Information)
                        Label29.Visible = False
                        ' This assignment re-enters the handler's unchecked branch before the
                        ' reset below. At that point xRetChk7IVA is still negative or aISLRReb is
                        ' zero, so the nested call takes nothing off Saldo.
                        Check7.Checked = False
                        xRetChk7IVA = 0
                        Exit Sub
                    End If
                    Saldo.Text = FormatNumber(Convert.ToDouble(Saldo.Text) + aISLRReb, 2)
                Else
                    Label29.Visible = False
                    ' Reverses the amount added above. Saldo returns to its value after the ISLR
                    ' withholding. A negative xRetChk7IVA means nothing was added.
                    If xRetChk7IVA >= 0 Then Saldo.Text = FormatNumber(Convert.ToDouble(Saldo.Text) - aISLRReb, 2)
                    xRetChk7IVA = 0
                End If
            Else
                ' Check7 cannot stay on without Check2, so the box is forced back off.
                MsgBox("Factura no aplica para el cálculo de retención de ISLR", MsgBoxStyle.OkOnly)
                Check7.Checked = False
            End If

            Text2.Text = FormatNumber(Convert.ToDouble(Saldo.Text), 2)
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub Combo1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo1.KeyPress
        func.enter(e)
    End Sub
End Class
