Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports ADODB
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic
Partial Public Class frmMenu
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Opens frmcargosemplado only when this user's MANCARG column in ACCESO is "O". The other
    ''' guarded handlers follow the same pattern, each reading its own column.
    ''' </summary>
    Private Sub rbtCargorEmpl_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtCargorEmpl.ItemClick
        StaRecorset()
        ' Doubling each single quote keeps a quote inside the user code from ending the SQL string
        ' literal. For example, a'b becomes 'a''b'.
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        ' With no ACCESO row for the user, this branch is skipped and xAcceso is not assigned
        ' here.
        If Not Rs.EOF Then
            ' A NULL in this column cannot be converted to the String field and raises an
            ' exception at this assignment.
            xAcceso = Rs.Fields("MANCARG").Value
        End If
        ' The recordset is closed before any form opens, so it is not held while a modal dialog
        ' waits.
        Rs.Close()
        ' Rs is Nothing after this line, so every handler calls StaRecorset() before it uses
        ' Rs.Open again.
        Rs = Nothing

        ' Only the exact value "O" grants access. Every other value falls through to the
        ' restriction message.
        If xAcceso = "O" Then
            With frmcargosemplado
                .ShowDialog()
                ' ShowDialog blocks, so this runs only after the dialog has closed.
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If

    End Sub

    ''' <summary>
    ''' This handler opens the form without reading ACCESO.
    ''' </summary>
    Private Sub rbtControlAsistencia_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtControlAsistencia.ItemClick
        With frmAsistencia
            .ShowDialog()
            ' Runs after the modal dialog closes, since ShowDialog returns only then.
            .txtCodEmp.Focus()
        End With
    End Sub

    Private Sub rbtConsultaAsistencia_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtConsultaAsistencia.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("ASISIMPR").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmListadodeAsistencia
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' Resets every icon pair to its small image. In each pair exactly one of the 32 and 64
    ''' pictures is visible.
    ''' </summary>
    Private Sub ClientPanel_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ClientPanel.MouseUp
        Twiter32.Visible = True : Twiter64.Visible = False
        Facebook32.Visible = True : Facebook64.Visible = False
        instagram32.Visible = True : instagram64.Visible = False
        tiktok32.Visible = True : tiktok64.Visible = False
        youtube32.Visible = True : youtube64.Visible = False
        whatsapp32.Visible = True : whatsapp64.Visible = False
        telegram32.Visible = True : telegram64.Visible = False
    End Sub

    ''' <summary>
    ''' Moving over the bare panel shrinks any enlarged icon in this group. The group holds Twitter,
    ''' Facebook, Instagram, TikTok and YouTube.
    ''' </summary>
    Private Sub Panel1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        Twiter32.Visible = True : Twiter64.Visible = False
        Facebook32.Visible = True : Facebook64.Visible = False
        instagram32.Visible = True : instagram64.Visible = False
        tiktok32.Visible = True : tiktok64.Visible = False
        youtube32.Visible = True : youtube64.Visible = False
    End Sub

    ''' <summary>
    ''' Panel2 holds only the WhatsApp and Telegram pair, so only those two are reset here.
    ''' </summary>
    Private Sub Panel2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        whatsapp32.Visible = True : whatsapp64.Visible = False
        telegram32.Visible = True : telegram64.Visible = False
    End Sub

    ''' <summary>
    ''' Hovering the small icon swaps in the large one and shrinks the rest of its group. Nothing
    ''' handles leaving the 64 picture, so it stays large until the pointer crosses the panel or
    ''' another icon.
    ''' </summary>
    Private Sub Twiter32_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Twiter32.MouseMove
        Twiter32.Visible = False : Twiter64.Visible = True
        Facebook32.Visible = True : Facebook64.Visible = False
        instagram32.Visible = True : instagram64.Visible = False
        tiktok32.Visible = True : tiktok64.Visible = False
        youtube32.Visible = True : youtube64.Visible = False
    End Sub

    Private Sub Facebook32_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Facebook32.MouseMove
        Facebook32.Visible = False : Facebook64.Visible = True
        Twiter32.Visible = True : Twiter64.Visible = False
        instagram32.Visible = True : instagram64.Visible = False
        tiktok32.Visible = True : tiktok64.Visible = False
        youtube32.Visible = True : youtube64.Visible = False
    End Sub

    Private Sub instagram32_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles instagram32.MouseMove
        instagram32.Visible = False : instagram64.Visible = True
        Facebook32.Visible = True : Facebook64.Visible = False
        Twiter32.Visible = True : Twiter64.Visible = False
        tiktok32.Visible = True : tiktok64.Visible = False
        youtube32.Visible = True : youtube64.Visible = False
    End Sub

    Private Sub tiktok32_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tiktok32.MouseMove
        tiktok32.Visible = False : tiktok64.Visible = True
        instagram32.Visible = True : instagram64.Visible = False
        Facebook32.Visible = True : Facebook64.Visible = False
        Twiter32.Visible = True : Twiter64.Visible = False
        youtube32.Visible = True : youtube64.Visible = False
    End Sub

    Private Sub youtube32_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles youtube32.MouseMove
        youtube32.Visible = False : youtube64.Visible = True
        tiktok32.Visible = True : tiktok64.Visible = False
        instagram32.Visible = True : instagram64.Visible = False
        Facebook32.Visible = True : Facebook64.Visible = False
        Twiter32.Visible = True : Twiter64.Visible = False
    End Sub

    Private Sub whatsapp32_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles whatsapp32.MouseMove
        whatsapp32.Visible = False : whatsapp64.Visible = True
        telegram32.Visible = True : telegram64.Visible = False
    End Sub

    ''' <summary>
    ''' Sets both pairs of the Panel2 group, the same way the other hover handlers do.
    ''' </summary>
    Private Sub telegram32_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles telegram32.MouseMove
        whatsapp32.Visible = True : whatsapp64.Visible = False
        telegram32.Visible = False : telegram64.Visible = True
    End Sub

    ''' <summary>
    ''' Click handlers are attached only to the 64 pictures, because after a hover the large picture
    ''' is the one under the pointer.
    ''' </summary>
    Private Sub Facebook64_Click(sender As Object, e As EventArgs) Handles Facebook64.Click
        ' Process.Start with a URL hands it to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("https://es-la.facebook.com/")
    End Sub

    Private Sub Twiter64_Click(sender As Object, e As EventArgs) Handles Twiter64.Click
        System.Diagnostics.Process.Start("https://twitter.com/?lang=es")
    End Sub

    Private Sub instagram64_Click(sender As Object, e As EventArgs) Handles instagram64.Click
        System.Diagnostics.Process.Start("https://www.instagram.com/")
    End Sub

    Private Sub tiktok64_Click(sender As Object, e As EventArgs) Handles tiktok64.Click
        System.Diagnostics.Process.Start("https://www.tiktok.com/es/")
    End Sub

    Private Sub youtube64_Click(sender As Object, e As EventArgs) Handles youtube64.Click
        System.Diagnostics.Process.Start("https://www.youtube.com/?gl=ES")
    End Sub

    Private Sub whatsapp64_Click(sender As Object, e As EventArgs) Handles whatsapp64.Click
        System.Diagnostics.Process.Start("https://web.whatsapp.com/")
    End Sub

    Private Sub telegram64_Click(sender As Object, e As EventArgs) Handles telegram64.Click
        System.Diagnostics.Process.Start("https://web.telegram.org/")
    End Sub

    Private Sub rbtTrasaccion_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtTrasaccion.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("MANPROF").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmActTransBancaria
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If


    End Sub

    Private Sub rbtConciliacion_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtConciliacion.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("MANLINSUB").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmConciliacionBancaria
                ' Show with MdiParent opens the form non-modally inside this window. That needs
                ' this form to be an MDI container.
                .MdiParent = Me
                .Show()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If
    End Sub

    Private Sub rbtOperaciones_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtOperaciones.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("MANCOSTO").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmAdmCheq
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If
    End Sub

    ''' <summary>
    ''' Both this handler and rbtRelaTransf open frmListadoChequera. They differ in the ACCESO
    ''' column they check and in the FormAct value they set.
    ''' </summary>
    Private Sub rbtRelaCheque_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtRelaCheque.ItemClick
        StaRecorset()
        ' FormAct is set before the permission check, so it changes even when access is denied.
        FormAct = 68
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("ASISPANT").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmListadoChequera
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If

    End Sub

    Private Sub rbtRelaTransf_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtRelaTransf.ItemClick
        StaRecorset()
        ' Same form as rbtRelaCheque, told apart by FormAct 69 instead of 68.
        FormAct = 69
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("MANTLAB").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmListadoChequera
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Opened non-modally, so the menu stays usable while it is shown.
        ActivaLicencia.Show()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        AboutBox1.ShowDialog()
    End Sub

    Private Sub rbtFacturar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtFacturar.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("VTADIR").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmPedidoCredito
                .ShowDialog()
            End With
        Else

            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If
    End Sub

    Private Sub rbtRepEntrada_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtRepEntrada.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("IMPENTMER").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmListadoEntradas
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If
    End Sub

    Private Sub rbtRepSalidas_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtRepSalidas.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("IMPAJUSINV").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmListadoAjusteSalida
                .ShowDialog()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If
    End Sub

    Private Sub rbtRepProVen_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtRepProVen.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("PENALEMP").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmListaArtVtas
                .ShowDialog()
            End With
        Else

            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If
    End Sub

    Private Sub rbtRepProSinRota_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtRepProSinRota.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("IMPROTAVTA").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmListadoRotVe
                .ShowDialog()
            End With
        Else

            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("Cierdia").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmCuadreDiario
                .MdiParent = Me
                .Show()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If
    End Sub

    Private Sub rbtOrdenDes_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtOrdenDes.ItemClick
        StaRecorset()
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then
            xAcceso = Rs.Fields("DESINORD").Value
        End If
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmListadoOrdDesincor
                ' Opened non-modally and without MdiParent, so the list appears as a separate
                ' top-level window.
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
        End If

    End Sub

    Private Sub rbtRepProveedo_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtRepProveedo.ItemClick
        Try
            ConexionesBD.StaRecorset()
            With rpListadoProveedor
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

    Private Sub rbtRepDpto_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtRepDpto.ItemClick
        Try
            ConexionesBD.StaRecorset()
            With rpListadoDepartamento
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' This access check ignores the ACCESO table and relies only on the user code.
    ''' </summary>
    Private Sub rbtFiscal_ItemClick(sender As Object, e As ItemClickEventArgs) Handles rbtFiscal.ItemClick
        Try
            ' Only these two exact user codes are let through. Any other code, including an empty
            ' one, gets the restriction message.
            If innCod_Usu = "00003" Or innCod_Usu = "00001" Then
                With frmAuditoriaFiscal
                    .MdiParent = Me
                    .Show()
                    .Focus()
                End With
            Else
                MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

End Class
