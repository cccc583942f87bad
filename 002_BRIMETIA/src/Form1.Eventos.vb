Imports System.IO
imports TfhkaNet.IF
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports DevExpress.XtraBars 'Libreria que contiene el componente tooltip

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub txtTar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTar.KeyPress
        Try
            If e.KeyChar = Chr(13) Then
                Cod_Pago = "3"
                ' The CalPrecio result is written back so the checks below work on the normalized
                ' text.
                txtTar.Text = CalPrecio(txtTar.Text)
                If txtTar.Text > 0 Then
                    InsTar()
                Else
                    txtDep.Focus()
                End If
                ' Limp_Trans runs when the amount is zero or below Label24. For example, 50
                ' against 100 gives -50 and clears; 100 against 100 gives 0 and keeps. Both
                ' operands are converted implicitly from text.
                If (txtTar.Text - Label24.Text) < 0 Or txtTar.Text = 0 Then Limp_Trans()
                Cal_Dif()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub
    Private Sub txtDep_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDep.KeyPress
        Try
            If e.KeyChar = Chr(13) Then
                Cod_Pago = "6"
                txtDep.Text = CalPrecio(txtDep.Text)
                If txtDep.Text > 0 Then
                    InsDep()
                Else
                    txtDiv.Focus()
                End If
                If (txtDep.Text - Label24.Text) < 0 Or txtDep.Text = 0 Then Limp_Trans()
                Cal_Dif()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub txtDiv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDiv.KeyPress
        If e.KeyChar = Chr(13) Then
            Cod_Pago = "4"
            txtDiv.Text = CalPrecio(txtDiv.Text)
            ' No insert is made here, and focus always moves on to txtNot whatever the amount.
            txtNot.Focus()
            If (txtDiv.Text - Label24.Text) < 0 Or txtDiv.Text = 0 Then Limp_Trans()
            Cal_Dif()
        End If
    End Sub
    Private Sub txtNot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNot.KeyPress
        If e.KeyChar = Chr(13) Then
            Cod_Pago = "11"
            txtNot.Text = CalPrecio(txtNot.Text)
            If txtNot.Text > 0 Then
                InsNot()
            Else
                txtRet.Focus()
            End If
            If (txtNot.Text - Label24.Text) < 0 Or txtNot.Text = 0 Then Limp_Trans()
            Cal_Dif()
        End If
    End Sub
    Private Sub txtRet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRet.KeyPress
        If e.KeyChar = Chr(13) Then
            Cod_Pago = "16"
            txtRet.Text = CalPrecio(txtRet.Text)
            If txtRet.Text > 0 Then
                InsRet()
            Else
                ' A zero retention moves focus to Control if it is shown, otherwise to
                ' btActualiza.
                If Control.Visible = True Then
                    Control.Focus()
                End If
                If Control.Visible = False Then btActualiza.Focus()
            End If
            If (txtRet.Text - Label24.Text) < 0 Or txtRet.Text = 0 Then Limp_Trans()
            Cal_Dif()
        End If
    End Sub
    Private Sub txtdoc_finan_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdoc_finan.KeyPress
        ' The key is filtered first, so Enter still reaches the check below.
        func.SoloNumeros(e)

        If e.KeyChar = Chr(13) Then
            If txtcod_valid.Enabled Then
                txtcod_valid.Focus()
            Else
                txtmonto.Focus()
            End If
        End If
    End Sub

    Private Sub txtcod_valid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcod_valid.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
    End Sub

    Private Sub txtmonto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmonto.KeyPress
        Try
            func.soloPrecio(e)

            If e.KeyChar = Chr(13) Then
                Acep_Pago()
                ' Combo3 gets focus only if Frame5 is still visible after Acep_Pago.
                If Frame5.Visible = True Then Combo3.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Int16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Int16.MouseMove
        ' The hover swap between Int16 and Int24 only happens when sIGTF is "x".
        If sIGTF = "x" Then
            Int16.Visible = False
            Int24.Visible = True
        End If
    End Sub

    Private Sub Frame3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Frame3.MouseMove, Me.MouseMove
        ' Leaving the icon for Frame3 or the form hides the payment list and restores Int16.
        If sIGTF = "x" Then
            Frame6.Visible = False
            Int16.Visible = True
            Int24.Visible = False
        End If
    End Sub

    Private Sub Int24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Int24.Click
        Try
            Dim X As Integer, y As Integer

            Frame6.Visible = True
            DataGridView2.Focus()
            X = Me.DataGridView2.CurrentCellAddress.X
            y = Me.DataGridView2.CurrentCellAddress.Y
            DataGridView2.Rows.Clear()
            With Rs
                ' Single quotes in Tpo_Vta are doubled so the SQL literal stays closed. Nro_Docu
                ' is a Double and is concatenated as its text form. Only Cod_Pago "4" rows are
                ' listed, the same code txtDiv_KeyPress sets.
                .Open("Select *From PAGOS WHERE COD_PAGO = '4' and TIPO_VENTA = '" & Replace(Tpo_Vta, "'", "''") & "' and NRO_DOCU  = '" & Nro_Docu & "' and FEC_PAGO >= '28/03/2022'", Cn)
                ' When there are no rows, the shared Rs is closed before Exit Sub so the next Open
                ' on it does not fail.
                If .EOF Then
                    Frame6.Visible = False
                    MsgBox("No existen pagos parciales en divisa", vbInformation)
                    .Close()
                    Exit Sub
                End If
                While Not .EOF
                    ' Rows.Add returns the index of the new row, so y is overwritten here and the
                    ' cell read above no longer applies.
                    y = DataGridView2.Rows.Add(1)
                    DataGridView2.Rows(y).Cells(0).Value = FormatDateTime(.Fields("FEC_PAGO").Value, vbShortDate)
                    ' For example, 12.5 shows as "$12.50" under a dot decimal separator.
                    DataGridView2.Rows(y).Cells(1).Value = "$" & FormatNumber(.Fields("MON_PAGO").Value, 2)
                    .MoveNext()
                End While
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The caller fills Label3 (document number), ConVta (condition) and Pago (amount to
            ' pay), and sets Tpo_Vta, before ShowDialog.
            Nro_Docu = Label3.Text
            Con_Doc = ConVta.Text
            Mon_Pag = Pago.Text
            ' The detail, progress and divisa-payment panels lie outside the designer's client
            ' area. They are brought in hidden, and the routines that use them show them.
            Frame5.Location = New Point(22, 140) : Frame5.Visible = False
            Frame4.Location = New Point(93, 200) : Frame4.Visible = False
            Frame6.Location = New Point(269, 280) : Frame6.Visible = False
            Int24.Visible = False
            ' The delivery note ([F8] Nota) is offered only when the branch has it enabled.
            btzcmdNotaEntr.Visible = (xNENTREGA = "x")
            Bus_Doc()
            Bus_Corr()
            Valid_Rif()
            ' Forma libre takes the next control number read by Bus_Corr. A fiscal printer is
            ' asked for its state, which Actualiza checks before printing.
            If Tpo_Imp = "N" Then Control.Text = Nro_Ref_Con
            If Tpo_Imp = "F" Then
                If CONFIG_IMP = "PF220" Or CONFIG_IMP = "PF300" Then StaPNP() Else StaHKA()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Form1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' A hidden or disabled button ignores its key, so Esc does nothing while a payment posts.
        If e.KeyCode = Keys.Escape Then Salir.PerformClick()
        If e.KeyCode = Keys.F8 Then btzcmdNotaEntr.PerformClick()
    End Sub

    Private Sub Salir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Salir.Click
        limpiar()
        Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Command2()
    End Sub

    Private Sub btInsChe_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btInsChe.Click
        InsChe()
    End Sub

    Private Sub btInsTar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btInsTar.Click
        InsTar()
    End Sub

    Private Sub btInsDep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btInsDep.Click
        InsDep()
    End Sub

    Private Sub btInsDiv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btInsDiv.Click
        InsDiv()
    End Sub

    Private Sub btInsNot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btInsNot.Click
        InsNot()
    End Sub

    Private Sub btInsRet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btInsRet.Click
        InsRet()
    End Sub

    Private Sub Combo3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo3.KeyPress
        func.enter(e)
    End Sub

    Private Sub Combo3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo3.SelectedIndexChanged
        ' In the retention panel the chosen operation gives the code: IVA is 16, ISLR is 17.
        If Cod_Pago = "16" Or Cod_Pago = "17" Then
            If Combo3.Text = "RETENCION ISLR" Then Cod_Pago = "17" Else Cod_Pago = "16"
        End If
    End Sub

    Private Sub Combo10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo10.SelectedIndexChanged
        Try
            ' The chosen currency gives its symbol and its latest rate. Without a TASACAM row the
            ' rate stays as it was, as in Bus_Doc.
            With Rc
                .Open(CrearComando("Select *from SUMON Where TIP_MONEDA = ?", Combo10.Text))
                If Not .EOF Then
                    xSimbolo = .Fields("SIMBOLO").Value
                    Label23.Text = "Monto " & xSimbolo & ". " & txtDiv.Text
                    Rx.Open(CrearComando("Select *from TASACAM Where MONEDA_DE = ? ORDER BY ID DESC", .Fields("CODIGO").Value))
                    If Not Rx.EOF Then xTasaVigen = Rx.Fields("Divisor").Value
                    Rx.Close()
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btzcmdNotaEntr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btzcmdNotaEntr.Click
        zcmdNotaEntr()
    End Sub

    Private Sub btActualiza_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btActualiza.Click

        With Rs
            ' If the order is not found, Saldo keeps its previous value.
            .Open("Select *FROM SUORD Where Nro_orden = '" & Nro_Docu & "'", Cn)
            If Not .EOF Then
                Saldo.Text = .Fields("SALDO").Value
            End If
            .Close()
        End With

        ' Blank boxes become 0 so Cal_Dif and Actualiza never convert empty text to a number.
        If Pago.Text = vbNullString Then Pago.Text = 0
        If txtEfe.Text = vbNullString Then txtEfe.Text = 0
        If txtChe.Text = vbNullString Then txtChe.Text = 0
        If txtTar.Text = vbNullString Then txtTar.Text = 0
        If txtDep.Text = vbNullString Then txtDep.Text = 0
        If txtDiv.Text = vbNullString Then txtDiv.Text = 0
        If txtNot.Text = vbNullString Then txtNot.Text = 0
        If txtRet.Text = vbNullString Then txtRet.Text = 0
        Cal_Dif()
        Actualiza()
        ' Only with Tpo_Imp "N" is the form cleared and closed here; otherwise it stays open.
        If Tpo_Imp = "N" Then
            limpiar()
            Close()
        End If

    End Sub

    Private Sub Picture6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture6.Click

        MsgBox("Favor verifique formato de Rif. V########", MsgBoxStyle.Critical)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabled first so one enable gives exactly one tick.
        Timer1.Enabled = False
        If StaPFPnp = False Then
            Act_DB_FAC()
        ElseIf StaPFPnp = True Then

            Try
                ' Timer2 is stopped so it does not also read the status file.
                Timer2.Enabled = False

                ' Ruta del archivo TXT
                Dim rutaArchivo As String = Application.StartupPath & "\StPNPDLL.TXT"

                ' Usamos un objeto StreamReader para leer el archivo línea por línea
                Dim sr As New StreamReader(rutaArchivo)

                ' Limpiamos el cuadro de texto antes de leer
                Text2.Text = Nothing

                ' Leemos cada línea del archivo hasta el final
                While sr.Peek() <> -1
                    Dim linea As String = sr.ReadLine()

                    ' Verificamos que la línea no esté vacía
                    If Not String.IsNullOrEmpty(linea) Then
                        ' Conservamos solo la primera línea no vacía

                        If Text2.Text = Nothing Then
                            ' Only the first non-empty line is kept; later lines are read and
                            ' ignored.
                            Text2.Text = linea
                        End If

                    End If
                End While

                ' Cerramos el StreamReader después de leer el archivo completo
                sr.Close()

            Catch ex As Exception
                ' Manejamos cualquier excepción que pueda ocurrir durante el proceso
                MsgBox("Se presento un problema al leer el archivo: " & ex.Message, vbCritical, "")
            End Try

            ' This runs even when reading the file failed, because the Catch only shows a message.
            Act_DB_FAC()
        End If

    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try

            Timer2.Enabled = False

            ' Ruta del archivo TXT
            Dim rutaArchivo As String = Application.StartupPath & "\StPNPDLL.TXT"

            ' Usamos un objeto StreamReader para leer el archivo línea por línea
            Dim sr As New StreamReader(rutaArchivo)

            ' Limpiamos el cuadro de texto antes de leer
            Text2.Text = Nothing

            ' Leemos cada línea del archivo hasta el final
            While sr.Peek() <> -1
                Dim linea As String = sr.ReadLine()

                ' Verificamos que la línea no esté vacía
                If Not String.IsNullOrEmpty(linea) Then
                    ' Conservamos solo la primera línea no vacía

                    If Text2.Text = Nothing Then
                        Text2.Text = linea
                    End If

                End If
            End While

            ' Cerramos el StreamReader después de leer el archivo completo
            sr.Close()

            ' Set only after the whole file was read. A missing or unreadable file leaves it False
            ' via the Catch.
            OfLinePrintFiscal = True


        Catch ex As Exception
            ' Manejamos cualquier excepción que pueda ocurrir durante el proceso
            MsgBox("Se presento un problema al leer el archivo: " & ex.Message, vbCritical, "")
            OfLinePrintFiscal = False
        End Try

        ' Re-enabled on both success and failure, so the user can always go on.
        btActualiza.Enabled = True

    End Sub

End Class
