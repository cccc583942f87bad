''' <summary>
''' Builds a per-article sales summary for a date range and shows it in the rpListaArtVtas report
''' dialog. The search can be narrowed to one product type and, optionally, one provider. On load,
''' Limpiar fills the type list from TIPOPRO and empties VENTEMP. Choosing a type stores its
''' Tipo_Pro code in Ord_3, which Actual_Inv reads later. When the user prints, the inputs are
''' checked, Actual_Inv writes one header row to Cab_Arti and totals the VENCOM sale lines into
''' VENTEMP, and then the report opens. Closing the form drops Cab_Arti.
''' </summary>
Public Class frmListaArtVtas
    'Ingresado mes 03/2015
    Dim Ord_3 As Integer

    Sub BusProv()
        ' The name box is cleared first, so a failed lookup leaves it blank.
        txtProveedor.Text = Nothing
        If Len(txtCodProv.Text) = 5 Then txtCodProv.Text = txtCodProv.Text
        ' Codes shorter than five characters get leading zeros. The checks run from the longest
        ' length to the shortest, so only one matches: "42" fails the length-4 and length-3
        ' checks, becomes "00042" at the length-2 check, and then fails the length-1 check. Codes
        ' of five or more characters are left as they are.
        If Len(txtCodProv.Text) = 4 Then txtCodProv.Text = "0" + txtCodProv.Text
        If Len(txtCodProv.Text) = 3 Then txtCodProv.Text = "00" + txtCodProv.Text
        If Len(txtCodProv.Text) = 2 Then txtCodProv.Text = "000" + txtCodProv.Text
        If Len(txtCodProv.Text) = 1 Then txtCodProv.Text = "0000" + txtCodProv.Text
        Try
            'Solo campo actual
            With Rs
                .Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Not (.EOF) Then
                    ' A NULL name keeps the box empty even though the provider exists.
                    If Not IsDBNull(.Fields("NOM_PROV").Value) Then txtProveedor.Text = .Fields("NOM_PROV").Value
                ElseIf .EOF Then
                    MsgBox("No existe proveedor", MsgBoxStyle.Information)
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Fills VENTEMP with one row per article code and description, holding the summed quantity,
    ''' cost and price of the matching VENCOM lines. Before the loop it rebuilds the single Cab_Arti
    ''' header row that goes with the report.
    ''' </summary>
    Sub Actual_Inv()
        'Ultima Actualizacion 04/04/2015
        Dim salir As Boolean = True
        Dim Cod_Arti As String = Nothing, Des_Arti As String = Nothing
        Dim Monto As Double = 0, Cantidad_2 As Double = 0, Costo As Double = 0, Costo_2 As Double = 0, Precio As Double = 0, Precio_2 As Double = 0
        Dim mprep As Integer = 0, EncProv As Boolean = False, Proveedor As String = Nothing

        Try
            ' If Cab_Arti already exists, the CREATE fails and the error is ignored, so the method
            ' goes on and reuses the table.
            Cn.Execute("CREATE TABLE Cab_Arti (Cod_Suc NVARCHAR(05) ,Proveedor nVARCHAR(250) ,Rif_Suc VARCHAR(15) ,Cod_Usu nVARCHAR(05) ,Nom_Suc VARCHAR(100) ,Desde VARCHAR(10) ,HASTA VARCHAR(10) ,Can_Exis float )")
        Catch ex As Exception
        End Try

        ' With no provider code, Proveedor stays Nothing.
        If txtCodProv.Text <> Nothing Then Proveedor = txtCodProv.Text + "-" + txtProveedor.Text
        'Ultima modificacion efectuada 26/03/2015
        'Eliminar las tablas temporales para proceder a generar nueva consulta
        Cn.Execute("DELETE FROM VENTEMP")
        'Limpiamos el contenido de la tabla
        Cn.Execute("DELETE FROM Cab_Arti")
        'Ingresamos los parametros seleccionados, siendo el Tipo de producto = 0 para seleccionar todos 
        Cn.Execute("Insert Into Cab_Arti (cod_Usu,Cod_suc,Nom_Suc,Desde,Hasta,Can_Exis,Rif_suc,Proveedor) Values ('" _
            & innCod_Usu & "', '" & innCod_Suc & "', '" & innNom_Suc & "', '" & DateTimePicker1.Value & "', '" & DateTimePicker2.Value & "', '" _
            & nudAtributo.Value & "','" & innRif_Suc & "','" & Replace(Proveedor, "'", "''") & "')")
        With Rs
            'Condicionamos dependiendo de los parametros seleccionados
            If Ord_3 > 0 Then .Open("Select FEC_FAC, COD_ARTI, DES_ARTI, CAN_ARTI, COS_ARTI, PVP_ARTI, TIPO_PRO FROM VENCOM Where Tipo_Pro = '" & Ord_3 & "' and Fec_fac >= '" & DateTimePicker1.Value & "' and fec_fac <= '" & DateTimePicker2.Value & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            ' An Ord_3 of zero means no type filter. A positive Ord_3 keeps only that Tipo_Pro.
            ' The date bounds are the pickers' values turned into text.
            If Ord_3 = 0 Then .Open("Select FEC_FAC, COD_ARTI, DES_ARTI, CAN_ARTI, COS_ARTI, PVP_ARTI, TIPO_PRO FROM VENCOM Where Fec_fac >= '" & DateTimePicker1.Value & "' and fec_fac <= '" & DateTimePicker2.Value & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            'Ultima modificacion efectuada 26/03/2015
            'Vaciamos la informacion que se obtuvo previamente en la tabla temporal hacia un nuevo recordset
            If .EOF Then salir = False
            ' Each sale line is tested against the provider filter and then merged into VENTEMP.
            Do While .EOF <> True
                ' NULL fields become Nothing or 0, so the sums below never meet a NULL.
                If Not IsDBNull(.Fields("COD_ARTI").Value) Then Cod_Arti = .Fields("COD_ARTI").Value Else Cod_Arti = Nothing
                If Not IsDBNull(.Fields("DES_ARTI").Value) Then Des_Arti = .Fields("DES_ARTI").Value Else Des_Arti = Nothing
                If Not IsDBNull(.Fields("CAN_ARTI").Value) Then Monto = .Fields("CAN_ARTI").Value Else Monto = 0
                If Not IsDBNull(.Fields("COS_ARTI").Value) Then Costo = .Fields("COS_ARTI").Value Else Costo = 0
                If Not IsDBNull(.Fields("PVP_ARTI").Value) Then Precio = .Fields("PVP_ARTI").Value Else Precio = 0

                ' With no provider code every line qualifies. Otherwise the article must have a
                ' PRODUCTO row with that provider code.
                If txtCodProv.Text = Nothing Then
                    EncProv = True
                Else
                    With Rx
                        .Open("select *from PRODUCTO where cod_arti = '" & Replace(Cod_Arti, "'", "''") & "' and cod_prov = '" & Replace(txtCodProv.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                        If Not (.EOF) Then
                            EncProv = True
                        ElseIf .EOF Then
                            EncProv = False
                        End If
                        .Close()
                    End With
                End If

                ' Lines with the article code "DV" are always skipped, as are lines that fail the
                ' provider test.
                If Cod_Arti <> "DV" And EncProv = True Then
                    With Rx
                        ' VENTEMP rows are matched on code plus description. The same code with a
                        ' different description makes a separate row.
                        .Open("Select *FROM VENTEMP WHERE COD_ARTI = '" & Replace(Cod_Arti, "'", "''") & "' AND DES_ARTI = '" & Replace(Des_Arti, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                        'Buscamos y actualizamos los acumuladores alimentados por el recordset rs
                        If Not (.EOF) Then
                            If Not IsDBNull(.Fields("CAN_ARTI").Value) Then Cantidad_2 = .Fields("CAN_ARTI").Value Else Cantidad_2 = 0
                            If Not IsDBNull(.Fields("COS_ARTI").Value) Then Costo_2 = .Fields("COS_ARTI").Value Else Costo_2 = 0
                            If Not IsDBNull(.Fields("PVP_ARTI").Value) Then Precio_2 = .Fields("PVP_ARTI").Value Else Precio_2 = 0
                            ' Adds this line to the stored totals. For example, a stored 10, 50,
                            ' 80 plus a line of 3, 15, 24 becomes 13, 65, 104. Cost and price are
                            ' summed as stored per line, not multiplied by quantity.
                            Cantidad_2 = Cantidad_2 + Monto
                            Costo_2 = Costo_2 + Costo
                            Precio_2 = Precio_2 + Precio
                            Cn.Execute("Update VENTEMP set CAN_ARTI = '" & Cantidad_2 & "', COS_ARTI = '" & Costo_2 & "', PVP_ARTI = '" & Precio_2 & "' WHERE COD_ARTI = '" & Replace(Cod_Arti, "'", "''") & "' AND DES_ARTI = '" & Replace(Des_Arti, "'", "''") & "'")
                            Cantidad_2 = 0
                            Costo_2 = 0
                            Precio_2 = 0
                        ElseIf .EOF Then
                            ' The first line for an article inserts its row. Tipo_Pro is taken
                            ' from Ord_3, not from the line, so an unfiltered run stores 0 for
                            ' every article.
                            Cn.Execute("Insert Into VENTEMP (Cod_suc,Cod_Arti,Des_Arti,Can_Arti,Cos_Arti,Pvp_Arti,Tipo_Pro) Values ('" _
                            & innCod_Suc & "', '" & Replace(Cod_Arti, "'", "''") & "', '" & Replace(Des_Arti, "'", "''") & "', '" & Monto & "', '" & Costo & "', '" & Precio & _
                            "', '" & Ord_3 & "')")
                            ' Counts the new VENTEMP rows inserted.
                            mprep += 1
                        End If
                        .Close()
                    End With
                End If
                ' Move to the next sale line. Without this the loop would never reach EOF.
                .MoveNext()
            Loop
            .Close()
        End With
    End Sub


    ''' <summary>
    ''' Resets the inputs to defaults: a count of 0 within 0 to 999, and both dates set to today. It
    ''' reloads the type list and empties VENTEMP, so no totals from an earlier run remain.
    ''' </summary>
    Sub Limpiar()
        'Ultima actualizacion efectuada 26/03/2015
        Try
            Combo1.Items.Clear()
            nudAtributo.Value = 0
            nudAtributo.Minimum = 0
            nudAtributo.Maximum = 999
            DateTimePicker1.Value = Today
            DateTimePicker2.Value = Today
            ' A blank first entry lets the user pick no type.
            Combo1.Items.Add("")
            With Rs
                .Open("Select *FROM TIPOPRO order by Tipo_pro asc", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Do While .EOF <> True
                    Combo1.Items.Add(.Fields("Descripcio").Value)
                    ' The type with Tipo_Pro 1 is shown as the default choice.
                    If .Fields("TIPO_PRO").Value = 1 Then Combo1.Text = .Fields("DESCRIPCIO").Value
                    .MoveNext()
                Loop
                .Close()
            End With
            Cn.Execute("TRUNCATE TABLE VENTEMP")
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmListaArtVtas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ConectADO runs before Limpiar, which issues queries at once.
        ConectADO()
        Limpiar()
    End Sub

    ''' <summary>
    ''' Checks that the dates are in order and that the count is above zero before building and
    ''' showing the report. The audit row after the checks is written on every click, even when a
    ''' check stops the report.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        If DateTimePicker2.Value < DateTimePicker1.Value Then
            MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", MsgBoxStyle.Information)
            ' An invalid range resets Hasta to today, and the user must click again.
            DateTimePicker2.Value = Today
        Else
            If nudAtributo.Value = 0 Then
                MsgBox("Seleccione atributo para la cantidad de productos a listar", MsgBoxStyle.Information)
            Else
                ' Choosing the blank entry finds no TIPOPRO row, so the selection handler leaves
                ' the old Ord_3 in place. This line forces it to 0 so that all types are included.
                If Combo1.Text = Nothing Then Ord_3 = 0
                Actual_Inv()
                With rpListaArtVtas
                    ' The chosen count goes to the report's txtNroRec box.
                    .txtNroRec.Text = nudAtributo.Value
                    .ShowDialog()
                End With
            End If
        End If
        'Grabar Auditoria
        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REPORTE GENERADO',null,null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        ' Limpiar empties VENTEMP before the form closes.
        Limpiar()
        Me.Close()
    End Sub

    Private Sub Combo1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        With Rc
            .Open("Select *FROM TIPOPRO Where Descripcio = '" & Replace(Combo1.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            ' Ord_3 changes only when the description matches a row. Otherwise it keeps its
            ' previous value.
            If Not (.EOF) Then Ord_3 = .Fields("Tipo_Pro").Value
            .Close()
        End With
    End Sub

    Private Sub txtCodProv_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodProv.KeyPress
        ' Enter with an empty code opens the provider search dialog. Enter with a code passes the
        ' key to func.enter.
        If e.KeyChar = Chr(13) Then
            FormAct = 231
            If txtCodProv.Text = Nothing Then
                frmConsultaProveed.ShowDialog()
            Else
                func.enter(e)
            End If
        End If
    End Sub

    Private Sub txtCodProv_TextChanged(sender As Object, e As EventArgs) Handles txtCodProv.TextChanged

    End Sub

    Private Sub txtCodProv_Validated(sender As Object, e As EventArgs) Handles txtCodProv.Validated
        Try
            ' An empty code just clears the name. Any other code is padded and looked up through
            ' BusProv, and any error from that is ignored.
            If txtCodProv.Text = Nothing Then
                txtProveedor.Text = Nothing
            Else
                FormAct = 231
                BusProv()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Toggling the radio button repeats the provider lookup for the current code.
        BusProv()
    End Sub

    Private Sub frmListaArtVtas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Cab_Arti is dropped on close, and an error is ignored if the table is absent. The
            ' next print run creates it again.
            Cn.Execute("Drop Table Cab_Arti")
        Catch ex As Exception
        End Try
    End Sub
End Class
