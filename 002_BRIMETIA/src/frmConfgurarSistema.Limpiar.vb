' Refreshes the system-configuration form for the branch in innCod_Suc. It reads that branch's
' CONTROL row into header fields and into a numbered list of document counters in DataGridView1.
' It also looks up three IVA rates and copies optional switches and cloud settings into shared
' x-prefixed variables. The second half builds the tax rows and the yes/no rows of DataGridView2
' from those variables, so it runs even when no CONTROL row exists, and then shows whatever values
' the variables already held. Rs stays open while Rc is opened and closed for each IVA lookup, and
' BusEmpresa and BusConfigFiscal are called last.
Imports System.Math
Partial Public Class frmConfgurarSistema
    Inherits System.Windows.Forms.Form

    Public Sub Limpiar()
        'Limpia Variable ENE 04-2021
        Frame4.Visible = False
        ' Frame4 is hidden and moved to a fixed position, 220 from the top and 380 from the left.
        Frame4.Top = 220
        Frame4.Left = 380
        Frame4.Visible = False
        ' Xitem is one running row number shared by both grids. With a CONTROL row, DataGridView1
        ' gets 16 counter rows and 5 tax rows, so DataGridView2 starts at 22. Without a CONTROL
        ' row, DataGridView1 gets only the 5 tax rows and DataGridView2 starts at 6.
        Dim Xitem As Long = 0
        ' Both grids are emptied first so that calling Limpiar again rebuilds the rows instead of
        ' appending a second copy.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        Dim xFila, xFila1 As DataGridViewCell
        xFila = DataGridView1.CurrentCell
        xFila1 = DataGridView2.CurrentCell
        With Rs
            ' Apostrophes in the branch code are doubled, so a code such as O'B stays inside the
            ' SQL string literal. Rs must be closed before this Open, which is why the Finally
            ' below closes it on every exit path.
            .Open("SELECT *FROM CONTROL WHERE COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'", Cn)
            Try
            ' When no CONTROL row matches, everything up to the matching End If is skipped. The
            ' labels, the counter rows and every x variable then keep the values they had before
            ' this call.
            If (Not .EOF) Then
                lblRif.Text = .Fields("RIF_SUC").Value & "-" & .Fields("NOM_SUC").Value
                RichTextBox1.Text = .Fields("DIR_SUC").Value
                txtTele1.Text = .Fields("TLF_SUC").Value
                txtTele2.Text = .Fields("TLF_SUC1").Value

                Dim i1 As Integer = 0
                ' Rows.Add(1) appends one row and returns its index. Column 0 gets the running
                ' number, column 1 the label and column 2 the stored value. Every counter row
                ' below follows the same three steps.
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de factura"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("ULT_FACT").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de recibo de abono"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("ULT_ABON").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de pedido de orden"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("ULT_ORDEN").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de clientes Corporativo"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("ULT_N_PEDI").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de presupuesto"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("ULT_PRESU").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de nota de crédito"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("ULT_CRED").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de control de factura"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("ULT_CREABO").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de entrada de recepción de mercancía"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("ULT_N_RECE").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de ajuste de inventario"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("ULT_AJUSTE").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de devolución al proveedor"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("NRO_DEV").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de salidas de inventario"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("NRO_SAL").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo nota de envío para los laboratorios"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("Ult_N_Env").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo número de cliente "
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("ULT_CLIENTE").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo Id de cuentas por pagar "
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("ID").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Plazo de vencimientos en notas de crédito clientes para ser consumida"
                DataGridView1.Rows(i1).Cells(2).Value = .Fields("VEN_NC").Value
                i1 = DataGridView1.Rows.Add(1)
                Xitem = Xitem + 1
                DataGridView1.Rows(i1).Cells(0).Value = Xitem
                DataGridView1.Rows(i1).Cells(1).Value = "Ultimo fecha de cierre diario"
                ' FEC_CIER is formatted as a short date string and stored in xUltFecDia, then
                ' formatted again for the cell. A Null value here makes FormatDateTime throw; this
                ' level has only Try/Finally, so the error leaves Limpiar once Rs is closed.
                xUltFecDia = FormatDateTime(.Fields("FEC_CIER").Value, DateFormat.ShortDate)
                DataGridView1.Rows(i1).Cells(2).Value = FormatDateTime(xUltFecDia, DateFormat.ShortDate)
                Try
                    With Rc
                        ' The IVA row of type G supplies two settings: the general rate in
                        ' IMPUESTO and the withholding percentage in POR_RETE. If no G row exists,
                        ' both become 0.
                        .Open("SELECT *FROM IVA WHERE TIPO = '" & "G" & "'", Cn)
                        If (Not .EOF) Then
                            xConfigImpG = .Fields("IMPUESTO").Value
                        Else
                            xConfigImpG = 0
                        End If
                        ' This reads the same G row again, because Rc has not moved since the
                        ' first EOF check.
                        If (Not .EOF) Then
                            xConfigRetenc = .Fields("POR_RETE").Value
                        Else
                            xConfigRetenc = 0
                        End If
                        ' Rc is closed after each lookup so that it can be reopened for types R
                        ' and A.
                        .Close()
                    End With
                Catch ex As Exception
                    ' Only the general rate is reset here; xConfigRetenc keeps whatever value it
                    ' had when the exception was raised.
                    xConfigImpG = 0
                End Try
                Try
                    With Rc
                        ' The R rate goes to xConfigImpR, which this method stores but never
                        ' writes to a grid.
                        .Open("SELECT *FROM IVA WHERE TIPO = '" & "R" & "'", Cn)
                        If (Not .EOF) Then
                            xConfigImpR = .Fields("IMPUESTO").Value
                        Else
                            xConfigImpR = 0
                        End If
                        .Close()
                    End With
                Catch ex As Exception
                    xConfigImpR = 0
                End Try
                Try
                    With Rc
                        ' The A rate goes to xConfigImpA, which is likewise stored but not
                        ' displayed here.
                        .Open("SELECT *FROM IVA WHERE TIPO = '" & "A" & "'", Cn)
                        If (Not .EOF) Then
                            xConfigImpA = .Fields("IMPUESTO").Value
                        Else
                            xConfigImpA = 0
                        End If
                        .Close()
                    End With
                Catch ex As Exception
                    xConfigImpA = 0
                End Try
                Try
                    ' Each optional CONTROL column is read in its own Try. A missing column or a
                    ' failed conversion then resets only that one setting, to 0 or Nothing, and
                    ' the rest of the load continues.
                    If (Not IsDBNull(.Fields("PVPFactor").Value)) Then
                        xConfigFactor = .Fields("PVPFactor").Value
                    Else
                        xConfigFactor = 0
                    End If
                Catch ex As Exception
                    xConfigFactor = 0
                End Try
                Try
                    ' The switch columns hold text. Later in this method only the exact value "x"
                    ' counts as enabled.
                    If (Not IsDBNull(.Fields("PVPMonExt").Value)) Then
                        xConfigMoneda = .Fields("PVPMonExt").Value
                    Else
                        xConfigMoneda = Nothing
                    End If
                Catch ex As Exception
                    xConfigMoneda = Nothing
                End Try
                Try
                    If (Not IsDBNull(.Fields("PVPMonLib").Value)) Then
                        xConfigPrecio = .Fields("PVPMonLib").Value
                    Else
                        xConfigPrecio = Nothing
                    End If
                Catch ex As Exception
                    xConfigPrecio = Nothing
                End Try
                Try
                    If (Not IsDBNull(.Fields("PVPMonImp").Value)) Then
                        xConfigImpues = .Fields("PVPMonImp").Value
                    Else
                        xConfigImpues = Nothing
                    End If
                Catch ex As Exception
                    xConfigImpues = Nothing
                End Try
                Try
                    If (Not IsDBNull(.Fields("Igtf").Value)) Then
                        xConfigAgIGTF = .Fields("Igtf").Value
                    Else
                        xConfigAgIGTF = Nothing
                    End If
                Catch ex As Exception
                    xConfigAgIGTF = Nothing
                End Try
                Try
                    If (Not IsDBNull(.Fields("TOT_IGTF").Value)) Then
                        xConfigToIGTF = .Fields("TOT_IGTF").Value
                    Else
                        xConfigToIGTF = Nothing
                    End If
                Catch ex As Exception
                    xConfigToIGTF = Nothing
                End Try
                Try
                    If (Not IsDBNull(.Fields("Taller").Value)) Then
                        xConfigTaller = .Fields("Taller").Value
                    Else
                        xConfigTaller = Nothing
                    End If
                Catch ex As Exception
                    xConfigTaller = Nothing
                End Try
                Try
                    If (Not IsDBNull(.Fields("sFicha").Value)) Then
                        xConfigOperat = .Fields("sFicha").Value
                    Else
                        xConfigOperat = Nothing
                    End If
                Catch ex As Exception
                    xConfigOperat = Nothing
                End Try
                Try
                    ' A non-null stCloud turns the cloud option on, enables Panel7 and loads the
                    ' three URL settings. A null stCloud changes none of these, so the checkbox,
                    ' the panel and the URL variables keep their earlier state.
                    If (Not IsDBNull(.Fields("stCloud").Value)) Then
                        ckbBrimetiaCloud.Checked = True
                        Panel7.Enabled = True
                        xStCloud = .Fields("stCloud").Value
                        xUrlProtocol = .Fields("urlprotocol").Value
                        xUrlDomain = .Fields("urldomain").Value
                        xUrlSecurity = .Fields("urlsecurity").Value
                    End If
                Catch ex As Exception
                    ' If any cloud column cannot be read, the checkbox and panel are turned off
                    ' and the URL variables cleared, but xStCloud is not reset.
                    ckbBrimetiaCloud.Checked = False
                    Panel7.Enabled = False
                    xUrlProtocol = Nothing
                    xUrlDomain = Nothing
                    xUrlSecurity = Nothing
                End Try


            End If
            Finally
                ' Rs is closed here whether or not a row was found and whether or not an exception
                ' occurred.
                .Close()
            End Try
        End With
        ' Everything from here on runs whether or not the CONTROL row was found.
        Dim l As Integer = 0
        l = DataGridView1.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView1.Rows(l).Cells(0).Value = Xitem
        DataGridView1.Rows(l).Cells(1).Value = "Alícuota configurable de impuesto general IVA(G)"
        ' The rate is shown as text with a percent sign, for example 16 becomes "16%". Its cell is
        ' made read-only, so it cannot be edited in the grid.
        DataGridView1.Rows(l).Cells(2).Value = xConfigImpG & "%"
        DataGridView1.Rows(l).Cells(2).ReadOnly = True
        l = DataGridView1.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView1.Rows(l).Cells(0).Value = Xitem
        DataGridView1.Rows(l).Cells(1).Value = "Alícuota configurable de impuesto Exento IVA(E)"
        ' The exempt rate is always shown as 0%, and the unused row below shows the same constant.
        DataGridView1.Rows(l).Cells(2).Value = 0 & "%"
        DataGridView1.Rows(l).Cells(2).ReadOnly = True
        l = DataGridView1.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView1.Rows(l).Cells(0).Value = Xitem
        DataGridView1.Rows(l).Cells(1).Value = "Inutilizado ..<.:.> "
        DataGridView1.Rows(l).Cells(2).Value = 0 & "%"
        DataGridView1.Rows(l).Cells(2).ReadOnly = True
        l = DataGridView1.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView1.Rows(l).Cells(0).Value = Xitem
        DataGridView1.Rows(l).Cells(1).Value = "Factor automático en ganancias para ventas  "
        ' Unlike the three rate rows above, the profit factor and the withholding rows stay
        ' editable.
        DataGridView1.Rows(l).Cells(2).Value = xConfigFactor & "%"
        l = DataGridView1.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView1.Rows(l).Cells(0).Value = Xitem
        DataGridView1.Rows(l).Cells(1).Value = "Porcentaje de retención aplicable al contribuyente "
        DataGridView1.Rows(l).Cells(2).Value = xConfigRetenc & "%"
        ' DataGridView2 holds the yes/no switches. Its numbering continues from the last Xitem
        ' used in DataGridView1.
        l = DataGridView2.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView2.Rows(l).Cells(0).Value = Xitem
        DataGridView2.Rows(l).Cells(1).Value = "Deseas como moneda predominante en sistema, moneda extranjera? "
        ' Only the exact string "x" shows Si; Nothing, an empty value or any other text shows No.
        ' The next five switches use the same test.
        If xConfigMoneda = "x" Then
            DataGridView2.Rows(l).Cells(2).Value = "Si"
        Else
            DataGridView2.Rows(l).Cells(2).Value = "No"
        End If
        l = DataGridView2.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView2.Rows(l).Cells(0).Value = Xitem
        DataGridView2.Rows(l).Cells(1).Value = "Deseas poder cambiar los precios en los pedidos sin clave de autorización? "
        If xConfigPrecio = "x" Then
            DataGridView2.Rows(l).Cells(2).Value = "Si"
        Else
            DataGridView2.Rows(l).Cells(2).Value = "No"
        End If
        l = DataGridView2.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView2.Rows(l).Cells(0).Value = Xitem
        DataGridView2.Rows(l).Cells(1).Value = "Deseas permitir el cálculo de impuesto automático en ventas? "
        If xConfigImpues = "x" Then
            DataGridView2.Rows(l).Cells(2).Value = "Si"
        Else
            DataGridView2.Rows(l).Cells(2).Value = "No"
        End If
        l = DataGridView2.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView2.Rows(l).Cells(0).Value = Xitem
        DataGridView2.Rows(l).Cells(1).Value = "Deseas habilitar Pre-Carga en las compras de proveedor "
        If xConfigOperat = "x" Then
            DataGridView2.Rows(l).Cells(2).Value = "Si"
        Else
            DataGridView2.Rows(l).Cells(2).Value = "No"
        End If
        l = DataGridView2.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView2.Rows(l).Cells(0).Value = Xitem
        DataGridView2.Rows(l).Cells(1).Value = "Deseas habilitar la condición de: agente de percepción del IGTF? "
        If xConfigAgIGTF = "x" Then
            DataGridView2.Rows(l).Cells(2).Value = "Si"
            ' Once the IGTF agent switch is Si, its cell becomes read-only, so it cannot be turned
            ' back to No from this grid. A No cell stays editable.
            DataGridView2.Rows(l).Cells(2).ReadOnly = True
        Else
            DataGridView2.Rows(l).Cells(2).Value = "No"
        End If
        l = DataGridView2.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView2.Rows(l).Cells(0).Value = Xitem
        DataGridView2.Rows(l).Cells(1).Value = "Deseas habilitar la condición de cálculos parciales en abonos al percibir el IGTF? "
        If xConfigToIGTF = "x" Then
            DataGridView2.Rows(l).Cells(2).Value = "Si"
        Else
            DataGridView2.Rows(l).Cells(2).Value = "No"
        End If
        l = DataGridView2.Rows.Add(1)
        Xitem = Xitem + 1
        DataGridView2.Rows(l).Cells(0).Value = Xitem
        DataGridView2.Rows(l).Cells(1).Value = "Deseas habilitar la condición de gestión de taller vehicular ? "
        If xConfigTaller = "x" Then
            DataGridView2.Rows(l).Cells(2).Value = "Si"
        Else
            DataGridView2.Rows(l).Cells(2).Value = "No"
        End If

        'Cloud
        cmbProtocolSecurity.Text = xUrlProtocol
        txtDominioUrl.Text = xUrlDomain
        ' Only the values 1 and 0 change ckbSSLTS. Any other value leaves the checkbox as it
        ' already was.
        If xUrlSecurity = 1 Then
            ckbSSLTS.Checked = True
        End If
        If xUrlSecurity = 0 Then
            ckbSSLTS.Checked = False
        End If

        ' These two calls run last, after Rs has been closed and both grids have been filled.
        BusEmpresa()
        BusConfigFiscal()
    End Sub
End Class
