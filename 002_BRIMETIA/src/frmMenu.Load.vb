' Loads the program's shared settings at startup and gates the ribbon commands on per-user
' permissions. The Load handler opens the connection, copies the single CONTROL row into shared
' variables (branch data, printer setup, tax, price factor, currency and cloud options), runs the
' licence and extra-setup steps, then checks whether a currency closing is still pending. Each
' ribbon handler reads one permission column of the current user's ACCESO row into the shared
' xAcceso and opens its form only when that value is "O". All queries reuse ConexionesBD.Rs over
' cn, so each one must be closed before the next query opens it.
Imports DevExpress.XtraBars
Partial Public Class frmMenu
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' ConectADO runs first because every query below goes through cn. StaRecorset is called before
    ''' ConexionesBD.Rs is first opened here, as each handler below also does.
    ''' </summary>
    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()

        StaRecorset()


        Me.ClientPanel.Visible = True
        Me.Frame4.Visible = False

        Me.Text = My.Application.Info.ProductName


        Dim Rs As ADODB.Recordset


        Rs = ConexionesBD.Rs
        ' Only the first row of CONTROL is read. If the table is empty, every setting keeps
        ' whatever value it held before this form loaded.
        Rs.Open("SELECT *FROM CONTROL", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

        If Not Rs.EOF Then


            ' Each mandatory column is copied only when it is not DBNull, so a null column leaves
            ' the shared variable unchanged rather than clearing it.
            If IsDBNull(Rs.Fields("COD_SUC").Value) = False Then innCod_Suc = Rs.Fields("COD_SUC").Value
            If IsDBNull(Rs.Fields("NOM_SUC").Value) = False Then innNom_Suc = Rs.Fields("NOM_SUC").Value
            If IsDBNull(Rs.Fields("TLF_SUC").Value) = False Then innTlf_Suc = Rs.Fields("TLF_SUC").Value
            If IsDBNull(Rs.Fields("TLF_SUC1").Value) = False Then innFax_Suc = Rs.Fields("TLF_SUC1").Value
            If IsDBNull(Rs.Fields("RIF_SUC").Value) = False Then innRif_Suc = Rs.Fields("RIF_SUC").Value
            If IsDBNull(Rs.Fields("DIR_SUC").Value) = False Then innDir_Suc = Rs.Fields("DIR_SUC").Value
            If IsDBNull(Rs.Fields("DIR_SUC2").Value) = False Then innDi2_Suc = Rs.Fields("DIR_SUC2").Value
            If IsDBNull(Rs.Fields("FirmVer").Value) = False Then Firmware = Rs.Fields("FirmVer").Value
            If IsDBNull(Rs.Fields("IMPRESORA").Value) = False Then Tpo_Imp = Rs.Fields("IMPRESORA").Value
            If IsDBNull(Rs.Fields("SERIAL").Value) = False Then SerialImpfi = Rs.Fields("SERIAL").Value
            If IsDBNull(Rs.Fields("COPIAS").Value) = False Then xCopiDoc = Rs.Fields("COPIAS").Value
            If IsDBNull(Rs.Fields("CONFIG_IMP").Value) = False Then CONFIG_IMP = Rs.Fields("CONFIG_IMP").Value
            If IsDBNull(Rs.Fields("PORT").Value) = False Then ConexionP = Rs.Fields("PORT").Value
            ' IVA is kept as display text rather than a number: a stored 16 becomes "16.00%" in
            ' the current culture's number format.
            If IsDBNull(Rs.Fields("IMPUESTO").Value) = False Then IVA = FormatNumber(Rs.Fields("IMPUESTO").Value, 2) & "%"
            ' PVPFactor is a percentage turned into a price multiplier: 30 gives 0.30 + 1 = 1.3,
            ' and 250 gives 3.5. All four branches use the same formula. Values above 400 match no
            ' branch and leave sPVPFactor unchanged. Any exception, such as a missing column, sets
            ' it to 0.
            Try
                If Rs.Fields("PVPFactor").Value <= 100 Then
                    sPVPFactor = (Val(Rs.Fields("PVPFactor").Value) / 100) + 1
                ElseIf Rs.Fields("PVPFactor").Value <= 200 Then
                    sPVPFactor = (Val(Rs.Fields("PVPFactor").Value) / 100) + 1
                ElseIf Rs.Fields("PVPFactor").Value <= 300 Then
                    sPVPFactor = (Val(Rs.Fields("PVPFactor").Value) / 100) + 1
                ElseIf Rs.Fields("PVPFactor").Value <= 400 Then
                    sPVPFactor = (Val(Rs.Fields("PVPFactor").Value) / 100) + 1
                End If
            Catch ex As Exception
                sPVPFactor = 0
            End Try

            ' From here on each optional column sits in its own Try, so a CONTROL table lacking
            ' that column does not stop the load. For TOT_IGTF the Catch is empty, so tIGTF keeps
            ' its previous value on error.
            Try
                If IsDBNull(Rs.Fields("TOT_IGTF").Value) = False Then
                    tIGTF = Rs.Fields("TOT_IGTF").Value
                Else
                    tIGTF = Nothing
                End If
            Catch ex As Exception
            End Try

            ' Null and error both reset Operativo to Nothing. The same pattern is repeated for
            ' Taller, the three PVPMon flags, IGTF, NENTREGA and ConfTick.
            Try
                If IsDBNull(Rs.Fields("sFicha").Value) = False Then
                    Operativo = Rs.Fields("sFicha").Value
                Else
                    Operativo = Nothing
                End If
            Catch ex As Exception
                Operativo = Nothing
            End Try

            Try
                If IsDBNull(Rs.Fields("Taller").Value) = False Then
                    sTaller = Rs.Fields("Taller").Value
                Else
                    sTaller = Nothing
                End If
            Catch ex As Exception
                sTaller = Nothing
            End Try

            Try
                If IsDBNull(Rs.Fields("PVPMonExt").Value) = False Then
                    sPVP_MonEXT = Rs.Fields("PVPMonExt").Value
                Else
                    sPVP_MonEXT = Nothing
                End If
            Catch ex As Exception
                sPVP_MonEXT = Nothing
            End Try

            Try
                If IsDBNull(Rs.Fields("PVPMonLib").Value) = False Then
                    sPVPMonLib = Rs.Fields("PVPMonLib").Value
                Else
                    sPVPMonLib = Nothing
                End If
            Catch ex As Exception
                sPVPMonLib = Nothing
            End Try

            Try
                If IsDBNull(Rs.Fields("PVPMonImp").Value) = False Then
                    sPVPMonImp = Rs.Fields("PVPMonImp").Value
                Else
                    sPVPMonImp = Nothing
                End If
            Catch ex As Exception
                sPVPMonImp = Nothing
            End Try
            Try
                If IsDBNull(Rs.Fields("IGTF").Value) = False Then
                    sIGTF = Rs.Fields("IGTF").Value
                Else
                    sIGTF = Nothing
                End If
            Catch ex As Exception
                sIGTF = Nothing
            End Try
            Try
                If IsDBNull(Rs.Fields("NENTREGA").Value) = False Then
                    xNENTREGA = Rs.Fields("NENTREGA").Value
                Else
                    xNENTREGA = Nothing
                End If
            Catch ex As Exception
                xNENTREGA = Nothing
            End Try
            Try
                If IsDBNull(Rs.Fields("ConfTick").Value) = False Then
                    xConfTick = Rs.Fields("ConfTick").Value
                Else
                    xConfTick = Nothing
                End If
            Catch ex As Exception
                xConfTick = Nothing
            End Try
            ' The four cloud/URL blocks have no Else, so a null column keeps the earlier value.
            ' Only the error path resets it: to Nothing, except urlsecurity, which becomes 0.
            Try
                If IsDBNull(Rs.Fields("stcloud").Value) = False Then
                    xStCloud = Rs.Fields("stcloud").Value
                End If
            Catch ex As Exception
                xStCloud = Nothing
            End Try
            Try
                If IsDBNull(Rs.Fields("urlsecurity").Value) = False Then
                    xUrlSecurity = Rs.Fields("urlsecurity").Value
                End If
            Catch ex As Exception
                xUrlSecurity = 0
            End Try
            Try
                If IsDBNull(Rs.Fields("urldomain").Value) = False Then
                    xUrlDomain = Rs.Fields("urldomain").Value
                End If
            Catch ex As Exception
                xUrlDomain = Nothing
            End Try
            Try
                If IsDBNull(Rs.Fields("urlprotocol").Value) = False Then
                    xUrlProtocol = Rs.Fields("urlprotocol").Value
                End If
            Catch ex As Exception
                xUrlProtocol = Nothing
            End Try

        End If
        ' Closing releases the shared recordset before it is reused for cuadremoneda_1 and by the
        ' ribbon handlers.
        Rs.Close()
        Rs = Nothing

        ' These three calls run only after all CONTROL values have been assigned, and before the
        ' closing check below.
        Licencia()
        frmLoginAcceso.Close()
        ConsAdic()

        ' Every social-media icon starts at its 32 variant visible and its 64 variant hidden.
        Twiter32.Visible = True
        Twiter64.Visible = False
        Facebook32.Visible = True
        Facebook64.Visible = False
        instagram32.Visible = True
        instagram64.Visible = False
        tiktok32.Visible = True
        tiktok64.Visible = False
        youtube32.Visible = True
        youtube64.Visible = False
        whatsapp32.Visible = True
        whatsapp64.Visible = False
        telegram32.Visible = True
        telegram64.Visible = False

        Try
            Dim Rs0 As ADODB.Recordset
            Rs0 = ConexionesBD.Rs
            ' Looks for currency-closing rows whose fechreg is still null. Only the first such row
            ' is examined.
            Rs0.Open("SELECT *FROM cuadremoneda_1 WHERE fechreg is null ", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not Rs0.EOF Then

                Dim xFcierre As Date
                ' FormatDateTime produces short-date text, which is converted back to a Date. This
                ' drops any time part, so the comparisons below are by calendar day: a dia_cierre
                ' of today at 18:00 equals Today.
                xFcierre = FormatDateTime(Rs0.Fields("dia_cierre").Value, DateFormat.ShortDate)

                ' A pending closing dated today or later, or no pending row at all, sets
                ' FecCierredia to True. Only an earlier date warns the user and sets it to False.
                If xFcierre > Today Then
                    FecCierredia = True
                ElseIf xFcierre = Today Then
                    FecCierredia = True
                Else
                    MsgBox("No se detecto cierre para el dia: " & xFcierre, MsgBoxStyle.Information)
                    FecCierredia = False
                End If
            Else
                FecCierredia = True
            End If

            Rs0.Close()
            Rs0 = Nothing
        Catch ex As Exception
            MsgBox(Err.Description)
            Me.Close()
        End Try

        ' rsBackup runs only on the machine whose name equals NomServer.
        If My.Computer.Name = NomServer Then
            rsBackup()
        End If
        ' xNENTREGA is cleared at the end of loading, so the value read from CONTROL is not kept
        ' past this point.
        xNENTREGA = Nothing
    End Sub

    ''' <summary>
    ''' Gated by the VTAORD column. When sTaller is exactly "x" the workshop order form opens;
    ''' otherwise the standard order form opens. Both are shown as MDI children with focus on
    ''' txtCodigo.
    ''' </summary>
    Private Sub rbtOrdenes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtOrdenes.ItemClick
        Try
            StaRecorset()
            Dim Rs As ADODB.Recordset
            Rs = ConexionesBD.Rs
            ' Single quotes in the user code are doubled before being placed in the literal, so
            ' ab'c is sent as 'ab''c'. If no ACCESO row matches, xAcceso keeps the value from the
            ' previous permission check.
            Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then xAcceso = Rs.Fields("VTAORD").Value
            Rs.Close()
            Rs = Nothing

            If xAcceso = "O" Then
                If sTaller = "x" Then
                    With frmPedidoTaller
                        .MdiParent = Me
                        .Show()
                        .txtCodigo.Focus()
                    End With
                Else
                    With frmPedido
                        .MdiParent = Me
                        .Show()
                        .txtCodigo.Focus()
                    End With
                End If
            Else
                MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            ' On error this handler only closes the shared recordset if it is still open. No
            ' message is shown.
            If ConexionesBD.Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then ConexionesBD.Rs.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Gated by DEVCLIE. This opens frmDevVtas with OPC_DEV = 2, while rbtNCAbono opens the same
    ''' form under the same permission with OPC_DEV = 1. OPC_DEV is assigned before Show.
    ''' </summary>
    Private Sub rbtNCFactura_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtNCFactura.ItemClick
        StaRecorset()
        Try
            Dim Rs As ADODB.Recordset
            Rs = ConexionesBD.Rs
            Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then xAcceso = Rs.Fields("DEVCLIE").Value
            Rs.Close()
            Rs = Nothing

            If xAcceso = "O" Then
                With frmDevVtas
                    OPC_DEV = 2
                    .MdiParent = Me
                    .Show()
                    .Text1.Focus()
                End With
            Else
                MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            ' The recordset is closed first so a later handler can open it, then the error is
            ' reported.
            If ConexionesBD.Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then ConexionesBD.Rs.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same permission column and form as rbtNCFactura. Only OPC_DEV differs, here 1.
    ''' </summary>
    Private Sub rbtNCAbono_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtNCAbono.ItemClick
        StaRecorset()
        Try
            Dim Rs As ADODB.Recordset
            Rs = ConexionesBD.Rs
            Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then xAcceso = Rs.Fields("DEVCLIE").Value
            Rs.Close()
            Rs = Nothing

            If xAcceso = "O" Then
                With frmDevVtas
                    OPC_DEV = 1
                    .MdiParent = Me
                    .Show()
                    .Text1.Focus()
                End With
            Else
                MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            If ConexionesBD.Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then ConexionesBD.Rs.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Gated by DESINORD and sets OPC_DEV = 3. There is no Try here, so a failing query raises out
    ''' of the handler and may leave the shared recordset open.
    ''' </summary>
    Private Sub rbtDesincNE_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtDesincNE.ItemClick
        StaRecorset()
        Dim Rs As ADODB.Recordset
        Rs = ConexionesBD.Rs
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then xAcceso = Rs.Fields("DESINORD").Value
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmDesincorOT
                OPC_DEV = 3
                .MdiParent = Me
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub


    ''' <summary>
    ''' Runs on CheckedChanged rather than ItemClick. It uses the same DESINORD permission and form
    ''' as rbtDesincNE but sets OPC_DEV = 4.
    ''' </summary>
    Private Sub rbtDevOren_CheckedChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtDevOren.CheckedChanged
        StaRecorset()
        Try
            Dim Rs As ADODB.Recordset
            Rs = ConexionesBD.Rs
            Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then xAcceso = Rs.Fields("DESINORD").Value
            Rs.Close()
            Rs = Nothing

            If xAcceso = "O" Then
                With frmDesincorOT
                    OPC_DEV = 4
                    .MdiParent = Me
                    .Show()
                    .Focus()
                End With
            Else
                MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            If ConexionesBD.Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then ConexionesBD.Rs.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Gated by REICLIE. frmReintegroClie is shown without MdiParent, so it opens as a separate
    ''' window instead of inside the menu.
    ''' </summary>
    Private Sub rbdReintegro_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbdReintegro.ItemClick
        StaRecorset()
        Dim Rs As ADODB.Recordset
        Rs = ConexionesBD.Rs
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then xAcceso = Rs.Fields("REICLIE").Value
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmReintegroClie
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' The supplier form is gated by the MANCLIE column and also opens outside the MDI container.
    ''' </summary>
    Private Sub rbtproveedor_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtproveedor.ItemClick
        StaRecorset()
        Dim Rs As ADODB.Recordset
        Rs = ConexionesBD.Rs
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then xAcceso = Rs.Fields("MANCLIE").Value
        Rs.Close()
        Rs = Nothing

        If xAcceso = "O" Then
            With frmProveedor
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' Gated by COMPROV. The purchase form opens as an MDI child of this menu.
    ''' </summary>
    Private Sub rbtMercancia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbtMercancia.ItemClick
        StaRecorset()
        Dim Rs As ADODB.Recordset
        Rs = ConexionesBD.Rs
        Rs.Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
        If Not Rs.EOF Then xAcceso = Rs.Fields("COMPROV").Value
        Rs.Close()
        Rs = Nothing
        If xAcceso = "O" Then
            With frmCompMercancia
                .MdiParent = Me
                .Show()
                .Focus()
            End With
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub
End Class
