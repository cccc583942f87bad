' Validates and records a sales return for the frmDevVtas form. Verifica_Reb_Inv compares each
' ticked grid row with the matching invoice or order line and rejects returns that exceed that
' quantity or have a zero quantity or amount. Act_HisVta copies the note's detail lines into the
' VENHIS history with recomputed prices and fills them in from PRODUCTO and the note header. It
' then calls Reb_Inv to put stock back and Act_Comi, and writes the last credit number to CONTROL.
' Every query borrows the shared recordset ConexionesBD.Rs, so each one closes it before the next
' Open. Grid columns are 0 tick, 1 code, 2 description, 3 quantity and 4 amount.
Partial Public Class frmDevVtas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' No return type is declared, so Sw comes back as an Object. The three checks only run while
    ''' Sw is still True, so only the first failing row shows a message; later ticked rows are still
    ''' queried but not checked.
    ''' </summary>
    Public Function Verifica_Reb_Inv()
        Dim Sw As Boolean = True
        Try
            For Each fila As DataGridViewRow In DataGridView1.Rows
                ' Only rows whose tick column is True are validated.
                If fila.Cells(0).Value = True Then
                    Dim _Cod, _Desc As String
                    Dim _Cant As Double
                    Dim _Monto As Double
                    ' Declared inside the loop and reset to 0 on each row. If no matching line
                    ' is found, the check uses 0.
                    Dim Busca_Existencia_Art As Double = 0

                    _Cod = Convert.ToString(fila.Cells(1).Value)
                    _Desc = fila.Cells(2).Value
                    _Cant = Convert.ToDouble(fila.Cells(3).Value)
                    _Monto = Convert.ToDouble(fila.Cells(4).Value)

                    Dim Rs As ADODB.Recordset
                    Rs = ConexionesBD.Rs

                    ' TPO picks the source. "VD" searches the invoice lines in SUFAC_1 by the
                    ' number typed in Text1, and "OT" searches the order lines in SUORD_1 by
                    ' Ult_Sob.
                    If TPO = "VD" Then
                        Rs.Open("Select *From SUFAC_1 where Nro_Fac = '" + Text1.Text.Replace("'", "''") + "' and Cod_arti = '" + _Cod.Replace("'", "''") + "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    End If
                    If TPO = "OT" Then
                        Rs.Open("Select *From SUORD_1 where Nro_Orden = '" & Ult_Sob & "' and Cod_arti = '" + _Cod.Replace("'", "''") + "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    End If

                    ' Only the first matching line's CAN_ARTI is read.
                    If Not Rs.EOF Then
                        Busca_Existencia_Art = Rs.Fields("CAN_ARTI").Value
                    End If

                    ' Closing is required because the next row reopens the same shared recordset.
                    Rs.Close()
                    Rs = Nothing

                    If Sw = True Then
                        ' Returning 4 against 3 invoiced gives -1, which is rejected. Returning
                        ' exactly 3 gives 0, which passes.
                        If Busca_Existencia_Art - _Cant < 0 Then
                            MsgBox("Cantidad debe ser igual o menor a " & Busca_Existencia_Art.ToString & " del items " & _Desc, MsgBoxStyle.Information)
                            Sw = False
                        Else
                            Sw = True
                        End If
                    End If

                    If Sw = True Then
                        If _Cant = 0 Then
                            MsgBox("Cantidad no puede ser igual a " & _Cant.ToString & " del items " & _Desc, MsgBoxStyle.Information)
                            Sw = False
                        Else
                            Sw = True
                        End If
                    End If

                    If Sw = True Then
                        If _Monto = 0 Then
                            MsgBox("Monto no puede ser igual a " & _Monto.ToString & " del items " & _Desc, MsgBoxStyle.Information)
                            Sw = False
                        Else
                            Sw = True
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            ' On an exception, False is returned.
            Sw = False
            MessageBox.Show(Err.Description)
        End Try
        Return Sw
    End Function

    Private Sub Reb_Inv()
        Dim EnTrans As Boolean = False
        Try
            ' One transaction spans all ticked rows, so stock is changed for all of them or none.
            Cn.BeginTrans()
            EnTrans = True
            For Each fila As DataGridViewRow In DataGridView1.Rows
                If fila.Cells(0).Value = True Then
                    ' xCod and xCan are form-level fields that Act_HisVta also uses; xCan first
                    ' holds the returned quantity and then the new stock figure.
                    xCod = Convert.ToString(fila.Cells(1).Value)
                    xCan = Convert.ToDouble(fila.Cells(3).Value)
                    Dim Rs As ADODB.Recordset
                    Rs = ConexionesBD.Rs
                    Rs.Open("Select *FROM PRODUCTO Where Cod_arti = '" + xCod.Replace("'", "''") + "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    If Not Rs.EOF Then
                        ' Only products marked "I" in INVENTARIO have their stock changed; other
                        ' codes are skipped.
                        If Rs.Fields("INVENTARIO").Value = "I" Then
                            ' With Valic_Ord set, Act_InvVa decides the target. True lowers the
                            ' reserved quantity, for example Can_Rese 10 minus 4 returned gives 6.
                            ' False adds to existence, for example Can_Exis 7 plus 2 gives 9.
                            If Valic_Ord = True Then
                                If Act_InvVa = True Then
                                    xCan = Rs.Fields("Can_Rese").Value - Convert.ToDouble(xCan)
                                    Cn.Execute("Update PRODUCTO set Can_Rese = '" + xCan + "' where Cod_arti = '" + xCod.Replace("'", "''") + "'")
                                ElseIf Act_InvVa = False Then
                                    xCan = Rs.Fields("Can_EXIS").Value + Convert.ToDouble(xCan)
                                    Cn.Execute("Update PRODUCTO set Can_Exis = '" + xCan + "' where Cod_arti = '" + xCod.Replace("'", "''") + "'")
                                End If
                            Else
                                ' Otherwise OPC_DEV decides. With 1, the reserved quantity is
                                ' lowered only when it is above 0, so a Can_Rese of 0 is left
                                ' alone. With 2, the quantity is added to Can_Exis. Any other
                                ' value changes nothing.
                                If OPC_DEV = 1 Then
                                    If Rs.Fields("Can_Rese").Value > 0 Then
                                        xCan = Rs.Fields("Can_Rese").Value - Convert.ToDouble(xCan)
                                        Cn.Execute("Update PRODUCTO set Can_Rese = '" + xCan + "' where Cod_arti = '" + xCod.Replace("'", "''") + "'")
                                    End If
                                ElseIf OPC_DEV = 2 Then
                                    xCan = Rs.Fields("Can_EXIS").Value + Convert.ToDouble(xCan)
                                    Cn.Execute("Update PRODUCTO set Can_Exis = '" + xCan + "' where Cod_arti = '" + xCod.Replace("'", "''") + "'")
                                End If
                            End If
                        End If
                    End If
                    Rs.Close()
                    Rs = Nothing
                End If
            Next
            Cn.CommitTrans()
            EnTrans = False
        Catch ex As Exception
            ' A row that fails undoes the stock already returned, and frees the recordset for Act_Comi.
            If EnTrans Then Cn.RollbackTrans()
            ' If the failure happened while the shared recordset was open, it is closed here.
            If ConexionesBD.Rs.State = ADODB.ObjectStateEnum.adStateOpen Then ConexionesBD.Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Act_HisVta()
        Dim xPre, xSbt, xStd, xImp, xTotN As Double
        Try
            Dim Rs As ADODB.Recordset
            Rs = ConexionesBD.Rs
            ' Walks every detail line of note Ult_Cred and writes one history row per line.
            Rs.Open("Select *From Sunoc_1 Where Nro_nota = '" & Ult_Cred & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            Do While Not Rs.EOF
                ' When BusMonLoc is False, the line's exchange rate converts the price. When it is
                ' True, the rate is forced to 0 so the stored price is used unchanged.
                If BusMonLoc = False Then
                    Bus_ItemDivi = Rs.Fields("TASA_CAMB").Value
                End If
                If BusMonLoc = True Then
                    Bus_ItemDivi = 0
                End If
                If Bus_ItemDivi > 0 Then
                    xPre = Rs.Fields("Pre_Arti").Value * Bus_ItemDivi
                End If
                If Bus_ItemDivi = 0 Then
                    xPre = Rs.Fields("Pre_Arti").Value
                End If
                ' Example: price 10, quantity 3 gives a subtotal of 30. A 10% discount gives 3,
                ' 16% tax on 27 gives 4.32, and the net total is 31.32.
                xSbt = xPre * Rs.Fields("Can_Arti").Value
                xStd = (xSbt * Rs.Fields("P_Desc").Value) / 100
                xImp = ((xSbt - xStd) * Rs.Fields("P_Impuesto").Value) / 100
                xTotN = (xSbt - xStd) + xImp

                ' Assigning the formatted text back to the Double variables rounds each figure to
                ' two decimals.
                xPre = FormatNumber(xPre, 2)
                xStd = FormatNumber(xStd, 2)
                xTotN = FormatNumber(xTotN, 2)
                xImp = FormatNumber(xImp, 2)
                xSbt = FormatNumber(xSbt, 2)
                ' Columns concatenated with Nothing become empty text and cos_arti starts at 0.
                ' The product loop and the header update below fill these in afterwards. Both
                ' pvp_neto and total_neto receive xTotN.
                Cn.Execute("Insert Into VENHIS (cod_suc,Nro_doc,Nro_fac,motivo,cond_vent,transac,fec_fac,tipo_pro,cod_arti,des_arti,cos_arti,can_arti,Pvp_Arti,Pvp_bruto,p_desc,b_desc,tipo_desc,p_impuesto,b_impuesto,pvp_neto,p_desc_adi,b_desc_adi,total_neto,Cod_emp,cod_emp2,cod_opt,cod_cli,cedula,nom_clie,tipo_suc,casa,modelo,color,linea,sub_linea,clase,tipo_visi,usuario,pvp_ante,control,cod_prov) " &
                           "values ('" & innCod_Suc & "', '" & Ult_Cred & "', '" & Ult_Fac & "', '" & Nothing & "', '" & "A" & "', '" & xTpoNotaGenera & "', '" & Today & "', '" & Nothing & "', '" & Texto_Sql(Rs.Fields("Cod_Arti").Value) & "', '" & Nothing & "', '" &
                           0 & "', '" & Rs.Fields("Can_Arti").Value & "', '" & xPre & "', '" & xSbt & "', '" & Rs.Fields("P_Desc").Value & "', '" & xStd & "', '" & Texto_Sql(Rs.Fields("Tipo_Desc").Value) & "', '" & Rs.Fields("P_Impuesto").Value & "', '" & xImp & "', '" & xTotN & "', '" & Rs.Fields("Desc_Adic").Value & "', '" & Rs.Fields("B_Desc_Adi").Value & "', '" & xTotN & "', '" &
                           Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Texto_Sql(Rs.Fields("Tipo_Suc").Value) & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Texto_Sql(Rs.Fields("Control").Value) & "', '" & Nothing & "')")
                ' Resetting keeps one line's figures from carrying into the next line.
                xPre = 0
                xStd = 0
                xTotN = 0
                xImp = 0
                xSbt = 0
                Rs.MoveNext()
            Loop
            Rs.Close()
            Rs = Nothing

            ' This pass runs for every grid row, ticked or not. Each row's product data is copied
            ' onto the history rows with the same note, invoice and article code.
            For Each fila As DataGridViewRow In DataGridView1.Rows
                xCod = Convert.ToString(fila.Cells(1).Value)
                Dim Rs_2 As ADODB.Recordset
                Rs_2 = ConexionesBD.Rs
                Rs_2.Open("select *From Producto where Cod_Arti = '" + xCod.Replace("'", "''") + "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Not Rs_2.EOF Then
                    ' The cost, brand, model, color, line, class, previous price and supplier come
                    ' from PRODUCTO at the time of the return, not from the note.
                    Cn.Execute("Update VENHIS Set Tipo_pro = '" & Texto_Sql(Rs_2.Fields("Tipo_Pro").Value) & "', Des_Arti = '" & Texto_Sql(Rs_2.Fields("Des_Arti").Value) & "', cos_arti = '" & Rs_2.Fields("Costo").Value & "', Casa = '" & Texto_Sql(Rs_2.Fields("FABRI_CASA").Value) & "', modelo = '" & Texto_Sql(Rs_2.Fields("MODELO").Value) & "', color = '" & Texto_Sql(Rs_2.Fields("Color").Value) & "', Linea = '" & Texto_Sql(Rs_2.Fields("Linea").Value) & "', Sub_Linea = '" & Texto_Sql(Rs_2.Fields("SUB_Linea").Value) & "', clase = '" & Texto_Sql(Rs_2.Fields("clase").Value) & "', Tipo_Visi = '" & Texto_Sql(Rs_2.Fields("Tipo_Visi").Value) & "', pvp_ante  = '" & Rs_2.Fields("Pvp_Ant").Value & "',  Cod_Prov = '" &
                               Texto_Sql(Rs_2.Fields("Cod_Prov").Value) & "' where Nro_Doc = '" & Ult_Cred & "' and Nro_Fac = '" & Ult_Fac & "' and Cod_arti = '" & xCod.Replace("'", "''") & "'")
                End If
                Rs_2.Close()
                Rs_2 = Nothing
            Next

            ' xCod is shared with Reb_Inv, which sets it again for each row.
            xCod = Nothing

            Dim Rs_1 As ADODB.Recordset
            Rs_1 = ConexionesBD.Rs
            ' The note header is matched on both the note number and the invoice typed in Text1;
            ' if no header matches, the history rows keep their empty motive and employee fields.
            Rs_1.Open("Select *From Sunoc where Nro_Nota = '" & Ult_Cred & "' and Nro_Fac = '" + Text1.Text.Replace("'", "''") + "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            If Not Rs_1.EOF Then
                ' Uses the Sunoc row of this note number whose Nro_Fac equals Text1, and stamps
                ' its motive and employees on every history row of this note.
                Cn.Execute("Update VENHIS set Motivo = '" & Texto_Sql(Rs_1.Fields("Cod_motivo").Value) & "', Cod_emp = '" & Texto_Sql(Rs_1.Fields("Cod_Emp").Value) & "', Cod_emp2 = '" & Texto_Sql(Rs_1.Fields("Cod_Emp2").Value) & "', Cod_Opt = '" & Texto_Sql(Rs_1.Fields("Cod_Opt").Value) & "', Cedula = '" & Text3.Text.Replace("'", "''") & "', Nom_Clie = '" & Text2.Text.Replace("'", "''") & "' where Nro_Doc = '" & Ult_Cred & "' and Nro_fac = '" & Ult_Fac & "'")
            End If
            ' The shared recordset must be closed here, before Reb_Inv and Act_Comi open it again.
            Rs_1.Close()
            Rs_1 = Nothing

            ' Inventory is returned only for credit notes (251, the type the hidden ComboBox1 leaves).
            ' Commissions are updated for every type.
            If xTpoNotaGenera = 251 Then
                ' Reb_Inv catches its own errors, so a failure there still lets Act_Comi and the
                ' counter update run.
                Call Reb_Inv()
            End If
            Call Act_Comi()

            ' The counter is written last. An exception raised in this method before here skips it
            ' through the Catch, so the branch keeps its previous credit number. Reb_Inv handles
            ' its own exceptions and returns all of the stock or none, so a failure there does not stop this update.
            Cn.Execute("Update CONTROL set ULT_CRED = '" & Ult_Cred & "' where Cod_Suc = '" & innCod_Suc & "'")

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the contents of a SQL text literal by doubling single quotes. Convert.ToString turns
    ''' Nothing and DBNull into an empty string, so null fields are stored as empty text.
    ''' </summary>
    Private Function Texto_Sql(ByVal valor As Object) As String
        Return Convert.ToString(valor).Replace("'", "''")
    End Function

End Class
