' Applies the options chosen on the system configuration form to the database and to in-memory
' globals, one feature per method: an operating mode, a workshop module, cloud URL settings and
' three price options. Each method keeps its flag in the CONTROL table by probing for a column. A
' SELECT on that column through the shared ADODB recordset Rs either succeeds, and the value is
' updated, or throws, and the Catch adds the column with ALTER TABLE and then fills it. Turning an
' option off drops its column instead. All methods share Cn and Rs, so Rs must be closed before
' the next Open.
Imports System
Imports System.Math
Imports System.Data.SqlClient
Imports System.Object
Imports System.Security.Cryptography

Partial Public Class frmConfgurarSistema
    Inherits System.Windows.Forms.Form

    '--------------------
    'moneda
    '----------------------------
    Public Sub GestionOperativo()
        ' The add path runs only when the flag is exactly "x", and the remove path only when it is
        ' Nothing. Any other value leaves both the database and Operativo as they are.
        If xConfigOperat = "x" Then
            '"Operativo""

            Try
                ' The SELECT works as an existence probe: if sFicha is missing, Open throws and
                ' the Catch adds the column. If the column exists but CONTROL has no rows, the
                ' UPDATE is skipped.
                With Rs
                    .Open("Select sFicha From CONTROL", Cn)
                    If Not .EOF Then
                        Cn.Execute("Update CONTROL set sFicha = 'x'")
                    End If
                    .Close()
                End With
            Catch ex As Exception

                ' An error raised inside this Catch, such as a failed ALTER, is not caught and
                ' leaves the method.
                Cn.Execute("Alter Table CONTROL add sFicha nvarchar(1)")
                Cn.Execute("Update CONTROL set sFicha = 'x'")
            End Try
            Try
                ' Same probe for CONT_ORDEN. A newly added column is seeded with 0: the text
                ' becomes set CONT_ORDEN = '0', which the server converts to the float 0. An
                ' existing value is never reset.
                Rs.Open("Select CONT_ORDEN From CONTROL", Cn)
                Rs.Close()
            Catch ex As Exception

                Cn.Execute("Alter Table CONTROL add CONT_ORDEN float")
                Cn.Execute("Update CONTROL set CONT_ORDEN = '" & 0 & "'")

            End Try


            Operativo = "x"


            ' This runs on every activation. Once SIPEDPRE exists, the CREATE fails and the empty
            ' Catch ignores it, so the table and its rows are kept.
            Try

                'Tablas para  .Operativo
                Cn.Execute("CREATE TABLE SIPEDPRE (COD_SUC nvarchar(3) null,NRO_PEDI nvarchar(7) NULL,COD_ARTI nvarchar(7) NULL,DES_ARTI nvarchar(250) NULL,CAN_ARTI float NULL,PVP_ARTI float NULL,COST_UNI float NULL,COST_TOT float NULL,P_IMPUESTO float NULL,B_IMPUESTO float NULL,CAN_ANTE float NULL,COD_PROV nvarchar(5) NULL,NRO_FACT nvarchar(20) NULL,NRO_ORDEN nvarchar(20) NULL,FECHA smalldatetime NULL,FECHREG smalldatetime NULL,TIPO_SUC nvarchar(1) NULL,TIPO_DIVI nvarchar(3) NULL,TASA_CAMB float NULL,COST_MON float NULL,COST_PRO float NULL,CONTROL nvarchar(20) NULL,NOM_PROV nvarchar(200) NULL,P_DESC float NULL,B_DESC float NULL,CD_PAGO float NULL,STATUS nvarchar(1) NULL,USUARIO nvarchar(30) NULL,Sta_Pedi nvarchar(1) NULL,Cons_Reg float NULL,STA_ENTRADA nvarchar(1) NULL,Nota_Entrega nvarchar(15) NULL,NRO_RETENCION float NULL,IVA_RETENIDO float NULL,FECHA_FACT smalldatetime NULL,FECHA_RETEN smalldatetime NULL)")


            Catch ex As Exception

            End Try

        ElseIf xConfigOperat = Nothing Then
            ' Removal drops only sFicha, so CONT_ORDEN and SIPEDPRE remain. The drop is also
            ' skipped when CONTROL has no rows. A missing column makes Open throw, and that error
            ' is ignored.
            Try
                Rs.Open("Select sFicha From CONTROL", Cn)
                If Not Rs.EOF Then
                    Cn.Execute("Alter Table CONTROL drop column sFicha")

                End If

                Rs.Close()

            Catch EX As Exception

            End Try
            ' Cleared even when the column could not be dropped.
            Operativo = Nothing
        End If

    End Sub

    Public Sub GestionTaller()
        If xConfigTaller = "x" Then
            '"Operativo""

            Try
                With Rs
                    .Open("Select Taller From CONTROL", Cn)
                    If Not .EOF Then
                        Cn.Execute("Update CONTROL set Taller = 'x'")
                    End If
                    .Close()
                End With
            Catch ex As Exception

                ' SUPRE gets its Taller column only here, when CONTROL lacked one. If CONTROL
                ' already has Taller, SUPRE is not altered.
                Cn.Execute("Alter Table CONTROL add Taller nvarchar(1)")
                Cn.Execute("Update CONTROL set Taller = 'x'")
                Cn.Execute("Alter Table SUPRE add Taller nvarchar(15)")
            End Try

            sTaller = "x"

        ElseIf xConfigTaller = Nothing Then
            Try
                ' Both drops depend on the EOF state of the same open recordset, so they run
                ' together or not at all. The SUPRE drop is attempted only after the CONTROL drop
                ' succeeds, because a failure jumps to the Catch.
                Rs.Open("Select Taller From CONTROL", Cn)
                If Not Rs.EOF Then
                    Cn.Execute("Alter Table CONTROL drop column Taller")

                End If

                If Not Rs.EOF Then
                    Cn.Execute("Alter Table SUPRE drop column Taller")

                End If

                Rs.Close()

            Catch EX As Exception
                ' Closing Rs here keeps the shared recordset usable, since calling Open on an
                ' ADODB recordset that is already open raises an error.
                If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            End Try

            sTaller = Nothing

        End If

        ' Checked again after the flag handling so the workshop tables are created on every
        ' activation. Each CREATE has its own Try, so a table that already exists does not stop
        ' the others.
        If xConfigTaller = "x" Then

            Try

                'Tablas para  .ASEGURADORA 
                Cn.Execute("CREATE TABLE SUSEG (COD_SEG VARCHAR(5) ,NOM_SEG VARCHAR(50) )")

            Catch ex As Exception

            End Try


            Try
                'Tablas para  .VEHICULOS 
                Cn.Execute("CREATE TABLE SUVEHI (PLACA VARCHAR(15) ,SERIAL VARCHAR(50) ,MODELO VARCHAR(50) ,MARCA VARCHAR(50) ,AÑO VARCHAR(5) ,COLOR VARCHAR(50) ,kmh VARCHAR(30) ,CONDUCTOR VARCHAR(100) )")

            Catch ex As Exception

            End Try

            Try
                'Tablas para  .ASEGURADORA POR VEHICULO
                Cn.Execute("CREATE TABLE SUASEG (COD_SEG VARCHAR(5) ,PLACA VARCHAR(50) ,BENEFICIARIO VARCHAR(100) ,POLIZA VARCHAR(50) ,SINIESTRO VARCHAR(50) ,INFORME VARCHAR(MAX) ,NRO_ORDEN FLOAT )")

            Catch ex As Exception

            End Try

        End If

    End Sub


    ''' <summary>
    ''' Unlike the other methods, this one takes its input from form controls instead of an xConfig
    ''' global.
    ''' </summary>
    Public Sub GestionCloud()

        ' Read before branching, but on the off path they are cleared again at the end.
        xUrlProtocol = cmbProtocolSecurity.Text
        xUrlDomain = txtDominioUrl.Text

        ' Turning cloud off drops the four URL columns, each in its own Try, so a missing column
        ' does not stop the rest.
        If ckbBrimetiaCloud.Checked = False Then

            'Eliminar la tabla de configuracion
            xUrlSecurity = 0

            Try

                Rs.Open("Select urlprotocol From CONTROL", Cn)

                If Rs.EOF = False Then
                    Cn.Execute("Alter Table CONTROL drop column urlprotocol")
                End If

                Rs.Close()

            Catch EX As Exception

            End Try

            Try

                Rs.Open("Select urldomain From CONTROL", Cn)

                If Rs.EOF = False Then
                    Cn.Execute("Alter Table CONTROL drop column urldomain")
                End If

                Rs.Close()

            Catch EX As Exception

            End Try

            Try

                Rs.Open("Select urlsecurity From CONTROL", Cn)

                If Rs.EOF = False Then
                    Cn.Execute("Alter Table CONTROL drop column urlsecurity")
                End If

                Rs.Close()

            Catch EX As Exception

            End Try

            Try

                Rs.Open("Select stcloud From CONTROL", Cn)

                If Rs.EOF = False Then
                    Cn.Execute("Alter Table CONTROL drop column stcloud")
                End If

                Rs.Close()

            Catch EX As Exception

            End Try

            ' Reset so the running session stops using the cloud settings.
            xStCloud = Nothing
            xUrlProtocol = Nothing
            xUrlDomain = Nothing
            xUrlSecurity = 0

        ElseIf ckbBrimetiaCloud.Checked = True Then

            ' Maps the check box to 1 or 0. The value is later written into a float column as the
            ' quoted text '1' or '0'.
            If ckbSSLTS.Checked = True Then
                xUrlSecurity = 1
            End If

            If ckbSSLTS.Checked = False Then
                xUrlSecurity = 0
            End If


            xStCloud = "x"

            Try

                With Rs
                    .Open("Select urlprotocol From CONTROL", Cn)

                    If Not .EOF Then
                        ' Single quotes are doubled so the typed text stays one SQL literal; for
                        ' example, a domain a'b is written as 'a''b'.
                        Cn.Execute("Update CONTROL set urlprotocol = '" & Replace(xUrlProtocol, "'", "''") & "'")
                    End If

                    .Close()
                End With

            Catch ex As Exception

                ' Rs can still be open here if the UPDATE failed after Open, so it is closed
                ' before the next probe reopens it.
                If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()

                ' Created as nvarchar(10), so a protocol longer than ten characters does not fit.
                Cn.Execute("Alter Table CONTROL add urlprotocol nvarchar(10)")
                Cn.Execute("Update CONTROL set urlprotocol = '" & Replace(xUrlProtocol, "'", "''") & "'")

            End Try

            Try

                With Rs
                    .Open("Select urldomain From CONTROL", Cn)

                    If Not .EOF Then
                        Cn.Execute("Update CONTROL set urldomain = '" & Replace(xUrlDomain, "'", "''") & "'")
                    End If

                    .Close()
                End With

            Catch ex As Exception

                If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()

                ' Created as nvarchar(100), which limits the stored domain length.
                Cn.Execute("Alter Table CONTROL add urldomain nvarchar(100)")
                Cn.Execute("Update CONTROL set urldomain = '" & Replace(xUrlDomain, "'", "''") & "'")

            End Try

            Try

                With Rs
                    .Open("Select urlsecurity From CONTROL", Cn)

                    If Not .EOF Then
                        Cn.Execute("Update CONTROL set urlsecurity = '" & xUrlSecurity & "'")
                    End If

                    .Close()
                End With

            Catch ex As Exception

                If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()

                Cn.Execute("Alter Table CONTROL add urlsecurity float")
                Cn.Execute("Update CONTROL set urlsecurity = '" & xUrlSecurity & "'")

            End Try

            Try

                With Rs
                    .Open("Select stcloud From CONTROL", Cn)

                    If Not .EOF Then
                        ' xStCloud is always "x" at this point, the same value the Catch writes as
                        ' a literal.
                        Cn.Execute("Update CONTROL set stCloud = '" & xStCloud & "'")
                    End If

                    .Close()
                End With

            Catch ex As Exception

                If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()

                Cn.Execute("Alter Table CONTROL add stcloud nvarchar(1)")
                Cn.Execute("Update CONTROL set stcloud = 'x'")

            End Try

        End If

    End Sub


    Public Sub GestionMoneda()
        ' Same probe-then-add pattern for PVPMonExt, with the result mirrored in sPVP_MonEXT.
        If xConfigMoneda = "x" Then

            Try
                With Rs
                    .Open("Select PVPMonExt From CONTROL", Cn)
                    If Not .EOF Then
                        Cn.Execute("Update CONTROL set PVPMonExt = 'x'")
                    End If
                    .Close()
                End With
            Catch ex As Exception

                Cn.Execute("Alter Table CONTROL add PVPMonExt nvarchar(1)")
                Cn.Execute("Update CONTROL set PVPMonExt = 'x'")
            End Try

            sPVP_MonEXT = "x"

        ElseIf xConfigMoneda = Nothing Then
            ' Disabling drops the column only when CONTROL has rows. Any error, including a
            ' missing column, is ignored and the global is still cleared.
            Try
                Rs.Open("Select PVPMonExt From CONTROL", Cn)
                If Not Rs.EOF Then
                    Cn.Execute("Alter Table CONTROL drop column PVPMonExt")

                End If

                Rs.Close()

            Catch EX As Exception

            End Try

            sPVP_MonEXT = Nothing

        End If


    End Sub
    Public Sub GestionPrecio()
        ' Same pattern for PVPMonLib and sPVPMonLib.
        If xConfigPrecio = "x" Then

            Try
                With Rs
                    .Open("Select PVPMonLib From CONTROL", Cn)
                    If Not .EOF Then
                        Cn.Execute("Update CONTROL set PVPMonLib = 'x'")
                    End If
                    .Close()
                End With
            Catch ex As Exception

                Cn.Execute("Alter Table CONTROL add PVPMonLib nvarchar(1)")
                Cn.Execute("Update CONTROL set PVPMonLib = 'x'")
            End Try

            sPVPMonLib = "x"

        ElseIf xConfigPrecio = Nothing Then
            ' The drop is skipped on an empty CONTROL table, and errors are swallowed.
            Try
                Rs.Open("Select PVPMonLib From CONTROL", Cn)
                If Not Rs.EOF Then
                    Cn.Execute("Alter Table CONTROL drop column PVPMonLib")

                End If

                Rs.Close()

            Catch EX As Exception

            End Try

            sPVPMonLib = Nothing

        End If

    End Sub
    Public Sub GestionImpuesto()
        ' Same pattern for PVPMonImp and sPVPMonImp.
        If xConfigImpues = "x" Then

            Try
                With Rs
                    .Open("Select PVPMonImp From CONTROL", Cn)
                    If Not .EOF Then
                        Cn.Execute("Update CONTROL set PVPMonImp = 'x'")
                    End If
                    .Close()
                End With
            Catch ex As Exception

                Cn.Execute("Alter Table CONTROL add PVPMonImp nvarchar(1)")
                Cn.Execute("Update CONTROL set PVPMonImp = 'x'")
            End Try

            sPVPMonImp = "x"

        ElseIf xConfigImpues = Nothing Then
            ' Same conditional drop as above. The global is cleared whether or not the column was
            ' removed.
            Try
                Rs.Open("Select PVPMonImp From CONTROL", Cn)
                If Not Rs.EOF Then
                    Cn.Execute("Alter Table CONTROL drop column PVPMonImp")

                End If

                Rs.Close()

            Catch EX As Exception

            End Try

            sPVPMonImp = Nothing


        End If

    End Sub

End Class
