' Drives an inventory-listing report form whose filter combos and option buttons turn the user's
' choices into shared codes (Ord_1 to Ord_5), a product-type code, a category code and currency
' values. The print button reads those codes to choose which routine fills the report data and
' which report dialog opens. Most handlers also show or hide the controls that apply to the chosen
' mode. All database work goes through the shared connection Cn and the shared recordset objects
' Rs, Rc and Rx, each opened and closed within the same method. Load must run ConectADO before
' Limpiar queries Cn, and closing the form drops the Articulo table that the consolidated mode
' fills.
Imports ADODB

Partial Public Class frmListaArticulo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one Articulo row per product type that holds the summed available stock of that
    ''' type's inventory products, tagging it with the type's description from TIPOPRO.
    ''' </summary>
    Public Sub Actual_Consolidado()
        Dim Cant_Disponible As Double
        Dim Total_Disponible As Double
        Dim TpoProducto As Integer
        Dim Des_Observa As String

        ' oRs points at the shared Rs object rather than a new recordset, so Rs must be closed
        ' when this runs; setting oRs to Nothing at the end drops only the local reference.
        Dim oRs As Recordset = Rs
        ' Ordering by TIPO_PRO keeps products of one type together, though the insert-or-update
        ' below gives the same totals in any order.
        oRs.Open("Select *From Producto Where INVENTARIO = 'I' and Can_Exis > '" & 0 & "' " & " order by TIPO_PRO asc", Cn)
        Do While Not oRs.EOF
            TpoProducto = oRs.Fields("Tipo_Pro").Value
            ' Available stock is existing minus reserved, e.g. Can_Exis 10 and Can_Rese 3 give 7;
            ' products whose reservations use up all stock fall through the check below and add
            ' nothing.
            Cant_Disponible = oRs.Fields("Can_Exis").Value - oRs.Fields("Can_Rese").Value

            ' If no TIPOPRO row matches, Almacen is cleared.
            TpoAlmacen = oRs.Fields("TIPO_PRO").Value
            ' Rc is a separate shared recordset, so it can be opened here while oRs is still open
            ' on Producto.
            Rc.Open("SELECT *FROM TIPOPRO WHERE TIPO_PRO = '" & TpoAlmacen & "'", Cn)
            If Not Rc.EOF Then
                Almacen = Rc.Fields("DESCRIPCIO").Value
            Else
                Almacen = ""
            End If
            Rc.Close()


            If Cant_Disponible > 0 Then
                Dim oRx As Recordset = Rx
                oRx.Open("Select *From Articulo Where Tipo_Pro = '" & TpoProducto & "'", Cn)
                ' The first qualifying product of a type inserts the row, and later ones of the
                ' same type add to it, so each type keeps a single row.
                If oRx.EOF Then
                    ' Code, description, price and tax stay null, Can_Rese starts at 0 and OBS
                    ' takes the type description; text values have quotes doubled for the SQL
                    ' literal.
                    Cn.Execute("Insert Into Articulo (Rif_suc,cod_suc,Cod_Usu,Nom_Suc,Tipo_Pro,Cod_Arti,Des_Arti,Pvp_Arti,Iva_Arti,Can_Exis,Can_Rese,LINEA,OBS) Values ('" & Replace(innRif_Suc, "'", "''") & "', '" & Replace(innCod_Suc, "'", "''") & "', '" & Replace(innCod_Usu, "'", "''") & "', '" & Replace(innNom_Suc, "'", "''") & "', '" & TpoProducto & "', " & "null, null, null, null, '" & Cant_Disponible & "', '" & 0 & "', '" & Replace(Des_Observa, "'", "''") & "', '" & Replace(Almacen, "'", "''") & "')")
                ElseIf Not oRx.EOF Then
                    ' E.g. a row already holding 5 plus a product with 7 available stores 12.
                    Total_Disponible = Cant_Disponible + oRx.Fields("Can_Exis").Value
                    Cn.Execute("Update Articulo Set Can_Exis = '" & Total_Disponible & "' Where Tipo_Pro = '" & TpoProducto & "'")
                End If
                oRx.Close()
                oRx = Nothing
            End If

            oRs.MoveNext()
        Loop
        oRs.Close()
        oRs = Nothing
    End Sub

    ''' <summary>
    ''' Resets the filter controls to their defaults and reloads the category list.
    ''' </summary>
    Public Sub Limpiar()
        Try
            Combo7.Items.Clear()
            Text1.Text = Nothing
            Text2.Text = Nothing
            CodProveedor = Nothing

            Label11.Visible = False
            Label12.Visible = False
            Label13.Visible = False
            Text1.Visible = False
            Text2.Visible = False


            Label15.Visible = False
            Label14.Visible = False
            Combo5.Visible = False
            Combo4.Visible = False


            ' These texts are the ones the selection handlers compare against, e.g. "Precio" maps
            ' to Ord_5 = 1 and "Sin rango" to Ord_4 = 1.
            Option1.Checked = True
            Combo2.Text = "Diferente a Cero   (<>)"
            Combo10.Text = "Local"
            cmbPresenta.Text = "Precio"
            cmbGrupo.Text = "Sin rango"

            ' The blank first entry lets the user pick no category; the Combo7 handler then finds
            ' no match and clears Casa_Loc.
            Combo7.Items.Add("")
            Dim oRs As Recordset = Rs
            oRs.Open("Select *From NOM_CATE Where COD_USO = '06' order by DESCRIPCIO asc", Cn)
            Do While Not oRs.EOF
                Combo7.Items.Add(oRs.Fields("Descripcio").Value)
                oRs.MoveNext()
            Loop
            oRs.Close()
            oRs = Nothing

        Catch ex As Exception
            ' Any failure is shown as a message and the method returns, leaving the form open.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmListaArticulo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The empty Catch absorbs any failure, such as the table not existing, so closing the
            ' form never raises from here.
            Cn.Execute("Drop Table Articulo")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmListaArticulo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Closing here also runs FormClosed, which drops Articulo.
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmListaArticulo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub

    ''' <summary>
    ''' Maps the stock-condition choice to Ord_2 and sets control visibility for it.
    ''' </summary>
    Private Sub Combo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo2.SelectedIndexChanged
        ' The controls are shown first, following the range and presentation modes, so that moving
        ' away from the consolidated option restores the controls it hid.
        Dim xPrecioCosto As Boolean = (cmbPresenta.Text = "Precio" OrElse cmbPresenta.Text = "Costo")
        ' E.g. "Costo" with "Ubicación" gives xPrecioCosto true, xRango false and xDesde true, so
        ' Text1 shows and Text2 hides.
        Dim xRango As Boolean = xPrecioCosto AndAlso (cmbGrupo.Text = "Con rango" OrElse cmbGrupo.Text = "Descripción")
        Dim xDesde As Boolean = xRango OrElse (xPrecioCosto AndAlso cmbGrupo.Text = "Ubicación")
        Label2.Visible = True
        Label5.Visible = True
        Label6.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = xPrecioCosto
        Label11.Visible = xDesde
        Label2.Visible = True
        Label3.Visible = True

        Label14.Visible = (cmbPresenta.Text = "Valorizado")
        Label15.Visible = (cmbPresenta.Text = "Valorizado")

        Text1.Visible = xDesde
        Text2.Visible = xRango
        Combo10.Visible = True
        cmbPresenta.Visible = True
        Combo1.Visible = True
        Combo7.Visible = True

        Combo5.Visible = (cmbPresenta.Text = "Valorizado")
        Combo4.Visible = (cmbPresenta.Text = "Valorizado")
        cmbGrupo.Visible = xPrecioCosto

        ' Text that matches none of these branches leaves Ord_2 at its previous value.
        If Combo2.Text = "Diferente a Cero   (<>)" Then
            Ord_2 = 1
        ElseIf Combo2.Text = "Menor a Cero   (<0)" Then
            Ord_2 = 2
        ElseIf Combo2.Text = "Menor/Igual a Cero   (<=0)" Then
            Ord_2 = 3
        ElseIf Combo2.Text = "Igual a Cero   (=0)" Then
            Ord_2 = 4
        ElseIf Combo2.Text = "Mayor a Cero   (>0)" Then
            Ord_2 = 5
        ElseIf Combo2.Text = "Mayor/Igual a Cero   (>=0)" Then
            Ord_2 = 6
        ElseIf Combo2.Text = "Consolidado de productos" Then
            ' The consolidated report reads none of the other filters, so every filter control is
            ' hidden.
            Ord_2 = 7
            Label2.Visible = False
            Label5.Visible = False
            Label6.Visible = False
            Label8.Visible = False
            Label9.Visible = False
            Label10.Visible = False
            Label11.Visible = False
            Label2.Visible = False
            Label3.Visible = False

            Label14.Visible = False
            Label15.Visible = False
            Text1.Visible = False
            Text2.Visible = False
            Combo10.Visible = False
            cmbPresenta.Visible = False
            Combo1.Visible = False
            Combo7.Visible = False

            Combo5.Visible = False
            Combo4.Visible = False
            cmbGrupo.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Loads currency code, symbol and type into shared fields for the chosen currency, plus the
    ''' conversion divisor in one case.
    ''' </summary>
    Private Sub Combo10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo10.SelectedIndexChanged
        Try
            Dim oRsD, oRsM, oRsL, oRsP, obP, obD As Recordset

            ' Both branches read the same SUMON rows; they differ only in where the exchange rate
            ' is fetched: for "Local" when sPVP_MonEXT is "x", otherwise for "Divisa".
            If sPVP_MonEXT = "x" Then
                If Combo10.Text = "Divisa" Then
                    obD = Rs
                    obD.Open("Select *from SUMON Where MONEDA_PREDO = 'x'", Cn)
                    If Not obD.EOF Then
                        xCodDivisa = obD.Fields("CODIGO").Value
                        xSimbolo = obD.Fields("SIMBOLO").Value
                        xTpoMoneda = obD.Fields("TIP_MONEDA").Value
                    End If
                    obD.Close()
                    obD = Nothing
                ElseIf Combo10.Text = "Local" Then
                    oRsD = Rs
                    oRsD.Open("Select *from SUMON Where MONEDA_PREDO = 'x'", Cn)
                    ' Only the code comes from the predominant currency; symbol and type come from
                    ' the local currency below.
                    If Not oRsD.EOF Then xCodDivisa = oRsD.Fields("CODIGO").Value
                    oRsD.Close()
                    oRsD = Nothing

                    oRsM = Rs
                    oRsM.Open("Select *from SUMON Where MONEDA_LOCAL = 'x'", Cn)
                    If Not oRsM.EOF Then
                        xSimbolo = oRsM.Fields("SIMBOLO").Value
                        xTpoMoneda = oRsM.Fields("TIP_MONEDA").Value
                    End If
                    oRsM.Close()
                    oRsM = Nothing

                    oRsL = Rs
                    ' xCodDivisa must be set by the earlier query first; ordering by ID descending
                    ' takes the newest rate, and with no rate xDivPrecio keeps its previous value.
                    oRsL.Open("Select *from TASACAM Where Moneda_DE = '" & Replace(xCodDivisa, "'", "''") & "'" & " Order by ID Desc", Cn)
                    If Not oRsL.EOF Then xDivPrecio = oRsL.Fields("Divisor").Value
                    oRsL.Close()
                    oRsL = Nothing
                End If
            Else
                If Combo10.Text = "Local" Then
                    oRsP = Rs
                    oRsP.Open("Select *from SUMON Where MONEDA_PREDO = 'x'", Cn)
                    If Not oRsP.EOF Then xCodDivisa = oRsP.Fields("CODIGO").Value
                    oRsP.Close()
                    oRsP = Nothing

                    obP = Rs
                    obP.Open("Select *from SUMON Where MONEDA_LOCAL = 'x'", Cn)
                    If Not obP.EOF Then
                        xSimbolo = obP.Fields("SIMBOLO").Value
                        xTpoMoneda = obP.Fields("TIP_MONEDA").Value
                    End If
                    obP.Close()
                    obP = Nothing
                ElseIf Combo10.Text = "Divisa" Then
                    oRsP = Rs
                    oRsP.Open("Select *from SUMON Where MONEDA_PREDO = 'x'", Cn)
                    If Not oRsP.EOF Then
                        xCodDivisa = oRsP.Fields("CODIGO").Value
                        xSimbolo = oRsP.Fields("SIMBOLO").Value
                        xTpoMoneda = oRsP.Fields("TIP_MONEDA").Value
                    End If
                    oRsP.Close()
                    oRsP = Nothing

                    oRsD = Rs
                    ' Same newest-rate lookup as in the other branch, keyed by the code just read.
                    oRsD.Open("Select *from TASACAM Where Moneda_DE = '" & Replace(xCodDivisa, "'", "''") & "'" & " Order by ID Desc", Cn)
                    If Not oRsD.EOF Then xDivPrecio = oRsD.Fields("Divisor").Value
                    oRsD.Close()
                    oRsD = Nothing
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the product-type list, sets Ord_5 from the presentation and adjusts visibility,
    ''' first resetting the controls that the Valorizado and Margen modes hide.
    ''' </summary>
    Private Sub cmbPresenta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPresenta.SelectedIndexChanged
        Try
            Dim oRs As Recordset
            Dim oDt As Recordset

            Combo1.Items.Clear()
            Combo5.Items.Clear()
            Label15.Visible = False
            Label14.Visible = False
            Combo5.Visible = False
            Combo4.Visible = False
            Label10.Visible = True
            cmbGrupo.Visible = True
            Label5.Visible = True
            Label8.Visible = True
            Label9.Visible = True
            Combo1.Visible = True
            Combo7.Visible = True

            oRs = Rs
            oRs.Open("Select *FROM TIPOPRO order by Tipo_pro asc", Cn)
            Combo1.Items.Add("")
            Do While Not oRs.EOF
                Combo1.Items.Add(oRs.Fields("Descripcio").Value)
                ' Preselects the description whose TIPO_PRO is 1 as the default type.
                If oRs.Fields("TIPO_PRO").Value = 1 Then Combo1.Text = oRs.Fields("DESCRIPCIO").Value
                oRs.MoveNext()
            Loop
            oRs.Close()
            oRs = Nothing

            ' Presentation codes: Precio 1, Costo 2, Valorizado 3, Margen Rentabilidad 4;
            ' btImprimir sends 3 and 4 to Actual_Valorizado.
            If cmbPresenta.Text = "Precio" Then
                Ord_5 = 1
            ElseIf cmbPresenta.Text = "Costo" Then
                Ord_5 = 2
            ElseIf cmbPresenta.Text = "Valorizado" Then
                Ord_5 = 3

                ' Valorizado clears the type choice, hides the range inputs and fills Combo5 with
                ' supplier names ordered by supplier code, after a blank entry.
                Combo5.Items.Add("")
                Combo1.Items.Add("")
                Combo1.Text = Nothing
                Label15.Visible = True
                Label14.Visible = True
                Combo5.Visible = True
                Combo4.Visible = True
                Label10.Visible = False
                cmbGrupo.Visible = False

                Label11.Visible = False
                Label12.Visible = False
                Label13.Visible = False
                Text1.Visible = False
                Text2.Visible = False
                Combo4.Text = "Costo Promedio"

                oDt = Rs
                oDt.Open("Select *FROM Proveedo order by Cod_Prov asc", Cn)
                Do While Not oDt.EOF
                    Combo5.Items.Add(oDt.Fields("NOM_Prov").Value)
                    oDt.MoveNext()
                Loop
                oDt.Close()
                oDt = Nothing

            ElseIf cmbPresenta.Text = "Margen Rentabilidad" Then
                ' The margin report hides the type and category filters as well as the range
                ' inputs.
                Ord_5 = 4
                Combo1.Text = Nothing
                Label15.Visible = False
                Label14.Visible = False
                Combo5.Visible = False
                Combo4.Visible = False
                Label10.Visible = False
                cmbGrupo.Visible = False

                Label11.Visible = False
                Label12.Visible = False
                Label13.Visible = False
                Text1.Visible = False
                Text2.Visible = False
                Combo4.Text = "Costo Promedio"

                Label5.Visible = False
                Label8.Visible = False
                Label9.Visible = False
                Combo1.Visible = False
                Combo7.Visible = False

            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Sets Ord_3 to the TIPO_PRO code of the chosen description.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        Try
            Ord_3 = 0
            Dim oRc As Recordset = Rc
            oRc.Open("Select *FROM TIPOPRO Where Descripcio = '" & Replace(Combo1.Text, "'", "''") & "'", Cn)
            ' The blank entry or any unmatched text gives 0, which makes btImprimir call
            ' Actual_Inv0 instead of Actual_Inv.
            If Not oRc.EOF Then
                Ord_3 = oRc.Fields("Tipo_Pro").Value
            ElseIf oRc.EOF Then
                Ord_3 = 0
            End If
            oRc.Close()
            oRc = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Sets Casa_Loc to the COD_DEFI of the chosen category; no match or a null code leaves it
    ''' Nothing.
    ''' </summary>
    Private Sub Combo7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo7.SelectedIndexChanged
        Try
            Dim oRs As Recordset = Rs
            oRs.Open("Select *From NOM_CATE Where COD_USO = '06' and Descripcio = '" & Replace(Combo7.Text, "'", "''") & "'", Cn)
            If oRs.EOF Then Casa_Loc = Nothing
            ' If several categories share the description, the last row read wins.
            Do While Not oRs.EOF
                If Not IsDBNull(oRs.Fields("COD_DEFI").Value) Then
                    Casa_Loc = oRs.Fields("COD_DEFI").Value
                Else
                    Casa_Loc = Nothing
                End If
                oRs.MoveNext()
            Loop
            oRs.Close()
            oRs = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the grouping choice to Ord_4 and configures the range inputs.
    ''' </summary>
    Private Sub cmbGrupo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGrupo.SelectedIndexChanged
        ' Labels and enabled states are restored first, so leaving "Ubicación" or "Descripción"
        ' undoes the changes those modes make.
        Label11.Text = "Selección del rango"
        Label12.Text = "Producto desde"
        Label13.Text = "Producto hasta"
        Combo2.Enabled = True
        Combo10.Enabled = True
        cmbPresenta.Enabled = True
        Combo1.Enabled = True
        Combo7.Enabled = True
        Option1.Enabled = True
        Option2.Enabled = True
        ' Grouping codes: Sin rango 1, Con rango 2, A consignación 3, Ubicación 4, Descripción 5.
        If cmbGrupo.Text = "Con rango" Then
            Ord_4 = 2
            Label11.Visible = True
            Label12.Visible = True
            Label13.Visible = True
            Text1.Visible = True
            Text2.Visible = True
        ElseIf cmbGrupo.Text = "Sin rango" Then
            Ord_4 = 1
            Label11.Visible = False
            Label12.Visible = False
            Label13.Visible = False
            Text1.Visible = False
            Text2.Visible = False
        ElseIf cmbGrupo.Text = "A consignación" Then
            Ord_4 = 3
            Label11.Visible = False
            Label12.Visible = False
            Label13.Visible = False
            Text1.Visible = False
            Text2.Visible = False
        ElseIf cmbGrupo.Text = "Ubicación" Then
            Ord_4 = 4
            MsgBox("Este reporte solo permite realizar una verificación del producto en el anaquel, por lo tanto, no estarán disponibles algunos parámetros del reporte", MsgBoxStyle.Information)
            ' Ubicación keeps Combo2 enabled and shows only the first input, relabelled for
            ' location.
            Combo10.Enabled = False
            cmbPresenta.Enabled = False
            Combo1.Enabled = False
            Combo7.Enabled = False
            Option1.Enabled = False
            Option2.Enabled = False
            Label11.Visible = True
            Label12.Visible = True
            Text1.Visible = True

            Label11.Text = "Selección de Ubicación"
            Label12.Text = "Ubicación"

        ElseIf cmbGrupo.Text = "Descripción" Then
            Ord_4 = 5
            MsgBox("Este reporte solo permite realizar una verificación de los producto, es recomendado para un conteo real, por lo tanto, no estarán disponibles algunos parámetros del reporte", MsgBoxStyle.Information)
            MsgBox("Seleccione de 1 a 2 parámetro específico en cada campo de la descripción del producto Ejemplo [FILTRO] esto listara todo lo referente a filtros (Filtro de Gasolina, Aire, Aceite entre otros)", MsgBoxStyle.Information)

            ' Descripción also locks Combo2 and reuses both inputs as two description terms.
            Combo2.Enabled = False
            Combo10.Enabled = False
            cmbPresenta.Enabled = False
            Combo1.Enabled = False
            Combo7.Enabled = False
            Option1.Enabled = False
            Option2.Enabled = False
            Label11.Visible = True
            Label12.Visible = True
            Label13.Visible = True
            Text1.Visible = True
            Text2.Visible = True

            Label11.Text = "Selección de Producto"
            Label12.Text = "Descripción #1"
            Label13.Text = "Descripción #2"
        End If
    End Sub

    ''' <summary>
    ''' Prepares the report data for the selected mode, opens the matching report, then logs the
    ''' run.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ' ArchTemporal runs before any data routine.
        ArchTemporal()
        ' Order decides ties: Ubicación beats Consolidado, which beats Descripción, then
        ' Valorizado, then Margen; e.g. Ord_4 = 4 with Ord_2 = 7 opens the location report.
        If Ord_4 = 4 Then
            If Ord_3 = 0 Then Actual_Inv0()
            If Ord_3 <> 0 Then Actual_Inv()
            rpListadoUbicacion.ShowDialog()
        ElseIf Ord_2 = 7 Then
            Actual_Consolidado()
            rpListadoValorizado.ShowDialog()
        ElseIf Ord_4 = 5 Then
            If Ord_3 = 0 Then Actual_Inv0()
            If Ord_3 <> 0 Then Actual_Inv()
            rpListadoArticulo.ShowDialog()
        ElseIf Ord_5 = 3 Then
            Actual_Valorizado()
            rpListadoValorizado.ShowDialog()
        ElseIf Ord_5 = 4 Then
            Actual_Valorizado()
            rpListadoMargen.ShowDialog()
        Else
            If Ord_3 = 0 Then Actual_Inv0()
            If Ord_3 <> 0 Then Actual_Inv()
            rpListadoArticulo.ShowDialog()
        End If
        ' ShowDialog blocks until the report closes, so the audit row is written afterwards, with
        ' the form caption as process, the current date and time, and "code-name" as user.
        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (" & "'" & Replace(Text, "'", "''") & "'" & "," & "'REPORTE GENERADO'" & "," & "null" & "," & "null," & "null," & "null," & "null," & "null," & "null" & ", " & "'" & Today.ToShortDateString & "'" & ", " & "'" & TimeOfDay.ToString("HH:mm:ss") & "'" & ", " & "'" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "'" & ")")
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        ' Close then runs FormClosed, which drops Articulo.
        Limpiar()
        Me.Close()
    End Sub

    Private Sub Option1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option1.CheckedChanged
        ' Runs on any change of Option1's checked state and sets Ord_1 to 1 each time.
        Ord_1 = 1
    End Sub

    Private Sub Option2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option2.CheckedChanged
        Ord_1 = 2
    End Sub
End Class
