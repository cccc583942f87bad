' Gates each inventory, purchasing, cash and closing entry of the ribbon menu behind a per-user
' flag read from the ACCESO table. Each click handler follows the same path: it prepares the
' shared Rs recordset, opens it over the shared connection Cn for the row of innCod_Usu, copies
' one column into the shared xAcceso variable, closes Rs, and then either opens a screen or shows
' the restricted-access notice. Target screens are default form instances opened in one of three
' ways: as MDI children of this menu, as modal dialogs, or as separate top-level windows. A few
' handlers also set the shared FormAct value before showing a screen, and one checks the
' day-closing and demo state first.
Partial Public Class frmMenu
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' xAcceso is shared and is assigned only when a row is found. A user with no ACCESO row is
    ''' therefore judged by whatever value the previous lookup, in any handler, left in it. If that
    ''' earlier value was "O", the screen still opens.
    ''' </summary>
    Private Sub rbtServicio_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtServicio.ItemClick
        ' Every handler calls StaRecorset before Rs.Open and closes Rs right after reading one
        ' field, so the shared recordset is free for the next click.
        StaRecorset()
        With Rs
            ' Doubling single quotes keeps the user code inside the SQL string literal. A code a'b
            ' is sent as 'a''b'. Every handler builds the same query this way.
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            ' Only the first matching row is read. Services, other invoices and both withholding
            ' screens all share the COMPROV flag.
            If Not .EOF Then xAcceso = .Fields("COMPROV").Value
            .Close()
        End With
        ' Only the exact value "O" opens the screen. Any other value, including an empty one,
        ' shows the notice.
        If xAcceso = "O" Then
            ' This is the default form instance, so repeated clicks reuse the same form while it
            ' is open.
            With frmCompServicios
                ' Setting MdiParent only works while frmMenu is an MDI container, and WinForms
                ' raises an error otherwise. Every handler that assigns it relies on that.
                .MdiParent = Me
                ' If the user closed this form earlier, accessing the default instance creates a
                ' new one, so Show starts a fresh screen. If it is still open, Show keeps the
                ' existing instance and Focus brings it forward.
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtOtras_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtOtras.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            ' Each column name passed to Fields must exist in ACCESO. An unknown name raises an
            ' ADO error before Close runs, which leaves Rs open, and nothing in these handlers
            ' catches it.
            If Not .EOF Then xAcceso = .Fields("COMPROV").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmCargaFacturaProv
                ' ShowDialog is modal, so no MdiParent is set because a modal form cannot be an
                ' MDI child. The menu waits here until the form closes.
                .ShowDialog()
                ' Focus runs only after ShowDialog returns, which is after the dialog has already
                ' been closed.
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' frmNotaCreProv is gated by its own NCPROV column rather than COMPROV, so this permission can
    ''' differ from the invoice and withholding screens.
    ''' </summary>
    Private Sub rbtNCProvee_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtNCProvee.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("NCPROV").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmNotaCreProv
                .ShowDialog()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' DEVPROV is a column separate from both NCPROV and COMPROV. frmDevolucionProv opens modally
    ''' in the same way as frmNotaCreProv.
    ''' </summary>
    Private Sub rbtDevProvee_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtDevProvee.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("DEVPROV").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmDevolucionProv
                .ShowDialog()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtRetIVA_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtRetIVA.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("COMPROV").Value
            .Close()
        End With
        ' frmRetencionIVA opens as an MDI child, unlike the modal screens above, so the menu stays
        ' usable while it is open.
        If xAcceso = "O" Then
            With frmRetencionIVA
                .MdiParent = Me
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' This matches the IVA handler except for the form it opens. Both read COMPROV, so granting
    ''' one withholding screen grants the other.
    ''' </summary>
    Private Sub rbtRetISLR_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtRetISLR.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("COMPROV").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmRetencionISLR
                .MdiParent = Me
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' The CONSPRO column gates frmconsultaInv, and it is read only in this handler.
    ''' </summary>
    Private Sub rbtConInv_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtConInv.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("CONSPRO").Value
            .Close()
        End With
        If xAcceso = "O" Then
            ' FormAct is assigned before Show, and 30 is this screen's value.
            FormAct = 30
            ' FormAct is shared, and other handlers overwrite it with 40 or 41. Its value at any
            ' moment reflects whichever of these screens was opened last.
            With frmconsultaInv
                .MdiParent = Me
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Only the ACTPREC column gates frmActualizaPrecio, and no other handler in this menu reads
    ''' it.
    ''' </summary>
    Private Sub rbtPrecio_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtPrecio.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("ACTPREC").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmActualizaPrecio
                .MdiParent = Me
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' MANPRODU is read here and again in rbtTipoPro_ItemClick. Changing what this column allows
    ''' affects frmActProducto and frmActAlmacen together.
    ''' </summary>
    Private Sub rbtProducto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtProducto.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("MANPRODU").Value
            .Close()
        End With
        If xAcceso = "O" Then
            ' No MdiParent is set, so this screen opens as its own top-level window rather than
            ' inside the menu.
            With frmActProducto
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' MANCASPRO is read only in this handler, so it controls frmActMarcas alone.
    ''' </summary>
    Private Sub rbtMarca_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtMarca.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("MANCASPRO").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmActMarcas
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' REGEXAM gates frmActDepositosINV. rbtAlmacen_ItemClick opens the different frmDepositoInv
    ''' under ASIGSOB, so the two handlers are not interchangeable despite their names.
    ''' </summary>
    Private Sub rbtDepositos_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtDepositos.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("REGEXAM").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmActDepositosINV
                ' Like the other screens opened without MdiParent, frmActDepositosINV can be moved
                ' outside the menu window and stays separate from the MDI children.
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtTipoPro_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtTipoPro.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            ' This reuses the MANPRODU flag of the product screen, so one permission covers both.
            If Not .EOF Then xAcceso = .Fields("MANPRODU").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmActAlmacen
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' SALIINV is used only in this handler.
    ''' </summary>
    Private Sub rbtSalidas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtSalidas.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("SALIINV").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmSalidasInventario
                ' The form is shown first because a control only accepts focus once it is visible.
                ' Calling txtDocumen.Focus before Show would have no effect.
                .Show()
                ' Focus goes to the document field rather than the form, so typing can start
                ' there.
                .txtDocumen.Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' AJUSINV gates frmAjusteInv. That screen opens the same way as frmSalidasInventario, with the
    ''' cursor placed in its txtDocumen field.
    ''' </summary>
    Private Sub rbtAjustes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtAjustes.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("AJUSINV").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmAjusteInv
                .Show()
                .txtDocumen.Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Despite the handler name, this opens frmDepositoInv as an MDI child under the ASIGSOB
    ''' column.
    ''' </summary>
    Private Sub rbtAlmacen_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtAlmacen.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("ASIGSOB").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmDepositoInv
                .MdiParent = Me
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' IMPETIQ is read only here, and frmEtiquetar opens as a separate top-level window.
    ''' </summary>
    Private Sub rbtEtiqueta_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtEtiqueta.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("IMPETIQ").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmEtiquetar
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' This is the only handler in this menu that checks FecCierredia and ValidAcceso. The others
    ''' open their screens regardless of the day-closing or demo state.
    ''' </summary>
    Private Sub rbtEdoCta_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtEdoCta.ItemClick
        StaRecorset()
        ' The day-closing and demo checks run before the permission lookup, so their messages take
        ' precedence and Rs is never opened when they exit.
        If FecCierredia = False Then
            MsgBox("Cierre de día es requerido", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' A ValidAcceso of "C" stops the click even for a user whose CAJA flag is "O", because
        ' this check comes first.
        If ValidAcceso = "C" Then
            MsgBox("Demo caduco solicite activación", MsgBoxStyle.Information)
            Exit Sub

        End If
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            ' CAJA is read only in this handler, so it controls frmEdoCtaCobrar independently of
            ' the IMPCAJPAG and Cierdia screens.
            If Not .EOF Then xAcceso = .Fields("CAJA").Value
            .Close()
        End With
        If xAcceso = "O" Then


            With frmEdoCtaCobrar
                .MdiParent = Me
                .Show()
                ' Focus goes to txtFiltro after Show, so the user can type a filter straight away.
                ' This follows the same pattern as the txtDocumen screens.
                .txtFiltro.Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' OTRAACT is read only here, and frmTasaCambiaria opens as a separate window rather than an
    ''' MDI child.
    ''' </summary>
    Private Sub rbtTasaDia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtTasaDia.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("OTRAACT").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmTasaCambiaria
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtIngreso_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtIngreso.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("IMPCAJPAG").Value
            .Close()
        End With
        If xAcceso = "O" Then
            ' Ingreso and Detalle open the same frmIngresoCajaResumen under the same IMPCAJPAG
            ' flag. Only FormAct tells them apart: 40 here and 41 in rbtDetalle_ItemClick. It must
            ' be set before Show.
            FormAct = 40
            With frmIngresoCajaResumen
                ' frmIngresoCajaResumen is not an MDI child. If rbtDetalle_ItemClick already
                ' opened it, Show keeps that same instance, and the only thing this click changes
                ' is the shared FormAct value.
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtDetalle_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtDetalle.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("IMPCAJPAG").Value
            .Close()
        End With
        If xAcceso = "O" Then
            ' This is the same form as rbtIngreso_ItemClick, distinguished only by this value.
            FormAct = 41
            With frmIngresoCajaResumen
                ' If the screen was left open from rbtIngreso_ItemClick, this reuses that instance
                ' with FormAct now set to 41.
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' The Cierdia column gates frmCuadreCaja, and it is read only here. No day-closing
    ''' precondition is checked before it opens.
    ''' </summary>
    Private Sub rbtCierreDia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtCierreDia.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("Cierdia").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmCuadreCaja
                ' This is modal, so the menu stays blocked until the closing form is dismissed.
                .ShowDialog()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' CONSVTA gates frmHistoricoVentas, which opens as an MDI child alongside the other screens.
    ''' </summary>
    Private Sub rbtHisVetas_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtHisVetas.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("CONSVTA").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmHistoricoVentas
                .MdiParent = Me
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub rbtComi_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtComi.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            ' This shares CONSVTA with sales history, so whoever can see history can also see
            ' commissions.
            If Not .EOF Then xAcceso = .Fields("CONSVTA").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmConsComision
                .MdiParent = Me
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' CierMES is read only here. Unlike rbtEdoCta_ItemClick, no FecCierredia or ValidAcceso check
    ''' runs before frmCierreMes opens.
    ''' </summary>
    Private Sub rbtCierreMes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtCierreMes.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)
            If Not .EOF Then xAcceso = .Fields("CierMES").Value
            .Close()
        End With
        If xAcceso = "O" Then
            With frmCierreMes
                ' This is modal like the day closing, so no other menu action runs until it
                ' closes.
                .ShowDialog()
                ' As in the other modal handlers, this Focus call only runs once frmCierreMes has
                ' been closed.
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub
End Class
