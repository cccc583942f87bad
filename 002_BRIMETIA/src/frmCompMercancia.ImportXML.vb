' Imports a goods-receipt spreadsheet into the purchase grid, creating catalogue entries for items
' that are not yet registered. The handler first loads the workbook into DataGridView2 and checks
' its eight column headers. It then walks each row, matching it to a product or inserting a new
' one together with its code counters, and copies the row into DataGridView1. All writes share one
' transaction, which is committed only if every row converts and validates. The template button
' produces the file layout that the import's error message asks the user to generate.
Partial Public Class frmCompMercancia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the template spreadsheet into the receipt grid. Any failing row leaves the grid empty
    ''' and undoes the products and counters written for the other rows.
    ''' </summary>
    Private Sub btImportXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImportXML.Click
        ' These row values are declared once, outside the loop, so a row whose conversion throws
        ' partway through keeps the previous row's values in the fields not yet read.
        Dim cantidad As Double
        Dim costo As Double
        Dim CodigoAlterno As String
        Dim DescripcionProducto As String
        Dim expreFiscal As String
        Dim impuestoFila As Double
        Dim descuento As Double
        Dim totalFila As Double
        ' This is a single flag for the whole import: once any check sets it to False it is never
        ' reset, so one bad row fails the entire file.
        Dim ImportxFila As Boolean = True
        ' The counter is raised before each non-empty row, so the first data row is reported as 2.
        ' After three rows it holds 4, and the success message subtracts 1 to report 3.
        Dim findFila As Long = 1

        ' The header check and the row loop below read only DataGridView2 as it is filled by this
        ' call.
        Importar.importarExcel(DataGridView2)

        'VALIDAR QUE ENTRE LAS COLUMNAS QUE POSEA EL DATAGRID2 EXISTAN LAS CORRESPONDIENTES A LAS NECESITADAS
        Try
            With Me.DataGridView2
                ' Or evaluates every operand, so a sheet with fewer than eight columns throws on a
                ' missing index. The Catch then fails the import without showing any message.
                If .Columns(0).HeaderText <> "Código" Or .Columns(1).HeaderText <> "Descripción" Or .Columns(2).HeaderText <> "Cantidad" Or .Columns(3).HeaderText <> "Costo" Or
                    .Columns(4).HeaderText <> "Exp (G/E)" Or .Columns(5).HeaderText <> "Impuesto" Or .Columns(6).HeaderText <> "Descuento" Or .Columns(7).HeaderText <> "Total" Then
                    MsgBox("Archivo que intenta importar no tiene el formato estándar de entrada de mercancía, genere plantilla y vuelva a intentar la tarea", MsgBoxStyle.Information)
                    ImportxFila = False
                End If
            End With
        Catch ex As Exception
            ImportxFila = False
        End Try

        If ImportxFila Then
            'CARGAR DATAGRID1 CON LAS FILAS OBTENIDAS DEL DATAGRID2
            ' New products and their counters are written in one transaction, so a refused import
            ' leaves none of them behind.
            Cn.BeginTrans()
            Try
                ' Every row is visited even after one fails, so the user can see messages for
                ' several rows before the grid is cleared.
                For Each Fila As DataGridViewRow In DataGridView2.Rows
                    ' Rows with an empty first cell are skipped and are not counted in findFila.
                    If Convert.ToString(Fila.Cells(0).Value) <> vbNullString Then
                        findFila += 1
                        CodigoAlterno = Convert.ToString(Fila.Cells(0).Value) '0 -> CODIGO ALTERNO
                        DescripcionProducto = Convert.ToString(Fila.Cells(1).Value) '1 -> DESCRIPCION

                        If Rx.State <> ADODB.ObjectStateEnum.adStateClosed Then Rx.Close()
                        ' A row matches an existing product only when both the alternate code and
                        ' the description are equal. Single quotes are doubled so that text such
                        ' as O'Neil stays inside the SQL literal.
                        Rx.Open("SELECT *FROM PRODUCTO WHERE COD_ALTER = '" + Replace(CodigoAlterno, "'", "''") + "' and DES_ARTI = '" + Replace(DescripcionProducto, "'", "''") + "'", Cn)
                        If Rx.EOF = False Then
                            ' On a match, the grid receives the internal product code and the
                            ' stored description in place of the spreadsheet values.
                            CodigoAlterno = Rx.Fields("COD_ARTI").Value
                            DescripcionProducto = Rx.Fields("Des_ARTI").Value
                        Else
                            BusTipo()
                            ' The spreadsheet code is kept in addCodiAlte for the Cod_Alter
                            ' column. The code read from addCodiProd after BusTipo runs becomes
                            ' the new product's own code.
                            addCodiAlte = CodigoAlterno
                            CodigoAlterno = addCodiProd
                            ' With StCorr "A", the CODIFICA row for this product type is created
                            ' on first use. Otherwise its Ult_Cons is only raised, never lowered,
                            ' by the new code.
                            If StCorr = "A" Then
                                Dim rCord As ADODB.Recordset
                                rCord = Rc
                                rCord.Open("Select *From CODIFICA Where TIPO_PRO = '" & Prod_Loc & "'", Cn)
                                If rCord.EOF Then
                                    Cn.Execute("Insert Into CODIFICA (Tipo_Pro,Ult_Cons) Values ('" & Prod_Loc & "', '" & CodigoAlterno & "')")
                                ElseIf Not rCord.EOF Then
                                    If rCord.Fields("ULT_CONS").Value < CodigoAlterno Then
                                        Cn.Execute("Update CODIFICA set Ult_Cons = '" & CodigoAlterno & "' Where Tipo_Pro = '" & Prod_Loc & "'")
                                    End If
                                End If
                                rCord.Close()
                                rCord = Nothing
                            End If

                            ' Each new product starts with price, stock, reserved and sold
                            ' quantities at "0" and status 'A'. Concatenating Nothing yields an
                            ' empty string, so Modelo and Hora_Ing are stored as ''.
                            Cn.Execute("Insert Into PRODUCTO (Cod_Arti,Tipo_Pro,Des_Arti,Pvp_Arti,Status,Impuesto," & _
                                "Promocion,Cod_Suc,Linea,Sub_Linea,Clase,Grupo_Pre,Fabri_Casa,Tipo_Visi,Color,Fec_Ing,Cod_Prov," & _
                                "Modelo,Vtas_Grav,Comp_Grav,Cod_Alter,Hora_Ing,Can_exis,Can_Rese,Inventario,Can_Vtas,Descuento,costo,cost_prom,factor) " & _
                                "Values ('" & CodigoAlterno & "', '" & Prod_Loc & "', '" & Replace(DescripcionProducto, "'", "''") & "', '" & "0" & "', 'A', '" & xPorc_IVA & "', 'N', '" & innCod_Suc & "', 'NA', 'NA', '" & Clas_Loc & "', " & _
                                "'" & Clas_Loc & "', '" & Replace(txtTmpCod_Marca.Text, "'", "''") & "', 'NA', 'NA', '" & Today & "', '" & Replace(txtCodProv.Text, "'", "''") & "', " & _
                                "'" & Nothing & "', '" & Replace(txtTmpVtas_Loc.Text, "'", "''") & "', '" & Replace(txtTmpComp_Loc.Text, "'", "''") & "', '" & Replace(addCodiAlte, "'", "''") & "', " & _
                                "'" & Nothing & "', '" & "0" & "', '" & "0" & "', 'I', '" & "1" & "', '" & "0" & "', '" & "0" & "', '" & "0" & "', '" & sPVPFactor & "')")

                            ' Each product type updates its own CONTROL counter column for this
                            ' branch. For example, Prod_Loc 3 updates ULT_CRIST, while 7 or any
                            ' value outside 1–6 and 8 updates none.
                            If Prod_Loc = 1 Then
                                Cn.Execute("Update CONTROL set ULT_LSOL = '" & CodigoAlterno & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If
                            If Prod_Loc = 2 Then
                                Cn.Execute("Update CONTROL set ULT_MONTU = '" & CodigoAlterno & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If
                            If Prod_Loc = 3 Then
                                Cn.Execute("Update CONTROL set ULT_CRIST = '" & CodigoAlterno & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If
                            If Prod_Loc = 4 Then
                                Cn.Execute("Update CONTROL set ULT_LCONT = '" & CodigoAlterno & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If
                            If Prod_Loc = 5 Then
                                Cn.Execute("Update CONTROL set ULT_LIQUI = '" & CodigoAlterno & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If
                            If Prod_Loc = 6 Then
                                Cn.Execute("Update CONTROL set ULT_MISCE = '" & CodigoAlterno & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If
                            If Prod_Loc = 8 Then
                                Cn.Execute("Update CONTROL set ULT_CARGO = '" & CodigoAlterno & "' Where COD_SUC = '" & innCod_Suc & "'")
                            End If
                        End If
                        Rx.Close()

                        'SECCION DE CAMPOS QUE SI POSEEN PLANTILLA
                        Try
                            ' An empty cell converts to 0 and is caught by the quantity check
                            ' below. Text that is not numeric throws, and its message is shown
                            ' together with the row number.
                            cantidad = Convert.ToDouble(Fila.Cells(2).Value) '2 -> CANTIDAD
                            costo = Convert.ToDouble(Fila.Cells(3).Value) '3 -> COSTO
                            expreFiscal = Convert.ToString(Fila.Cells(4).Value) '4 -> EXPRESION FISCAL
                            impuestoFila = Convert.ToDouble(Fila.Cells(5).Value) '5 -> IMPUESTO
                            descuento = Convert.ToDouble(Fila.Cells(6).Value) '6 -> DESCUENTO
                            totalFila = Convert.ToDouble(Fila.Cells(7).Value) '7 -> TOTAL
                        Catch ex As Exception
                            MessageBox.Show(Err.Description + ". Corrija fila " + Convert.ToString(findFila) + " del archivo xlsx")
                            ImportxFila = False
                        End Try

                        'SECCIONAR ACÁ TODOS LOS CAMPOS IMPORTANTES A VALIDAR
                        If ImportxFila Then
                            ' Only the first failing check per row is reported. Once the flag is
                            ' False, later rows skip these checks, though a conversion error in
                            ' them still shows its own message.
                            If cantidad = 0 Then
                                MsgBox("Existen errores al importar el archivo: la fila " + Convert.ToString(findFila) + " de la columna cantidad no puede estar en 0", MsgBoxStyle.Critical)
                                ImportxFila = False
                            ElseIf DescripcionProducto = vbNullString Then
                                MsgBox("Existen errores al importar el archivo: la fila " + Convert.ToString(findFila) + " de la columna descripción no puede estar en blanco", MsgBoxStyle.Critical)
                                ImportxFila = False
                            ElseIf expreFiscal = vbNullString Then
                                MsgBox("Existen errores al importar el archivo: la fila " + Convert.ToString(findFila) + " de la columna expresión fiscal no puede estar en blanco", MsgBoxStyle.Critical)
                                ImportxFila = False
                            End If
                        End If

                        'AÑADIR ACÁ EN EL ORDEN ESPERADO QUE ESTÁ EN EL DATAGRID1 LAS VARIABLES QUE PASARON LAS VALIDACIONES
                        DataGridView1.Rows.Add(CodigoAlterno, "", DescripcionProducto, cantidad, costo, expreFiscal, descuento, totalFila, 16, Prod_Loc)
                    End If
                Next
            Catch ex As Exception
                ' Any unexpected error, such as a failing SQL statement, undoes the transaction
                ' and passes the exception on to the caller.
                Cn.RollbackTrans()
                Throw
            End Try

            'RESETEAR DATAGID1 Y NOTIFICAR AL USUARIO SI ALGUNA FILA NO FUE IMPORTADA
            If ImportxFila = False Then
                ' Rows already added before or after the failing row are discarded together, and so
                ' are the products and counters they wrote.
                Cn.RollbackTrans()
                DataGridView1.Rows.Clear()
            Else
                ' Totals are recalculated only after the commit, so they reflect a grid whose
                ' products now exist in the catalogue.
                Cn.CommitTrans()
                CalTotaliza()
                findFila = findFila - 1
                MsgBox("Se ha cargado la importacion correctamente para un total de " + Convert.ToString(findFila) + " filas", MsgBoxStyle.Information)
                ' The grid is disabled so that imported rows cannot be edited after the totals
                ' were computed.
                DataGridView1.Enabled = False
            End If
        End If
    End Sub

    Private Sub btPlantilla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPlantilla.Click
        ' The import's format error asks the user to generate this template and try again.
        plantilla.crearplantilla()
    End Sub
End Class
