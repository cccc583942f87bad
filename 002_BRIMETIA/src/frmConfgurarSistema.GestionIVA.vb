' Writes the system settings held in the form's xConfig fields to the database through the shared
' connection Cn and recordset Rs: the profit factor, the withheld-tax percentage, the IGTF agent
' and totalling flags, and the general and additional tax rates. Each method opens Rs and closes
' it before the next query, because they all reuse that one recordset. The IGTF methods add or
' drop CONTROL and IVA columns as needed, treating a failed SELECT as the sign that a column is
' missing. The two rate methods record the new rate in IVA, then move each taxed product still on
' the old rate to the new one while a progress bar counts them.
Partial Public Class frmConfgurarSistema
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the upper bound is checked: a percentage above 400 is refused before anything is
    ''' written. Otherwise the raw percentage is stored for the current branch and the in-memory
    ''' multiplier sPVPFactor is refreshed.
    ''' </summary>
    Public Sub GestionFactor()
        If xConfigFactor > 400 Then
            MsgBox("No se puede exceder del 400%.. factor de ganancia ", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Single quotes in the branch code are doubled so it stays inside the SQL literal. CONTROL
        ' receives the percentage itself, not the multiplier.
        ConexionesBD.Cn.Execute("Update CONTROL set PVPFactor = '" & xConfigFactor & "' Where Cod_Suc = '" & Replace(innCod_Suc, "'", "''") & "'")
        ' The multiplier is percent/100 + 1. For example, 50 gives 1.5, 150 gives 2.5 and 400 gives 5.
        If xConfigFactor <= 100 Then
            sPVPFactor = Val(xConfigFactor) / 100 + 1
        ElseIf xConfigFactor <= 200 Then
            sPVPFactor = Val(xConfigFactor) / 100 + 1
        ElseIf xConfigFactor <= 300 Then
            sPVPFactor = Val(xConfigFactor) / 100 + 1
        ElseIf xConfigFactor <= 400 Then
            sPVPFactor = Val(xConfigFactor) / 100 + 1
        End If
    End Sub

    ''' <summary>
    ''' Sets POR_RETE on the IVA rows whose IMPUESTO is at least 1, so rows at rate 0 keep their
    ''' value; above 100, a message is shown and nothing is written.
    ''' </summary>
    Public Sub GestionRetencion()
        'IVA RETENIDO
        If xConfigRetenc > 100 Then
            MsgBox("No se puede exceder del 100%.. factor de retención ", MsgBoxStyle.Information)
            Exit Sub
        End If
        ConexionesBD.Cn.Execute("Update IVA set POR_RETE = '" & xConfigRetenc & "' Where IMPUESTO >= '" & 1 & "'")
    End Sub

    ''' <summary>
    ''' With the option marked "x", this makes sure CONTROL has an IGTF flag set to x, IVA has
    ''' T_IGTF and IMP_IGTF, and the HISIGTF history table exists, and it sets sIGTF. With the
    ''' option empty, the columns are dropped and sIGTF is cleared.
    ''' </summary>
    Public Sub GestionAgenteIGTF()
        If xConfigAgIGTF = "x" Then
            Try
                With Rs
                    ' The SELECT is a probe: a missing column makes it throw, and the Catch adds
                    ' the column before setting the flag. If CONTROL has no rows, no update is
                    ' made here.
                    .Open("Select IGTF From CONTROL", Cn)
                    If Not .EOF Then Cn.Execute("Update CONTROL set IGTF = 'x'")

                    .Close()
                End With
            Catch ex As Exception
                Cn.Execute("Alter Table CONTROL add IGTF nvarchar(1)")
                Cn.Execute("Update CONTROL set IGTF = 'x'")
            End Try

            'IVA
            Try
                With Rs
                    ' Opening and closing at once only tests for T_IGTF; the Catch adds both IVA
                    ' columns in a single statement.
                    .Open("Select T_IGTF From IVA", Cn)
                    .Close()
                End With
            Catch ex As Exception
                Cn.Execute("Alter Table IVA add T_IGTF nvarchar(4), IMP_IGTF float")
            End Try
            sIGTF = "x"

            Try
                ' Errors are ignored, including one for a table that already exists, so applying
                ' the setting again raises no message.
                Cn.Execute("CREATE TABLE HISIGTF (Cod_Suc NVARCHAR(05) ,NRO_DOC Float ,NRO_FAC Float ,CONTROL FLOAT ,TRANSAC Float ,FECHA smalldatetime ,BASE float ,P_IGTF Float ,B_IGTF Float ,NETO FLOAT )")
            Catch ex As Exception
            End Try
            'MODULO IGTF
        ElseIf xConfigAgIGTF = Nothing Then
            ' In VB an empty string also equals Nothing, so a cleared option lands here. If the
            ' first drop fails, the IVA drop and the reset of sIGTF are skipped and the error is
            ' ignored.
            Try
                Cn.Execute("Alter Table CONTROL DROP COLUMN IGTF")
                Cn.Execute("Alter Table IVA DROP COLUMN T_IGTF, IMP_IGTF")
                sIGTF = Nothing
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Uses the same probe-then-add steps as the agent flag, for TOT_IGTF in CONTROL. When the
    ''' option is cleared, the column is dropped only if the probe succeeds and CONTROL has at least
    ''' one row.
    ''' </summary>
    Public Sub GestionTotalizaIGTF()
        If xConfigToIGTF = "x" Then
            Try
                With Rs
                    .Open("Select TOT_IGTF From CONTROL", Cn)
                    If Not .EOF Then Cn.Execute("Update CONTROL set TOT_IGTF = 'x'")

                    .Close()
                End With
            Catch ex As Exception
                Cn.Execute("Alter Table CONTROL add TOT_IGTF nvarchar(1)")
                Cn.Execute("Update CONTROL set TOT_IGTF = 'x'")
            End Try
        ElseIf xConfigToIGTF = Nothing Then
            Try
                Rs.Open("Select TOT_IGTF From CONTROL", Cn)
                If Not Rs.EOF Then Cn.Execute("Alter Table CONTROL drop column TOT_IGTF")
                Rs.Close()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Applies the general rate (IVA row with TIPO 'G'). A nonzero rate updates or creates that row
    ''' and, when the rate changed or the row is new, moves the products. A zero rate is never
    ''' written.
    ''' </summary>
    Public Sub GestionIVAgrabable()
        Dim xIvaActual As Double
        Dim BanderaC As Boolean
        Dim xT_IVA_NUEVO As String
        Dim xArti As String
        Dim xNumRegistro, i As Integer
        '             IVA GRABABLE
        If xConfigImpG <> 0 Then
            Try
                BanderaC = False
                ' Pads the rate's text to four characters for T_IMP: 16 gives "1600" and 8 gives
                ' "0800". Text of four characters or more is kept unchanged.
                xT_IVA_NUEVO = xConfigImpG
                If Len(xT_IVA_NUEVO) = 4 Then xT_IVA_NUEVO = xT_IVA_NUEVO
                If Len(xT_IVA_NUEVO) = 3 Then xT_IVA_NUEVO = xT_IVA_NUEVO & "0"
                If Len(xT_IVA_NUEVO) = 2 Then xT_IVA_NUEVO = xT_IVA_NUEVO & "00"
                If Len(xT_IVA_NUEVO) = 1 Then xT_IVA_NUEVO = "0" & xT_IVA_NUEVO & "00"

                With Rs
                    .Open("SELECT *FROM IVA WHERE TIPO = 'G'", Cn)
                    If Not .EOF Then
                        ' xIvaActual keeps the old rate (0 when the field is NULL), because the
                        ' product pass below selects products by it.
                        If Not IsDBNull(.Fields("IMPUESTO").Value) Then xIvaActual = .Fields("IMPUESTO").Value
                        ' A changed rate is written and sets BanderaC for the product pass. An
                        ' equal rate leaves BanderaC False, so nothing else happens.
                        If xConfigImpG <> xIvaActual Then
                            Cn.Execute("Update IVA set IMPUESTO = '" & xConfigImpG & "', T_IMP = '" & xT_IVA_NUEVO & "' where TIPO = 'G'")
                            BanderaC = True
                        Else
                            If xConfigImpG = xIvaActual Then
                                BanderaC = False
                            End If
                        End If
                    ElseIf .EOF Then
                        ' With no 'G' row yet, one is created with factor 1, withholding 75 and
                        ' today's date. xIvaActual stays 0, so the pass below moves taxed products
                        ' that are at rate 0.
                        Cn.Execute("INSERT INTO IVA (IMPUESTO,FACTOR,T_IMP,POR_RETE,FEC_VIGPROV,TIPO) values ('" & xConfigImpG & "','" & 1 & "', '" & xT_IVA_NUEVO & "', '" & 75 & "', '" & Today & "', 'G')")
                        BanderaC = True
                    End If
                    .Close()
                End With
                If BanderaC = True Then
                    Frame4.Visible = True
                    ProgressBar1.Value = 0
                    xNumRegistro = 1 : i = 0

                    ' The count only sizes the progress bar; with no matches, Maximum stays 1.
                    Rs.Open("Select Count(COD_ARTI) FROM PRODUCTO WHERE IMPUESTO = '" & xIvaActual & "' and VTAS_GRAV = 'S'", Cn)
                    If Rs.Fields(0).Value > 0 Then xNumRegistro = Rs.Fields(0).Value
                    Rs.Close()

                    ProgressBar1.Maximum = xNumRegistro

                    With Rs
                        ' Matching products are updated one code at a time. The bar stops at
                        ' xNumRegistro even if more rows come back, and DoEvents lets the form
                        ' repaint during the loop.
                        .Open("SELECT *FROM PRODUCTO WHERE IMPUESTO = '" & xIvaActual & "' and VTAS_GRAV = 'S'", Cn)
                        While Not .EOF
                            xArti = .Fields("COD_ARTI").Value
                            Cn.Execute("Update PRODUCTO set IMPUESTO = '" & xConfigImpG & "' Where VTAS_GRAV = 'S' AND COD_ARTI = '" & Replace(xArti, "'", "''") & "'")

                            If ProgressBar1.Value < xNumRegistro Then
                                ProgressBar1.Value += 1
                                Application.DoEvents()
                            End If
                            .MoveNext()
                        End While

                        .Close()
                    End With

                    ' Untaxed products (VTAS_GRAV 'N') are set to rate 0, and the branch's CONTROL
                    ' row takes the new rate. Both steps happen only when BanderaC is set.
                    Cn.Execute("Update PRODUCTO set IMPUESTO = '" & 0 & "' Where VTAS_GRAV = 'N'")
                    Cn.Execute("Update CONTROL set IMPUESTO = '" & xConfigImpG & "' where cod_suc = '" & Replace(innCod_Suc, "'", "''") & "'")
                End If

                Frame4.Visible = False

            Catch ex As Exception
                ' Rs is closed only if it is still open, so the next method can reopen it; in this
                ' Catch, Err.Description describes the same error as ex.
                If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
                Frame4.Visible = False
                MessageBox.Show(Err.Description)
            End Try
        ElseIf xConfigImpG = 0 Then
            'ADVERTIR QUE NO PUEDEN SER 0
            Try
                ' No zero rate is written. The warning appears only when a 'G' row already exists;
                ' otherwise nothing happens.
                With Rs
                    .Open("SELECT *FROM IVA WHERE TIPO = 'G'", Cn)
                    'Si existe el tipo de impuesto
                    If Not .EOF Then
                        MsgBox("Luego de estar activo el impuesto General su alícuota no puede ser igual a 0, los cambios no sufrieron efecto para el impuesto", MsgBoxStyle.OkOnly)
                    End If
                    .Close()
                End With
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Follows the general-rate steps for the additional rate: the IVA row with TIPO 'A' and the
    ''' value in xConfigImpA.
    ''' </summary>
    Public Sub GestionIVAadicional()
        Dim xIvaActual As Double
        Dim BanderaC As Boolean
        Dim xT_IVA_NUEVO As String
        Dim xArti As String
        Dim xNumRegistro, i As Integer
        If xConfigImpA <> 0 Then
            Try
                BanderaC = False
                xT_IVA_NUEVO = xConfigImpA
                If Len(xT_IVA_NUEVO) = 4 Then xT_IVA_NUEVO = xT_IVA_NUEVO
                If Len(xT_IVA_NUEVO) = 3 Then xT_IVA_NUEVO = xT_IVA_NUEVO & "0"
                If Len(xT_IVA_NUEVO) = 2 Then xT_IVA_NUEVO = xT_IVA_NUEVO & "00"
                If Len(xT_IVA_NUEVO) = 1 Then xT_IVA_NUEVO = "0" & xT_IVA_NUEVO & "00"
                With Rs
                    .Open("SELECT *FROM IVA WHERE TIPO = 'A'", Cn)
                    'Si existe el tipo de impuesto
                    If Not .EOF Then
                        If Not IsDBNull(.Fields("IMPUESTO").Value) Then xIvaActual = .Fields("IMPUESTO").Value
                        If xConfigImpA <> xIvaActual Then
                            Cn.Execute("Update IVA set IMPUESTO = '" & xConfigImpA & "', T_IMP = '" & xT_IVA_NUEVO & "' where TIPO = 'A'")
                            BanderaC = True
                        Else
                            If xConfigImpA = xIvaActual Then
                                BanderaC = False
                            End If
                        End If
                    ElseIf .EOF Then
                        ' A new 'A' row leaves xIvaActual at 0, so taxed products currently at
                        ' rate 0 are moved to the additional rate.
                        Cn.Execute("INSERT INTO IVA (IMPUESTO,FACTOR,T_IMP,POR_RETE,FEC_VIGPROV,TIPO) values ('" & xConfigImpA & "','" & 1 & "', '" & xT_IVA_NUEVO & "', '" & 75 & "', '" & Today & "', 'A')")
                        BanderaC = True
                    End If
                    .Close()
                End With
                If BanderaC = True Then
                    Frame4.Visible = True
                    ProgressBar1.Value = 0
                    xNumRegistro = 1 : i = 0
                    Rs.Open("Select Count(COD_ARTI) FROM PRODUCTO WHERE IMPUESTO = '" & xIvaActual & "' and VTAS_GRAV = 'S'", Cn)
                    If Rs.Fields(0).Value > 0 Then xNumRegistro = Rs.Fields(0).Value
                    Rs.Close()
                    ProgressBar1.Maximum = xNumRegistro

                    With Rs
                        .Open("SELECT *FROM PRODUCTO WHERE IMPUESTO = '" & xIvaActual & "' and VTAS_GRAV = 'S'", Cn)
                        While Not .EOF
                            xArti = .Fields("COD_ARTI").Value
                            ' Products are matched only by their current rate value, so any taxed
                            ' product whose rate equals the old additional rate is moved,
                            ' whichever row it came from.
                            Cn.Execute("Update PRODUCTO set IMPUESTO = '" & xConfigImpA & "' WHERE VTAS_GRAV = 'S' and COD_ARTI = '" & Replace(xArti, "'", "''") & "'")

                            If ProgressBar1.Value < xNumRegistro Then
                                ProgressBar1.Value += 1
                                Application.DoEvents()
                            End If
                            .MoveNext()
                        End While

                        .Close()
                    End With

                End If

                ' The additional rate never resets untaxed products or CONTROL. Any error raised
                ' above is reported in a message.
                Frame4.Visible = False
            Catch ex As Exception
                If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
                Frame4.Visible = False
                MessageBox.Show(Err.Description)
            End Try
        ElseIf xConfigImpA = 0 Then
            'ADVERTIR QUE NO PUEDEN SER 0
            Try
                With Rs
                    ' No zero rate is written. The warning appears only when an 'A' row exists.
                    .Open("SELECT *FROM IVA WHERE TIPO = 'A'", Cn)
                    'Si existe el tipo de impuesto
                    If Not .EOF Then
                        MsgBox("Luego de estar activo el impuesto Adicional su alícuota no puede ser igual a 0, los cambios no sufrieron efecto para el impuesto", MsgBoxStyle.OkOnly)
                    End If
                    .Close()
                End With
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
