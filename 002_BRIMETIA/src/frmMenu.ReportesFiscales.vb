' Handles the fiscal-report and configuration ribbon buttons of the main menu: X and Z fiscal
' reports, the print settings screen, accounts payable and payment concepts. Fiscal reports run
' only when Tpo_Imp is "F" and take one of two routes. For PF220 or PF300, a command file is
' written and StPNPDLL.exe is launched. For other models, the Impresora object drives the printer
' directly. A Z report is split across a button handler and a one-second timer (Timer1 or Timer2),
' which advance the shared ProgressBar1 and Frame4 and stamp the Z number on today's unassigned
' VENHIS sales. Each fiscal attempt writes an AUDITORIA row marked 'Ok' or 'Of Line'.
Imports System.IO
Imports DevExpress.XtraBars
Imports TfhkaNet.IF.VE
Partial Public Class frmMenu
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Opens the print configuration form only when the user's IMPNCDEV flag in ACCESO is "O"; any
    ''' other value shows the restricted-access message.
    ''' </summary>
    Private Sub rbtPrintFiscal_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtPrintFiscal.ItemClick
        StaRecorset()
        Dim Rs As ADODB.Recordset = ConexionesBD.Rs

        'Verifica Acceso de Usuario
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        ' With no ACCESO row for the user, xAcceso is not assigned here and keeps whatever value
        ' an earlier access check left in it.
        If Not Rs.EOF Then
            xAcceso = Rs("IMPNCDEV").Value ' Toma valores O:Autorizado N:Bloqueado
        End If
        Rs.Close() : Rs = Nothing
        '-
        If xAcceso = "O" Then
            Dim frm As frmConfigPrint
            frm = frmConfigPrint
            frm.Show()
            frm.Focus()
            ' Clearing the local variable does not close the form; the default instance stays
            ' open.
            frm = Nothing
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Prints an X report after a Yes/No confirmation and records the outcome in AUDITORIA; it does
    ''' nothing for non-fiscal setups (Tpo_Imp other than "F").
    ''' </summary>
    Private Sub rbtReporteX_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtReporteX.ItemClick

        StaRecorset()
        If Tpo_Imp = "F" Then

            ' PF220 and PF300 are driven through the external StPNPDLL.exe and a text command
            ' file; every other model goes through the Impresora object below.
            If CONFIG_IMP = "PF220" Or CONFIG_IMP = "PF300" Then

                Dim result As DialogResult = MessageBox.Show(
                                               "Procedes a generar reporte X presione si para continuar?",
                                               " Reporte fiscal registro",
                                               MessageBoxButtons.YesNo,
                                               MessageBoxIcon.Question)
                If result = Windows.Forms.DialogResult.Yes Then

                    Dim Archivo As String
                    Dim FS As StreamWriter
                    ' The command file sits beside the application executable and is rewritten on
                    ' every run, first with the connection value ConexionP and then with the
                    ' command line.
                    Archivo = Application.StartupPath & "\StPNPDLL.TXT"
                    FS = New StreamWriter(Archivo)

                    Try
                        If Not System.IO.File.Exists(Archivo) Then System.IO.File.Create(Archivo).Close()
                    Catch ex As Exception
                        MessageBox.Show(Err.Description)
                    End Try
                    FS.WriteLine(ConexionP)
                    FS.WriteLine("PFrepx")
                    FS.Close()
                    Try
                        ' UseShellExecute is True, so the program is started through the shell;
                        ' the handler neither waits for it nor reads its output.
                        Dim Proceso As New Process()
                        Dim cmdSalir As String = System.IO.Path.GetFullPath(Application.StartupPath & "\StPNPDLL.exe")
                        Proceso.StartInfo.FileName = cmdSalir
                        Proceso.StartInfo.UseShellExecute = True
                        Proceso.StartInfo.RedirectStandardOutput = False
                        Proceso.Start()
                        Proceso.Dispose()
                        ' The 'Ok' row records only that the process started, not that the report
                        ' printed; apostrophes in the user code and name are doubled so the SQL
                        ' literal stays intact.
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('.:. REPORTE FISCAL','Reporte X','Ok',null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
                    Catch ex As Exception
                        ' Reaching this handler (for example, a missing executable) logs the
                        ' attempt as 'Of Line' before showing the error.
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('.:. REPORTE FISCAL','Reporte X','Of Line',null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
                        MessageBox.Show(Err.Description)
                    End Try

                End If

            Else
                Try

                    Dim result As DialogResult = MessageBox.Show(
                                               "Procedes a generar reporte X presione si para continuar?",
                                               " Reporte fiscal registro",
                                               MessageBoxButtons.YesNo,
                                               MessageBoxIcon.Question)

                    'Aquí preguntamos si se selecciono que SI.
                    If result = Windows.Forms.DialogResult.Yes Then
                        ' OpenFpCtrl is given the port held in ConexionP; a False result means no
                        ' report is sent and no audit row is written.
                        Respuesta = Impresora.OpenFpCtrl(ConexionP)
                        If Respuesta Then
                            Impresora.PrintXReport()
                            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('.:. REPORTE FISCAL','Reporte X','Ok',null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
                        Else
                            MsgBox(My.Resources.texto.errorPort, MsgBoxStyle.Critical)
                        End If
                        ' The port is closed whether or not it opened, so the next report can open
                        ' it again.
                        Impresora.CloseFpCtrl()
                    End If

                Catch ex As Exception
                    ' Closing here covers an exception thrown after the port was opened, such as
                    ' one from PrintXReport.
                    Impresora.CloseFpCtrl()
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('.:. REPORTE FISCAL','Reporte X','Of Line',null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
                    MessageBox.Show(My.Resources.texto.puertocerrado, "The Factory HKA - Venezuela")

                End Try

            End If
        Else
            MsgBox("Modulo no Disponible", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Starts a Z report in two phases: this handler does the first steps and enables a timer, and
    ''' the timer's Tick handler finishes one second later.
    ''' </summary>
    Private Sub rbtReporteZ_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtReporteZ.ItemClick

        StaRecorset()

        ' Resetting ProgressBar1 to 0 starts a fresh run; each later step adds 1, four steps on
        ' the PF220/PF300 path and five on the direct path.
        ProgressBar1.Value = 0
        Dim result As DialogResult

        Dim TodayZ As Date
        Dim NumZ As Integer

        If Tpo_Imp = "F" Then

            If CONFIG_IMP = "PF220" Or CONFIG_IMP = "PF300" Then

                result = MessageBox.Show(
                                               "Procedes a generar reporte Z presione si para continuar?",
                                               " Reporte fiscal registro",
                                               MessageBoxButtons.YesNo,
                                               MessageBoxIcon.Question)

                If result = Windows.Forms.DialogResult.Yes Then

                    ' Frame4, holding the progress bar, stays visible until Timer2_Tick hides it.
                    Frame4.Visible = True
                    Dim Archivo As String
                    Dim FS As StreamWriter
                    Archivo = Application.StartupPath & "\StPNPDLL.TXT"
                    FS = New StreamWriter(Archivo)
                    Try
                        If Not System.IO.File.Exists(Archivo) Then System.IO.File.Create(Archivo).Close()
                    Catch ex As Exception
                        MessageBox.Show(Err.Description)
                    End Try
                    FS.WriteLine(ConexionP)
                    ' "PFrepz" is the command the Z path writes; Timer2_Tick later reads this same
                    ' file back, so the two must keep the same path.
                    FS.WriteLine("PFrepz")
                    FS.Close()

                    Try
                        Dim Proceso As New Process()
                        Dim cmdSalir As String = System.IO.Path.GetFullPath(Application.StartupPath & "\StPNPDLL.exe")
                        Proceso.StartInfo.FileName = cmdSalir
                        Proceso.StartInfo.UseShellExecute = True
                        Proceso.StartInfo.RedirectStandardOutput = False
                        Proceso.Start()
                        Proceso.Dispose()
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('.:. REPORTE FISCAL','Reporte Z','Ok',null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
                    Catch ex As Exception
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('.:. REPORTE FISCAL','Reporte Z','Of Line',null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
                        MessageBox.Show(Err.Description)
                    End Try

                    ProgressBar1.Value += 1
                    Application.DoEvents()
                    ' Timer2 gives the external program a one-second head start before the file is
                    ' parsed; its Tick handler disables it at once, so it fires only once.
                    Timer2.Interval = 1000
                    Timer2.Enabled = True

                End If

            Else
                Try
                    result = MessageBox.Show(
                                    "Procedes a generar reporte Z presione si para continuar?",
                                    " Reporte fiscal registro",
                                    MessageBoxButtons.YesNo,
                                    MessageBoxIcon.Question)
                    'Aquí preguntamos si se selecciono que SI.
                    If result = Windows.Forms.DialogResult.Yes Then
                        'Estoy verificando que el puerto está abierto para poder desarrollar mi función.
                        ProgressBar1.Value += 1
                        Application.DoEvents()
                        Respuesta = Impresora.OpenFpCtrl(ConexionP)
                        'Esto permite saber si, la impresora está en línea
                        If Respuesta Then
                            Respuesta = Impresora.CheckFPrinter
                            If Respuesta Then
                                ' The localizador value is stored in shared state and is not read
                                ' anywhere in this code.
                                localizador = "U0Z"
                                Reporte = Impresora.GetZReport()

                                ' The counter is read before Timer1_Tick prints the new Z report,
                                ' so adding 1 gives the number that report is expected to carry.
                                ' For example, a last Z of 41 stamps sales with 42.
                                NumZ = Reporte.NumberOfLastZReport
                                TodayZ = Today
                                NumZ = NumZ + 1

                            Else
                                MsgBox(My.Resources.texto.offline, MsgBoxStyle.Critical)
                            End If
                        Else
                            MsgBox(My.Resources.texto.errorPort, MsgBoxStyle.Critical)
                        End If
                        ' The port is closed before the database work so Timer1_Tick can reopen it
                        ' for printing.
                        Impresora.CloseFpCtrl()
                        ProgressBar1.Value += 1
                        Application.DoEvents()

                        Dim Rs As ADODB.Recordset = ConexionesBD.Rs
                        ' Only sales dated TodayZ that still have NROZ null are stamped, so sales
                        ' already tied to an earlier Z report keep their number.
                        Rs.Open("SELECT *FROM VENHIS WHERE FEC_FAC = '" & TodayZ & "' and NROZ IS NULL", Cn)
                        If Not Rs.EOF Then
                            Cn.Execute("UPDATE VENHIS SET NROZ = '" & NumZ & "' WHERE FEC_FAC = '" & TodayZ & "' and NROZ IS NULL")
                        End If
                        Rs.Close()
                        Rs = Nothing
                        ProgressBar1.Value += 1
                        Application.DoEvents()
                        ' Timer1 does the actual Z printing one second after this handler returns.
                        Timer1.Interval = 1000
                        Timer1.Enabled = True
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('.:. REPORTE FISCAL','Reporte Z','Ok',null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")

                    End If

                Catch ex As Exception
                    ' The port is closed here as well because an exception can occur while it is
                    ' still open.
                    Impresora.CloseFpCtrl()
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('.:. REPORTE FISCAL','Reporte Z','Of Line',null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
                    MessageBox.Show(My.Resources.texto.puertocerrado, "")
                End Try

            End If

        Else
            MsgBox("Modulo no Disponible", MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Second phase of the direct-printer Z report: opens the port, checks the printer and prints
    ''' the Z report.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        StaRecorset()
        Try
            ' The timer is disabled first so the one-second tick runs only once per button press.
            Timer1.Enabled = False
            Frame4.Visible = True
            ProgressBar1.Value += 1
            Application.DoEvents()
            Respuesta = Impresora.OpenFpCtrl(ConexionP)
            If Respuesta Then
                Respuesta = Impresora.CheckFPrinter
                If Respuesta Then
                    Impresora.PrintZReport()
                Else
                    MsgBox(My.Resources.texto.offline, MsgBoxStyle.Critical)
                End If
            Else
                MsgBox(My.Resources.texto.errorPort, MsgBoxStyle.Critical)
            End If
            Impresora.CloseFpCtrl()
            ProgressBar1.Value += 1
            Application.DoEvents()
            ' Respuesta holds the last check performed, so success is reported only if both the
            ' port opened and the printer answered CheckFPrinter.
            If Respuesta Then MsgBox("Reporte generado satisfactoriamente", MsgBoxStyle.Information)
            Frame4.Visible = False
        Catch ex As Exception
            Impresora.CloseFpCtrl()
            Frame4.Visible = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Second phase of the PF220/PF300 Z report. It parses StPNPDLL.TXT for the report date and Z
    ''' number, deletes the file and stamps the matching VENHIS sales.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        StaRecorset()

        Dim TodayZ As Date
        Dim NumZ As Integer


        ' The timer is disabled first so the file is read only once per button press.
        Timer2.Enabled = False
        ProgressBar1.Value += 1
        Application.DoEvents()

        Dim FechaZ As String = Nothing
        Dim NumeroZ As String = Nothing
        Dim filename As String
        Dim srReader As StreamReader
        filename = Application.StartupPath & "\StPNPDLL.TXT"

        srReader = New StreamReader(filename)
        FechaZ = Nothing
        Try
            Dim strLine As String
            Dim xDia As String
            Dim xMes As String
            Dim xAño As String


            ' Empty lines are skipped, and each line fills the first field still unset. The first
            ' non-empty line becomes the date and the second becomes the Z number; later lines are
            ' ignored.
            Do While srReader.Peek() <> -1
                strLine = srReader.ReadLine()
                If String.IsNullOrEmpty(strLine) Then
                ElseIf TodayZ = Nothing Then
                    ' The first line must begin with six digits in YYMMDD order; the year gets a
                    ' "20" prefix and the parts are rebuilt as day/month/year.
                    xAño = "20" & Mid(strLine, 1, 2)
                    xMes = Mid(strLine, 3, 2)
                    xDia = Mid(strLine, 5, 2)
                    ' The day/month/year string is converted to a Date using the current culture,
                    ' so the conversion depends on how that culture orders day and month.
                    TodayZ = xDia & "/" & xMes & "/" & xAño
                    FechaZ = TodayZ
                ElseIf NumZ = 0 Then
                    ' The line must hold only an integer; Convert.ToInt32 throws otherwise and the
                    ' Catch block runs. For example, "41" gives NumZ 41 and then 42.
                    NumZ = Convert.ToInt32(strLine)
                    NumZ = NumZ + 1
                    NumeroZ = NumZ

                End If

            Loop
            srReader.Close()
            ' Deleting the file means a leftover file is never reread by a later Z report.
            If System.IO.File.Exists(filename) Then System.IO.File.Delete(filename)

            ProgressBar1.Value += 1
            Application.DoEvents()

            Dim Rs As ADODB.Recordset = ConexionesBD.Rs
            Rs.Open("SELECT *FROM VENHIS WHERE FEC_FAC = '" & TodayZ & "' and NROZ IS NULL", Cn)
            If Not Rs.EOF Then
                ' The UPDATE is skipped when no unassigned sales exist for that date.
                Cn.Execute("UPDATE VENHIS SET NROZ = '" & NumZ & "' WHERE FEC_FAC = '" & TodayZ & "' and NROZ IS NULL")
            End If
            Rs.Close()
            Rs = Nothing
            ProgressBar1.Value += 1
            Application.DoEvents()
            Frame4.Visible = False
            MsgBox("Reporte generado satisfactoriamente", MsgBoxStyle.Information)
        Catch ex As Exception
            ' On a parse or database failure the file is still closed and deleted, so the next run
            ' starts with no leftover file.
            srReader.Close()
            If System.IO.File.Exists(filename) Then System.IO.File.Delete(filename)
            MsgBox("Se presento un problema al leer el archivo: " & ex.Message, MsgBoxStyle.Critical, "")
            Frame4.Visible = False
        End Try
    End Sub


    ''' <summary>
    ''' Opens the accounts-payable statement as an MDI child of the menu. A ValidAcceso value of "C"
    ''' blocks it before the user's MONTAJE flag is checked.
    ''' </summary>
    Private Sub rbtEdoCtaPagar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtEdoCtaPagar.ItemClick
        StaRecorset()
        If ValidAcceso = "C" Then
            MsgBox("Demo caduco solicite activación", MsgBoxStyle.Information)
        Else
            'Verifica Acceso de Usuario
            Dim Rs As ADODB.Recordset = ConexionesBD.Rs
            Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not Rs.EOF Then
                ' Any value other than "O" blocks access. As in the other checks, a missing ACCESO
                ' row leaves the earlier xAcceso value unchanged.
                xAcceso = Rs("MONTAJE").Value ' Toma valores O:Autorizado N:Bloqueado
            End If
            Rs.Close() : Rs = Nothing
            '-
            If xAcceso = "O" Then
                Dim frm As frmEdoCtaPagar
                frm = frmEdoCtaPagar
                ' Making the menu the MDI parent shows the form inside the menu window instead of
                ' as a separate top-level window.
                frm.MdiParent = Me
                frm.Show()
                frm.txtFiltro.Focus()
                frm = Nothing
            Else
                MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the payment-concept configuration modally, gated by the user's SINCRSIS flag in
    ''' ACCESO.
    ''' </summary>
    Private Sub rbtCPagos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtCPagos.ItemClick
        StaRecorset()
        Dim Rs As ADODB.Recordset = ConexionesBD.Rs

        'Verifica Acceso de Usuario
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            xAcceso = Rs("SINCRSIS").Value ' Toma valores O:Autorizado N:Bloqueado
        End If
        Rs.Close() : Rs = Nothing
        '-
        If xAcceso = "O" Then
            Dim frm As frmConfigConcepPagos
            frm = frmConfigConcepPagos
            frm.Text = " .:. Configuración Concepto de pagos .:. "
            frm.Label16.Text = "Configuración | Pagos"
            ' txtProceso is set to 1 together with the title and label before the dialog is shown,
            ' which configures the shared form for payments.
            frm.txtProceso.Text = 1
            frm.txtCodigo.Focus()
            ' ShowDialog blocks this handler until the form closes, unlike the Show calls used for
            ' the other forms.
            frm.ShowDialog()
            frm = Nothing
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If

    End Sub

End Class
