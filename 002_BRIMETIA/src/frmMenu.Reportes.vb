' Handles the ribbon buttons for expense, payment and cheque forms, tax reports and books, banks
' and cards, inventory and sales listings, and system utilities, mostly by opening another form.
' Most handlers follow one sequence: StaRecorset runs, the shared recordset Rs reads the current
' user's ACCESO row over the shared connection Cn, one permission column is copied into the shared
' xAcceso, and the form opens only when that value is "O". Otherwise a restricted-access message
' is shown. The IGTF listing is gated by sIGTF instead, the backup button launches an external
' program and writes an audit row, and the last three buttons open their forms with no check.
Partial Public Class frmMenu
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub rbtCEgreso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtCEgreso.ItemClick
        ' StaRecorset is called before each Rs.Open here, and Rs is closed again before any form
        ' is shown, so no recordset stays open while the dialog runs.
        StaRecorset()
        ' Single quotes in the user code are doubled before it goes into the SQL literal, so a
        ' code such as AB'C is sent as 'AB''C' and still compares as one string.
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        ' With no matching ACCESO row the column is not read, and the check below compares
        ' whatever value xAcceso already holds from an earlier handler.
        If Not Rs.EOF Then
            ' CONSORD is the permission column for this button, and only the exact value "O" opens
            ' the form; any other value leads to the restricted-access message.
            xAcceso = Rs.Fields("CONSORD").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            ' The concept configuration form is shared, so its caption, header label and process
            ' code are set here to configure it for expense concepts before it is shown.
            With frmConfigConcepPagos
                .Text = " .:. Configuración Concepto de gastos .:. "
                .Label16.Text = "Configuración | Gastos"
                ' The integer 2 is converted implicitly to the text "2".
                .txtProceso.Text = 2
                ' Focus is requested here before ShowDialog, unlike the book and master-data
                ' handlers below, which call Focus after the dialog has closed.
                .txtCodigo.Focus()
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtEgreso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtEgreso.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' The expense process form is gated by the IMPDESINC column.
            xAcceso = Rs.Fields("IMPDESINC").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmProcesoEgreso
                .Text1.Focus()
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtOPago_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtOPago.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' The payment order form is gated by the CAJA column.
            xAcceso = Rs.Fields("CAJA").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmOrdenPago
                ' A form shown with ShowDialog is hidden, not disposed, when it closes, so the
                ' default instance keeps its control values; clearing Text1 makes each payment
                ' order entry start empty.
                .Text1.Text = Nothing
                .Text1.Focus()
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtCheque_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtCheque.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' Cheques are gated by the IMPPLANTRA column.
            xAcceso = Rs.Fields("IMPPLANTRA").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmCheque
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtTxTProve_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtTxTProve.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' COMPROV also gates the IVA and ISLR analysis buttons below, so this one column
            ' grants or denies all three tax options together.
            xAcceso = Rs.Fields("COMPROV").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmTxtDeclaraIVA
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtRepIVA_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtRepIVA.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("COMPROV").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmAnalDeclaraIVA
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtRepISLR_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtRepISLR.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("COMPROV").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmAnalDeclaraISLR
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtLibroINV_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtLibroINV.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' The inventory book is gated by IMPLIBINV.
            xAcceso = Rs.Fields("IMPLIBINV").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmLibroINV
                ' ShowDialog blocks until the book form closes, so the Text1.Focus call that
                ' follows runs only after the user has left the form; the same order appears in
                ' the handlers below that call Focus after ShowDialog.
                .ShowDialog()
                .Text1.Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtLibroCOM_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtLibroCOM.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' The purchases book uses the LIBRCOM column, and the sales book below uses
            ' IMPLIBRVTA.
            xAcceso = Rs.Fields("LIBRCOM").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmLibroCOM
                .ShowDialog()
                .Text1.Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtLibroVEN_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtLibroVEN.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("IMPLIBRVTA").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmLibroVEN
                .ShowDialog()
                .Text1.Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtBanco_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtBanco.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' The bank master form is gated by MANTBAN.
            xAcceso = Rs.Fields("MANTBAN").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmActbancos
                .ShowDialog()
                .txtCodigo.Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtCtaBancaria_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtCtaBancaria.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' The bank account form is gated by IMPTRAREP, not by the MANTBAN column used for
            ' banks.
            xAcceso = Rs.Fields("IMPTRAREP").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmActCuentasBancarias
                .ShowDialog()
                .txtCodigo.Focus()

            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtTarjeta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtTarjeta.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' The card master form is gated by MANTARJ.
            xAcceso = Rs.Fields("MANTARJ").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmActTarjetas
                .ShowDialog()
                .txtCodigo.Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtRepArticulo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtRepArticulo.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' Each listing from here on has its own column: IMPART for articles, IMPMONINV for
            ' movements, IMPRESE for reservations, IMPVTATPOT for sales detail, IMPCOMISVT for
            ' commissions, IMPANVTAME for orders and IMPSOBPEND for pending orders.
            xAcceso = Rs.Fields("IMPART").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmListaArticulo
                .ShowDialog()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtRepMovi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtRepMovi.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("IMPMONINV").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmListadoMovimientoInv
                .ShowDialog()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtRepReserva_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtRepReserva.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("IMPRESE").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            ' rpArticulosReservado is opened the same way as the other listings, as a modal
            ' dialog.
            With rpArticulosReservado
                .ShowDialog()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtDetalleVta_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtDetalleVta.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("IMPVTATPOT").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmListadoDetalleVentas
                .ShowDialog()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtComision_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtComision.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("IMPCOMISVT").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmListadoComision
                .ShowDialog()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtFacOrd_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtFacOrd.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("IMPANVTAME").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmListadoAnaVtaOrd
                .ShowDialog()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtOrdenPen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtOrdenPen.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("IMPSOBPEND").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            ' The warning is shown before the listing opens, telling the user that a daily close
            ' must be run for this listing to be updated.
            MsgBox(".:. IMPORTANTE…, se debe realizar cierre diario para actualizar este listado.", MsgBoxStyle.Information)
            With frmListadoOrdenesPendiente
                .ShowDialog()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtIGTF_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtIGTF.ItemClick
        StaRecorset()
        ' This option does not read ACCESO; it opens only when sIGTF holds the lowercase marker
        ' "x", and the message below ties that marker to being an IGTF perception agent.
        If sIGTF = "x" Then
            With frmListadoAnalisisIGTF
                .ShowDialog()
                .Focus()
            End With
        Else
            ' MessageBox.Show is used here instead of MsgBox, so this notice appears without the
            ' information icon the other denials use.
            MessageBox.Show("Modulo disponible solo para agente de percepción al IGTF")
        End If
    End Sub

    Private Sub rbtRespaldo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtRespaldo.ItemClick
        StaRecorset()
        Dim xProceso As New Process
        ' GetFullPath turns the startup folder plus the executable name into an absolute path, so
        ' the backup program must sit in the same folder as this application's executable.
        Dim xPath As String = System.IO.Path.GetFullPath(Application.StartupPath & "\RESPTOVEN.exe")
        xProceso.StartInfo.FileName = xPath
        ' The program starts through the shell, and output redirection stays off because
        ' redirection requires UseShellExecute to be False.
        xProceso.StartInfo.UseShellExecute = True
        xProceso.StartInfo.RedirectStandardOutput = False
        ' Start does not wait for the backup program to finish, and Dispose only releases this
        ' Process object while the launched program keeps running.
        xProceso.Start()
        xProceso.Dispose()
        ' The audit row is written as soon as the program is launched, whatever the backup's later
        ' outcome. The date uses the current culture's short date format, the time uses 24-hour
        ' form such as 14:05:09, and USUARIO joins code and name with a hyphen, for example
        ' 07-ANA, with quotes doubled in both parts.
        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('Respaldo','Utilidades',null,null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
    End Sub

    Private Sub rbtConfiguracion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtConfiguracion.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' System configuration is gated by the MANREGCON column.
            xAcceso = Rs.Fields("MANREGCON").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            ' Unlike the other forms, configuration opens as a non-modal MDI child of this menu,
            ' so the handler returns at once and the menu stays usable while the form is open.
            With frmConfgurarSistema
                .MdiParent = Me
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtPerfiles_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtPerfiles.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
        If Not Rs.EOF Then
            ' Access profile administration is gated by the CLAVE column.
            xAcceso = Rs.Fields("CLAVE").Value
        End If
        Rs.Close()
        If xAcceso = "O" Then
            With frmPerfilesAcceso
                .ShowDialog()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Password change has no ACCESO check and no StaRecorset call, so any logged-in user can open
    ''' it.
    ''' </summary>
    Private Sub rbtCambioClave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtCambioClave.ItemClick
        With frmCambioClave
            .ShowDialog()
            .Focus()
        End With
    End Sub

    ''' <summary>
    ''' Reserve adjustment opens with no permission check.
    ''' </summary>
    Private Sub rbtAjusteReservas_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtAjusteReservas.ItemClick
        With frmAjusteReservas
            .ShowDialog()
            .Focus()
        End With
    End Sub

    ''' <summary>
    ''' File maintenance also opens without reading ACCESO, so every user reaching this button can
    ''' open it.
    ''' </summary>
    Private Sub rbtMantArch_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtMantArch.ItemClick
        With frmDepurarArchivos
            .ShowDialog()
            .Focus()
        End With
    End Sub
End Class
