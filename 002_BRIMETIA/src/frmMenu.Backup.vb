' The partial menu form runs a scheduled database backup and shows a client panel only while no
' MDI tab is open. Its ribbon buttons open child forms only when the user's ACCESO row holds "O"
' in the matching column. It also logs session close, shows licence state and loads the period and
' latest rate captions. All queries share the Rs recordset and the Cn or Sec connections, so each
' use opens and closes Rs in turn, and StaRecorset is called before some of them.
Imports System.Data.SqlClient
Imports ADODB

Partial Public Class frmMenu
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "BACKUP"
    Public Sub rsBackup()

        Dim band As Boolean
        Dim bandmensaje As Boolean
        Dim canttime As Long
        Dim feciniprog As Date
        Dim fecbackup As Date
        Dim fectoday As Date
        Dim programa As String
        Dim dirback As String

        dirback = Nothing
        programa = Nothing
        fectoday = Today
        Try

            ' band becomes True only when this branch has a DBBACKUP row. If the query throws,
            ' band keeps its default False and bandmensaje is set, so no backup is attempted.
            With Rs
                .Open("SELECT *FROM DBBACKUP WHERE COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'", Cn)
                If Not .EOF Then
                    dirback = .Fields("DIR_BACKUP").Value
                    feciniprog = .Fields("FEC_INI_PROGRAMA").Value
                    fecbackup = .Fields("FEC_BACKUP").Value
                    programa = .Fields("PROGRAMA").Value
                    band = True
                Else
                    band = False
                End If
                .Close()
            End With
            bandmensaje = False
        Catch Err As Exception
            bandmensaje = True
            ' Rs is closed only when it is open, so a failure inside Open does not raise a second
            ' exception here.
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try

        If band = True Then
            ' A backup is due only when the programme start date is strictly before today and the
            ' stored due date FEC_BACKUP is today or earlier. For example, a start of yesterday
            ' and a FEC_BACKUP of today run the backup.
            If feciniprog >= fectoday Then
                band = False
            Else
                If fecbackup <= fectoday Then
                    band = True
                    ' The comparison is case-sensitive. Any other PROGRAMA value leaves canttime
                    ' at 0, so FEC_BACKUP never advances and the backup runs on every call.
                    If programa = "diario" Then
                        canttime = 1
                    ElseIf programa = "semanal" Then
                        canttime = 7
                    ElseIf programa = "quincenal" Then
                        canttime = 15
                    ElseIf programa = "mensual" Then
                        canttime = 30
                    End If
                Else
                    band = False
                End If
            End If
        End If

        If band = True And bandmensaje = False Then
            ' The file name carries the date and the time, e.g. "\RALLELIA-dd-MM-yyyy-9.05.bak" for
            ' 9:05.
            dirback = dirback + "\RALLELIA-" + Today.Date.ToString("dd-MM-yyyy") + "-" + TimeOfDay.ToString("h.mm") + ".bak"
            ' Double quotes are stripped from the path because the whole query is wrapped in
            ' double quotes for sqlcmd, and single quotes are doubled for the T-SQL literal.
            ' Process.Start returns without waiting, so the due date below advances whether or not
            ' the backup succeeds.
            Process.Start("cmd", "/ksqlcmd -S localhost\" & cInstanciaSQL & " -E -Q " & Chr(34) & "BACKUP DATABASE RALLELIA TO DISK='" & Replace(Replace(dirback, Chr(34), ""), "'", "''") & "'" & Chr(34))
            ' The step is added to the stored due date, not to today. A "semanal" row due on the
            ' 1st and run on the 10th moves to the 8th, so it is still due and runs again on the
            ' next call.
            fecbackup = DateAdd(DateInterval.Day, canttime, fecbackup)
            ' The date is joined into the SQL through its default string conversion, so the stored
            ' text follows the current culture's date format.
            Cn.Execute("UPDATE DBBACKUP SET FEC_BACKUP = '" & fecbackup & "' WHERE COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'")
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Called after every tab page is added or removed, so the panel is shown exactly when the tab
    ''' count is zero.
    ''' </summary>
    Public Sub GestionPanel()
        If XtraTabbedMdiManager1.Pages.Count = 0 Then
            ClientPanel.Visible = True
        Else
            ClientPanel.Visible = False
        End If
    End Sub

    Private Sub XtraTabbedMdiManager1_PageAdded(ByVal sender As Object, ByVal e As DevExpress.XtraTabbedMdi.MdiTabPageEventArgs) Handles XtraTabbedMdiManager1.PageAdded
        GestionPanel()
    End Sub

    Private Sub XtraTabbedMdiManager1_PageRemoved(ByVal sender As Object, ByVal e As DevExpress.XtraTabbedMdi.MdiTabPageEventArgs) Handles XtraTabbedMdiManager1.PageRemoved
        GestionPanel()
    End Sub

    Private Sub rbtPresupuesto_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtPresupuesto.ItemClick
        StaRecorset()
        Try
            With Rs
                .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)

                ' When the user has no ACCESO row, xAcceso keeps whatever value an earlier handler
                ' left in it.
                If Not .EOF Then
                    xAcceso = .Fields("PRESU").Value
                End If
                .Close()
            End With
            If xAcceso = "O" Then
                ' sTaller set to "x" selects the workshop variant of the budget form. Both
                ' variants open as MDI tabs.
                If sTaller = "x" Then
                    With frmpresupuestoTaller
                        .MdiParent = Me
                        .Show()
                        .txtCodigo.Focus()

                    End With
                Else
                    With frmpresupuesto
                        .MdiParent = Me
                        .Show()
                        .txtCodigo.Focus()
                    End With
                End If
            Else
                MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)
            End If
        Catch ex As Exception
            ' This handler's Catch closes Rs. The two handlers below have no Try, so a failed
            ' query there propagates.
            Rs.Close()
        End Try
    End Sub

    Private Sub rbtVender_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtVender.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)

            If Not .EOF Then
                xAcceso = .Fields("MANINGEM").Value
            End If
            .Close()
        End With
        If xAcceso = "O" Then
            ' No MdiParent is set, so this form opens as a separate window, not as a tab, and does
            ' not change the panel.
            With frmEmpleado
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)

        End If
    End Sub

    Private Sub rbtClientes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtClientes.ItemClick
        StaRecorset()
        With Rs
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", Cn)

            If Not .EOF Then
                xAcceso = .Fields("REGCLIE").Value
            End If
            .Close()
        End With
        If xAcceso = "O" Then
            With frmcliente
                .MdiParent = Me
                .Show()
                .txtCedula.Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", vbInformation)

        End If
    End Sub

    Private Sub frmMenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ' Each close writes one AUDITORIA row. The form caption goes to PROCESO, the remaining
        ' transaction fields are null, and USUARIO is stored as code-dash-name.
        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Replace(Text, "'", "''") & "','Cierre de Sesión',null,null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
    End Sub

    Private Sub frmMenu_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        Try
            ' F2 opens the dialog only while the client panel is visible, that is, while no tab is
            ' open. ActiveControl is set before ShowDialog so txtCodEmp has focus when the dialog
            ' opens, and any exception is ignored.
            If e.KeyCode = Keys.F2 And ClientPanel.Visible = True Then
                With frmAsistencia
                    .ActiveControl = .txtCodEmp
                    .ShowDialog()
                    .txtCodEmp.Focus()
                End With
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub Licencia()
        Try
            StaRecorset()
            Label21.Text = innNom_Suc
            Label20.Text = innRif_Suc
            Picture2.Visible = False
            ' In demo mode, spt_fallback_demo gets at most one row per day, added on the first
            ' call of that day. On the 15th such day the count reaches 15, and this branch's row
            ' in spt_fallback_dbs is set to "C". This call has already drawn the demo captions, so
            ' the "C" branch below applies only to a later evaluation of ValidAcceso.
            If ValidAcceso = "D" Then
                Label4.Text = "Licencia Demo Nro. " & IdLicenciaValite
                Label1.Text = "Registro Nro."
                With Rs
                    .Open("Select *from spt_fallback_demo Where xserdemodate = '" & Today & "'", Sec)
                    If .EOF Then
                        Sec.Execute("INSERT INTO spt_fallback_demo (xserdemodate,xserdemoreg) VALUES ('" & Today & "','" & Replace(IdLicenciaValite, "'", "''") & "')")
                    End If
                    .Close()
                End With

                With Rs
                    .Open("Select Count(xserdemodate) from spt_fallback_demo", Sec)
                    If .Fields(0).Value >= 15 Then
                        MsgBox("Demo caduco solicite activación", vbInformation)
                        Sec.Execute("Update spt_fallback_dbs Set xsersta = 'C' Where xserautorize = '" & Replace(innNom_Suc, "'", "''") & "'")
                    End If
                    .Close()
                End With
            Else
                If ValidAcceso = "O" Then
                    Label4.Text = "Licencia Nro. " & IdLicenciaValite
                    Label1.Text = "Registro Nro. " & IdRegisttrValite
                Else
                    If ValidAcceso = "C" Then
                        MsgBox("Demo caduco solicite activación", vbInformation)
                        Picture2.Visible = True
                        Label4.Text = "Licencia Infringida Nro. " & IdLicenciaValite
                        Label1.Text = "Registro Nro."
                    End If
                End If
            End If
        Catch ex As Exception
            ' On any failure the shared recordset is reset through StaRecorset, leaving the
            ' captions as they were.
            StaRecorset()

        End Try
    End Sub

    Public Sub ConsAdic()
        Try
            StaRecorset()
            With Rs
                .Open("SELECT *FROM FECHA WHERE COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'", Cn)

                If Not .EOF Then
                    txtPeriodo.Caption = "P.I.:  " & .Fields("MES_PROC").Value & "-" & .Fields("ANO_PROC").Value
                End If
                .Close()
            End With
            With Rs
                ' Ordering by ID descending makes the first row the most recently inserted rate.
                ' Its FEC_CAMBIO is also stored in FecCambioTasa.
                .Open("SELECT *FROM TASACAM ORDER BY ID DESC", Cn)

                If Not .EOF Then
                    FecCambioTasa = .Fields("FEC_CAMBIO").Value
                    txtValorDivisa.Caption = "Valor Ref Tasa BCV día .:  " & .Fields("FEC_CAMBIO").Value & ":   " & .Fields("DIVISOR").Value
                End If
                .Close()
            End With

        Catch ex As Exception
            StaRecorset()

        End Try
    End Sub


End Class
