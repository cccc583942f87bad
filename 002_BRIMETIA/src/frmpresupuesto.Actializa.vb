' Saves the quotation on screen to the database and resets the form for the next one; both methods
' share the connection CN, the recordset RS, the number xUlt_Presu, the flag xGuardaPr and the
' client fields. Limpiar reads CONTROL.ULT_PRESU, stores the next number in xUlt_Presu and sets
' xGuardaPr to True. Actializa then writes a SUPRE header, an AUDITORIA row and one SUPRE_1 row
' per coded grid line, and moves ULT_PRESU up to this number. All of these writes run in one
' transaction, after which it prints.
Imports ADODB
Partial Public Class frmpresupuesto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each single quote so text can sit inside a quoted SQL literal; for example, O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Shared Function EscaparSql(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    Public Sub Actializa()
        Dim xTotal, xMonto, xPdesc, xDesc, xBases, xIVA, xTota, xPIVA, xNeto, xIvaArti As Double
        Dim xCodi, xDesc_cat As String

        DataGridView1.Focus()
        Dim cell As DataGridViewCell
        cell = DataGridView1.CurrentCell

        Dim xColumna As Integer = cell.ColumnIndex
        Dim xFila As Integer = cell.RowIndex
        ' Set only between BeginTrans and CommitTrans, so the Catch rolls back only a transaction
        ' that is still open.
        Dim xEnTrans As Boolean = False

        Try
            ' When sTaller is "x", at least one grid row needs a non-empty code in column 0, or
            ' the save stops.
            If Globalvariables.sTaller = "x" Then
                Dim xsw1 As Boolean = False
                For Each fila As DataGridViewRow In Me.DataGridView1.Rows
                    Dim celda As String
                    celda = Convert.ToString(fila.Cells(0).Value)
                    If celda <> Nothing Then
                        xsw1 = True
                    End If
                Next
                If xsw1 = False Then
                    MsgBox("Columna código es obligatorio", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If

            ' FormatNumber rounds to two decimals before the compare, so a total of 0.004 also
            ' counts as having no items.
            If FormatNumber(txtTotal.Text, 2) = 0 Then
                MsgBox("Favor seleccione Ítems para el presupuesto")
                Exit Sub
            End If

            ' Limpiar sets xGuardaPr to True, so the first save after a reset calls ValidUltPresu
            ' before xUlt_Presu is used.
            If xGuardaPr = True Then
                Call ValidUltPresu()
            End If

            ' With no client loaded, the typed cedula becomes a natural ("N") client, and the name
            ' is the label text with the cedula removed; BusClie runs only if the cedula is still
            ' empty.
            If xCedClie = Nothing Then
                xBusPreDB = True
                xRifClie = txtCedula.Text
                xCedClie = txtCedula.Text
                xNomClie = Replace(lblCliente.Text, xCedClie, "")
                xTpoClie = "N"
                If xCedClie = Nothing Then
                    Call BusClie()
                End If
            End If

            With RS
                ' A row already stored under this number means the quotation was saved before, so
                ' nothing is written.
                .Open("SELECT *FROM SUPRE WHERE NRO_PRE = '" & xUlt_Presu & "'", CN)
                If .EOF Then
                    ' "Y" allows the insert and "N" shows the denial; any other value does
                    ' nothing.
                    If PrivINC = "Y" Then

                        xTota = Convert.ToDouble(txtTotal.Text)
                        xDesc = Convert.ToDouble(txtDescuento.Text)
                        xIVA = Convert.ToDouble(txtImpuesto.Text)

                        ' Header, audit, lines and counter commit together; any exception before
                        ' CommitTrans undoes all of them in the Catch.
                        CN.BeginTrans()
                        xEnTrans = True

                        ' "N" stores the cedula and the name plus surname, and "J" stores the RIF
                        ' and razón social; for any other type no header row is written, but the
                        ' audit, lines and counter still are.
                        If xTpoClie = "N" Then
                            CN.Execute("INSERT INTO SUPRE (COD_SUC,NOM_SUC,TLF_SUC,RIF_SUC,Dir_Suc,NRO_PRE,FEC_PRE,T_CLIENTE,CEDULA,NOM_CLIE,DIRECCION,TELEFONO,MON_VEN,DES_VEN,IMPUESTO,COD_EMP,TIPO_SUC) VALUES ('" & EscaparSql(innCod_Suc) & "', '" & EscaparSql(innNom_Suc) & "', '" & EscaparSql(innTlf_Suc) & "/" & EscaparSql(innFax_Suc) & "', '" & EscaparSql(innRif_Suc) & "', '" & EscaparSql(innDir_Suc) & "', '" & xUlt_Presu & "', '" & DateTimePicker1.Value & "', '" & EscaparSql(xTpoClie) & "', '" & EscaparSql(xCedClie) & "', '" & EscaparSql(xNomClie) & " " & EscaparSql(xApelClie) & "', '" & EscaparSql(Me.txtDireccion.Text) & "', '" & EscaparSql(Me.txtTelefono.Text) & "', '" & xTota & "', '" & xDesc & "', '" & xIVA & "', '" & EscaparSql(xCodVended) & "',NULL)")

                        ElseIf xTpoClie = "J" Then
                            CN.Execute("INSERT INTO SUPRE (COD_SUC,NOM_SUC,TLF_SUC,RIF_SUC,Dir_Suc,NRO_PRE,FEC_PRE,T_CLIENTE,CEDULA,NOM_CLIE,DIRECCION,TELEFONO,MON_VEN,DES_VEN,IMPUESTO,COD_EMP,TIPO_SUC) VALUES ('" & EscaparSql(innCod_Suc) & "', '" & EscaparSql(innNom_Suc) & "', '" & EscaparSql(innTlf_Suc) & "/" & EscaparSql(innFax_Suc) & "', '" & EscaparSql(innRif_Suc) & "', '" & EscaparSql(innDir_Suc) & "', '" & xUlt_Presu & "', '" & DateTimePicker1.Value & "', '" & EscaparSql(xTpoClie) & "', '" & EscaparSql(xRifClie) & "', '" & EscaparSql(xRazonClie) & "', '" & EscaparSql(txtDireccion.Text) & "', '" & EscaparSql(Me.txtTelefono.Text) & "', '" & xTota & "', '" & xDesc & "', '" & xIVA & "', '" & EscaparSql(xCodVended) & "',NULL)")

                        End If

                        ' MONTO is gravable plus exento, e.g. 100.00 + 20.00 = 120.
                        ' NRO_TRANSACCION takes the zero-padded label, while SUPRE stores the
                        ' unpadded xUlt_Presu.
                        CN.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & EscaparSql(Me.Text) & "','REGISTRO NUEVO','Venta Directa','" & EscaparSql(lblUlt_Presu.Text) & "',null,null,'" & Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text) & "','" & Convert.ToDouble(txtImpuesto.Text) & "','" & Convert.ToDouble(txtTotal.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & EscaparSql(innCod_Usu) & "-" & EscaparSql(innNom_Usu) & "')")

                        ' By the SUPRE_1 mapping, column 3 is the quantity, column 4 the price,
                        ' column 6 the discount percent, column 8 the tax percent, and column 9
                        ' goes to TIPO_PRO.
                        For Each fila As DataGridViewRow In Me.DataGridView1.Rows
                            xCodi = Convert.ToString(fila.Cells(0).Value)
                            xDesc_cat = Convert.ToString(fila.Cells(2).Value)
                            xTotal = Convert.ToDouble(fila.Cells(3).Value)
                            xPdesc = Convert.ToDouble(fila.Cells(4).Value)
                            xPIVA = Convert.ToDouble(fila.Cells(8).Value)
                            xMonto = Convert.ToDouble(fila.Cells(6).Value)
                            xTota = Convert.ToDouble(fila.Cells(9).Value)
                            ' Example: quantity 2 at price 50 gives a base of 100; a 10% discount
                            ' is 10, and 16% tax on the undiscounted base is 16; the net is 100 -
                            ' 10 + 16 = 106.
                            xBases = xPdesc * xTotal

                            xDesc = xBases * xMonto / 100
                            If xPIVA <> 0 Then
                                xIvaArti = xBases * xPIVA / 100
                            ElseIf xPIVA = 0 Then
                                xIvaArti = 0
                            End If

                            ' The net comes from unrounded values and only then is each figure
                            ' rounded, so the stored net can differ by a cent from the rounded
                            ' parts.
                            xNeto = xBases - xDesc + xIvaArti
                            xBases = Math.Round(xBases, 2)
                            xDesc = Math.Round(xDesc, 2)
                            xIvaArti = Math.Round(xIvaArti, 2)
                            xNeto = Math.Round(xNeto, 2)

                            ' Rows without a code, such as an empty new row, are still calculated
                            ' but not inserted.
                            If xCodi <> Nothing Then

                                CN.Execute("INSERT INTO SUPRE_1 (COD_SUC,NRO_PRE,COD_ARTI,CAN_ARTI,PRE_ARTI,P_IMPUESTO,B_IMPUESTO,TIPO_DESC,B_DESC,P_DESC,PVP_BRUTO,PVP_NETO,TIPO_SUC,TOTAL_NETO,TIPO_PRO,DES_ARTI,TIPO_DIVI,TASA_CAMB) VALUES ('" & EscaparSql(innCod_Suc) & "', '" & xUlt_Presu & "', '" & EscaparSql(xCodi) & "', '" & xTotal & "', '" & xPdesc & "', '" & xPIVA & "', '" & xIvaArti & "', '" & 0 & "', '" & xDesc & "', '" & xMonto & "', '" & xBases & "', '" & xNeto & "', NULL, NULL, '" & xTota & "', '" & EscaparSql(xDesc_cat) & "', '" & EscaparSql(xCodDivisa) & "', '" & xTasaVigen & "')")
                            End If

                        Next

                        ' Storing this number lets the next Limpiar read ULT_PRESU + 1 as the
                        ' following quotation number.
                        CN.Execute("UPDATE CONTROL SET ULT_PRESU = '" & xUlt_Presu & "' WHERE COD_SUC = '" & EscaparSql(innCod_Suc) & "'")

                        CN.CommitTrans()
                        xEnTrans = False

                        ' Cleared after a successful save, so a later save skips ValidUltPresu
                        ' until Limpiar sets the flag again.
                        xGuardaPr = False
                        Call PrintPresu()
                    ElseIf PrivINC = "N" Then
                        MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                    End If
                Else
                    MsgBox("PRESUPUESTO GUARDADO CON ANTERIORIDAD", MsgBoxStyle.Information)
                End If

                .Close()
            End With

        Catch ex As Exception
            ' Closing RS here matters because RS is shared, and a later Open on a still-open
            ' recordset would fail.
            If xEnTrans Then CN.RollbackTrans()
            If RS.State <> ADODB.ObjectStateEnum.adStateClosed Then RS.Close()
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Public Sub Limpiar()

        ' Clears the grid, client state and totals, then sets up the next quotation number from
        ' CONTROL for this branch.
        Call StaRecorset()
        Me.DataGridView1.Rows.Clear()
        lblCliente.Text = Nothing
        cmdVendedor.Text = Nothing
        cmdTpoCliente.Text = Nothing
        txtDireccion.Text = Nothing
        txtTelefono.Text = Nothing

        Me.Panel5.Visible = False
        Me.Panel6.Visible = False

        ' Makes the next Actializa call ValidUltPresu again.
        xGuardaPr = True

        txtCedula.Text = Nothing
        txtCodigo.Text = Nothing
        xCedClie = Nothing
        xNomClie = Nothing
        xApelClie = Nothing
        xRifClie = Nothing
        xRazonClie = Nothing
        xBusPreDB = False

        cmbMoneda.Visible = True
        txtExento.Text = FormatNumber(0, 2)
        txtDescuento.Text = FormatNumber(0, 2)
        txtImpuesto.Text = FormatNumber(0, 2)
        txtGravable.Text = FormatNumber(0, 2)
        txtTotal.Text = FormatNumber(0, 2)

        Try
            With RS
                .Open("SELECT *FROM CONTROL WHERE COD_SUC = '" & EscaparSql(innCod_Suc) & "'", CN)

                If Not .EOF Then

                    If Not IsDBNull(.Fields("ULT_PRESU").Value) Then
                        ' The next number is ULT_PRESU + 1, or 1 when the field is null; if
                        ' CONTROL has no row for the branch, xUlt_Presu keeps its previous value.
                        xUlt_Presu = .Fields("ULT_PRESU").Value + 1
                    Else
                        xUlt_Presu = 1
                    End If

                    ' The label is left-padded with zeros to 12 digits, e.g. 457 becomes
                    ' "000000000457"; a number longer than 12 digits leaves the label as it was.
                    If Len(CStr(xUlt_Presu)) = 12 Then
                        lblUlt_Presu.Text = xUlt_Presu
                    End If

                    If Len(CStr(xUlt_Presu)) = 11 Then
                        lblUlt_Presu.Text = "0" & xUlt_Presu
                    End If

                    If Len(CStr(xUlt_Presu)) = 10 Then
                        lblUlt_Presu.Text = "00" & xUlt_Presu
                    End If

                    If Len(CStr(xUlt_Presu)) = 9 Then
                        lblUlt_Presu.Text = "000" & xUlt_Presu
                    End If

                    If Len(CStr(xUlt_Presu)) = 8 Then
                        lblUlt_Presu.Text = "0000" & xUlt_Presu
                    End If

                    If Len(CStr(xUlt_Presu)) = 7 Then
                        lblUlt_Presu.Text = "00000" & xUlt_Presu
                    End If

                    If Len(CStr(xUlt_Presu)) = 6 Then
                        lblUlt_Presu.Text = "000000" & xUlt_Presu
                    End If

                    If Len(CStr(xUlt_Presu)) = 5 Then
                        lblUlt_Presu.Text = "0000000" & xUlt_Presu
                    End If

                    If Len(CStr(xUlt_Presu)) = 4 Then
                        lblUlt_Presu.Text = "00000000" & xUlt_Presu
                    End If

                    If Len(CStr(xUlt_Presu)) = 3 Then
                        lblUlt_Presu.Text = "000000000" & xUlt_Presu
                    End If

                    If Len(CStr(xUlt_Presu)) = 2 Then
                        lblUlt_Presu.Text = "0000000000" & xUlt_Presu
                    End If

                    If Len(CStr(xUlt_Presu)) = 1 Then
                        lblUlt_Presu.Text = "00000000000" & xUlt_Presu
                    End If


                End If
                .Close()
            End With
        Catch ex As Exception
            ' Any error while reading CONTROL only closes the recordset, so the label and
            ' xUlt_Presu may keep old values.
            RS.Close()
        End Try

    End Sub

End Class
