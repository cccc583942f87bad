' Rebuilds the current user's rows in the Articulo work table as a filtered, priced snapshot of
' the Producto table. Actual_Inv0 first deletes that user's earlier rows. It then chooses one
' SELECT from the form's selection state: Ord_4 sets the mode, Ord_2 the stock test, Ord_1 the
' sort, and Casa_Loc, Text1 and Text2 the filters. It walks the resulting ADO recordset and
' inserts one Articulo row per product, with a price converted according to Combo10 and Ord_5.
' SqlTexto turns each recordset text field into a quote-escaped SQL literal, and the form-level Cn
' connection and Rs recordset are shared state that the method leaves closed on both the normal
' and the error path.
Imports System.Drawing.Printing

Partial Public Class frmListaArticulo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ord_4, Ord_1, Ord_2, Ord_5 and Casa_Loc must be set before the call; the method only reads
    ''' them. Ord_2 chooses how Can_Exis is compared with zero: 1 not equal, 2 below, 3 at most, 4
    ''' equal, 5 above, 6 at least. For example, Ord_4 = 1, Ord_1 = 2, Ord_2 = 5 and an empty
    ''' Casa_Loc list the active products with positive stock, ordered by description.
    ''' </summary>
    Public Sub Actual_Inv0()
        ' A failure in the delete, the query or any insert lands in the single Catch below. No
        ' transaction is opened here, so rows inserted before the failure stay in Articulo.
        Try

            ' Single quotes are doubled so the box text can sit inside a quoted SQL literal;
            ' O'Brien becomes O''Brien. The two boxes serve as range bounds in mode 2 and as LIKE
            ' patterns in modes 4 and 5, and sText1 is also written into every inserted row.
            Dim sText1 As String = Replace(Text1.Text, "'", "''")
            Dim sText2 As String = Replace(Text2.Text, "'", "''")
            ' The branches test the raw Casa_Loc, and VB string equality treats Nothing and an
            ' empty string alike, so either one skips the FABRI_CASA condition; only the escaped
            ' copy goes into the SQL.
            Dim sCasa_Loc As String = Replace(Casa_Loc, "'", "''")

            ' Clears only this user's previous snapshot, leaving other users' rows in Articulo
            ' untouched. It runs before any query is chosen, so the old rows are gone even when no
            ' new row is inserted.
            Cn.Execute("Delete from Articulo" & _
                       " WHERE COD_USU = '" & innCod_Usu & "'")

            ' Mode 1 returns active products (STATUS 'A') that pass the Ord_2 stock test,
            ' optionally limited to one FABRI_CASA, sorted by Cod_Arti when Ord_1 is 1.
            If Ord_4 = 1 Then
                If Ord_1 = 1 And Ord_2 = 1 Then
                    If Casa_Loc = vbNullString Then
                        ' Test 1 keeps products with any non-zero stock, whether positive or
                        ' negative.
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <> '" & 0 & "'" & _
                                " Order by Cod_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <> '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by Cod_Arti asc", Cn)

                    End If
                ElseIf Ord_1 = 1 And Ord_2 = 2 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis < '" & 0 & "'" & _
                                " Order by Cod_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis < '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by Cod_Arti asc", Cn)

                    End If
                ElseIf Ord_1 = 1 And Ord_2 = 3 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <= '" & 0 & "'" & _
                                " Order by Cod_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <= '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by Cod_Arti asc", Cn)

                    End If
                ElseIf Ord_1 = 1 And Ord_2 = 4 Then
                    ' Test 4 keeps only products with exactly zero stock, so it selects the rows
                    ' that test 1 leaves out.
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis = '" & 0 & "'" & _
                                " Order by Cod_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis = '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by Cod_Arti asc", Cn)

                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 5 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis > '" & 0 & "'" & _
                                " Order by Cod_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis > '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by Cod_Arti asc", Cn)

                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 6 Then
                    ' Test 6 keeps every product without negative stock, so it also includes the
                    ' zero-stock rows of test 4.
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis >= '" & 0 & "'" & _
                                " Order by Cod_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis >= '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by Cod_Arti asc", Cn)

                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 1 Then
                    ' Ord_1 = 2 repeats the six stock tests of the branches above; the only change
                    ' is the sort on des_Arti.
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <> '" & 0 & "'" & _
                                " Order by des_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <> '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by des_Arti asc", Cn)

                    End If
                ElseIf Ord_1 = 2 And Ord_2 = 2 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis < '" & 0 & "'" & _
                                " Order by des_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis < '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by des_Arti asc", Cn)

                    End If
                ElseIf Ord_1 = 2 And Ord_2 = 3 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <= '" & 0 & "'" & _
                                " Order by des_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <= '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by des_Arti asc", Cn)

                    End If
                ElseIf Ord_1 = 2 And Ord_2 = 4 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis = '" & 0 & "'" & _
                                " Order by des_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis = '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by des_Arti asc", Cn)

                    End If
                ElseIf Ord_1 = 2 And Ord_2 = 5 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis > '" & 0 & "'" & _
                                " Order by des_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis > '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by des_Arti asc", Cn)

                    End If
                ElseIf Ord_1 = 2 And Ord_2 = 6 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis >= '" & 0 & "'" & _
                                " Order by des_Arti asc", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis >= '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'" & _
                                " Order by des_Arti asc", Cn)

                    End If

                End If

            ElseIf Ord_4 = 2 Then
                ' The code range is inclusive at both ends. Ord_1 is ignored here.
                ' With no ORDER BY, rows come back in whatever order the database returns them.
                If Ord_2 = 1 Then
                    ' The bounds are quoted text, so when Cod_arti is a text column codes compare
                    ' character by character: with bounds 1 and 2, code 150 falls inside the
                    ' range.
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <> '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <> '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If

                ElseIf Ord_2 = 2 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis < '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis < '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_2 = 3 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <= '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis <= '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_2 = 4 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis = '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis = '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_2 = 5 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis > '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis > '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_2 = 6 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis >= '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'A' and Can_Exis >= '" & 0 & "'" & _
                                " and Cod_arti >= '" & sText1 & "'" & _
                                " and Cod_arti <= '" & sText2 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                End If

            ElseIf Ord_4 = 3 Then
                ' Mode 3 returns products with STATUS 'C' and no ORDER BY. The Ord_1 = 1 and Ord_1
                ' = 2 branches build the same SQL, so the sort choice has no effect in this mode.
                If Ord_1 = 1 And Ord_2 = 1 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis <> '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis <> '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 2 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis < '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis < '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_1 = 1 And Ord_2 = 3 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis <= '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis <= '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_1 = 1 And Ord_2 = 4 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis = '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis = '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_1 = 1 And Ord_2 = 5 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis > '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis > '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_1 = 1 And Ord_2 = 6 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis >= '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis >= '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_1 = 2 And Ord_2 = 1 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis <> '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis <> '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_1 = 2 And Ord_2 = 2 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis < '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis < '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_1 = 2 And Ord_2 = 3 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis <= '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis <= '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_1 = 2 And Ord_2 = 4 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis = '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis = '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_1 = 2 And Ord_2 = 5 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis > '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis > '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                ElseIf Ord_1 = 2 And Ord_2 = 6 Then
                    If Casa_Loc = vbNullString Then
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis >= '" & 0 & "'", Cn)
                    Else
                        Rs.Open("Select *From Producto" & _
                                " Where STATUS = 'C' and Can_Exis >= '" & 0 & "'" & _
                                " and FABRI_CASA = '" & sCasa_Loc & "'", Cn)
                    End If
                End If
            ElseIf Ord_4 = 4 Then
                ' Mode 4 matches sText1 anywhere in MODELO among active products, and ignores
                ' Casa_Loc, Ord_1 and sText2. Here the zero in the stock test is written as a bare
                ' number rather than a quoted one.
                If Ord_2 = 1 Then
                    Rs.Open("Select *From Producto Where MODELO LIKE '%" & sText1 & "%'" & _
                            " and STATUS = 'A' and Can_Exis <>  0", Cn)
                ElseIf Ord_2 = 2 Then
                    Rs.Open("Select *From Producto Where MODELO LIKE '%" & sText1 & "%'" & _
                            " and STATUS = 'A' and Can_Exis < 0", Cn)
                ElseIf Ord_2 = 3 Then
                    Rs.Open("Select *From Producto Where MODELO LIKE '%" & sText1 & "%'" & _
                            " and STATUS = 'A' and Can_Exis <= 0", Cn)
                ElseIf Ord_2 = 4 Then
                    Rs.Open("Select *From Producto Where MODELO LIKE '%" & sText1 & "%'" & _
                            " and STATUS = 'A' and Can_Exis = 0", Cn)
                ElseIf Ord_2 = 5 Then
                    Rs.Open("Select *From Producto Where MODELO LIKE '%" & sText1 & "%'" & _
                            " and STATUS = 'A' and Can_Exis > 0", Cn)
                ElseIf Ord_2 = 6 Then
                    Rs.Open("Select *From Producto Where MODELO LIKE '%" & sText1 & "%'" & _
                            " and STATUS = 'A' and Can_Exis >= 0", Cn)
                End If
            ElseIf Ord_4 = 5 Then
                ' Mode 5 requires both sText1 and sText2 to appear somewhere in DES_ARTI, in
                ' either order, applies no stock test, and sorts by COD_ALTER. An empty box yields
                ' the pattern '%%', which matches any non-null description, so one filled box is
                ' enough.
                Rs.Open("Select *From Producto WHERE DES_ARTI LIKE '%" & sText1 & "%'" & _
                        " and DES_ARTI LIKE '%" & sText2 & "%'" & _
                        " and STATUS = 'A' ORDER BY COD_ALTER ASC", Cn)
            End If

            ' Rs has to have been opened by one of the branches above. When none matched, for
            ' example with Ord_4 outside 1 to 5, reading EOF on the closed recordset raises an ADO
            ' error, which the Catch reports.
            While Not Rs.EOF

                ' Imp_Iva takes the rate from Impuesto only for products with VTAS_GRAV 'S'. For
                ' every other product it is 0, so the tax computed below is also 0.
                If Rs.Fields("VTAS_GRAV").Value = "S" Then
                    Imp_Iva = Rs.Fields("Impuesto").Value

                Else : Imp_Iva = 0
                End If

                ' Combo10 chooses the output currency, and sPVP_MonEXT = "x" marks stored prices
                ' as foreign-currency amounts, with xDivPrecio as the conversion factor. Local
                ' output with foreign prices multiplies by xDivPrecio, Divisa output with local
                ' prices divides by it, and the two remaining combinations copy the stored values
                ' unchanged.
                If Combo10.Text = "Local" Then
                    'MONEDA EXTRANJERA?


                    If sPVP_MonEXT = "x" Then

                        ' Example: Pvp_Arti 10 with xDivPrecio 4 gives xPvpPrecio 40, and with
                        ' Imp_Iva 16 the next line gives xImpPrecio 40 * 16 / 100 = 6.4.
                        If Ord_5 = 1 Then xPvpPrecio = Rs.Fields("Pvp_Arti").Value * xDivPrecio
                        ' Tax is taken from the already converted price, so it is in the same
                        ' currency as xPvpPrecio. Val turns the rate into a number before the
                        ' arithmetic.
                        If Ord_5 = 1 Then xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100

                        ' With Ord_5 = 2 the row carries cost figures instead: Costo in xPvpPrecio
                        ' and COST_PROM in xImpPrecio. No tax is applied, but both pass through
                        ' the same currency conversion.
                        If Ord_5 = 2 Then xPvpPrecio = Rs.Fields("Costo").Value * xDivPrecio
                        If Ord_5 = 2 Then xImpPrecio = Rs.Fields("COST_PROM").Value * xDivPrecio

                    Else

                        ' Prices already kept in local currency are copied unchanged when the
                        ' output is Local.
                        If Ord_5 = 1 Then xPvpPrecio = Rs.Fields("Pvp_Arti").Value
                        If Ord_5 = 1 Then xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100

                        If Ord_5 = 2 Then xPvpPrecio = Rs.Fields("Costo").Value
                        If Ord_5 = 2 Then xImpPrecio = Rs.Fields("COST_PROM").Value

                    End If

                ElseIf Combo10.Text = "Divisa" Then
                    'MONEDA EXTRANJERA?


                    If sPVP_MonEXT = "x" Then
                        ' Foreign-currency prices need no conversion when the output is Divisa.
                        If Ord_5 = 1 Then xPvpPrecio = Rs.Fields("Pvp_Arti").Value
                        If Ord_5 = 1 Then xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100

                        If Ord_5 = 2 Then xPvpPrecio = Rs.Fields("Costo").Value
                        If Ord_5 = 2 Then xImpPrecio = Rs.Fields("COST_PROM").Value

                    Else

                        ' Example: Pvp_Arti 40 with xDivPrecio 4 gives xPvpPrecio 10, and with
                        ' Imp_Iva 16 the tax on the next line is 10 * 16 / 100 = 1.6.
                        If Ord_5 = 1 Then xPvpPrecio = Rs.Fields("Pvp_Arti").Value / xDivPrecio
                        If Ord_5 = 1 Then xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100

                        If Ord_5 = 2 Then xPvpPrecio = Rs.Fields("Costo").Value / xDivPrecio
                        If Ord_5 = 2 Then xImpPrecio = Rs.Fields("COST_PROM").Value / xDivPrecio
                    End If

                End If

                ' Each row is tagged with innRif_Suc, innCod_Suc, innNom_Suc and innCod_Usu, so
                ' the delete at the top finds it on the next run. Several columns hold data other
                ' than their names suggest: LINEA gets Status, SUBLI gets COD_ALTER, Obs the
                ' Combo1 text, Nro_Fac xTpoMoneda, Trans the Ord_5 choice, PROVEEDOR sText1, and
                ' Ubicacion the modelo. Iva_Arti holds the tax in price mode and COST_PROM in cost
                ' mode. Recordset text goes through SqlTexto, while prices and quantities are
                ' concatenated in their default string form.
                Cn.Execute("Insert Into" & _
                           " Articulo (Rif_suc,cod_suc,Cod_Usu,Nom_Suc,Tipo_Pro,Cod_Arti,Des_Arti,Pvp_Arti,Iva_Arti,Can_Exis,Can_Rese,LINEA,MONEDA,SUBLI,Obs,Nro_Fac,Trans,PROVEEDOR,Ubicacion)" & _
                           " Values ('" & innRif_Suc & "', '" & innCod_Suc & "', '" & innCod_Usu & "', '" & innNom_Suc & "', '" & SqlTexto(Rs.Fields("Tipo_Pro").Value) & "', '" & SqlTexto(Rs.Fields("Cod_Arti").Value) & "', '" & _
                           SqlTexto(Rs.Fields("Des_Arti").Value) & "', '" & xPvpPrecio & "', '" & xImpPrecio & "', '" & Rs.Fields("Can_EXIS").Value & "', '" & Rs.Fields("Can_Rese").Value & "', '" & _
                           SqlTexto(Rs.Fields("Status").Value) & "', '" & xSimbolo & "', '" & SqlTexto(Rs.Fields("COD_ALTER").Value) & "', '" & Replace(Combo1.Text, "'", "''") & "', '" & xTpoMoneda & "', '" & Ord_5 & "' , '" & sText1 & "', '" & SqlTexto(Rs.Fields("modelo").Value) & "')")
                ' Without this call the loop would never reach EOF and would insert the same
                ' product over and over.
                Rs.MoveNext()
            End While

            ' Close runs here when the loop finishes. After an exception the catch closes it.
            Rs.Close()

        Catch ex As Exception
            ' The error may occur before the recordset is opened or after it is closed, so Close
            ' runs only when Rs is open. This leaves Rs closed and ready for the next Open.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            ' Err.Description carries the message of the caught exception. The error is shown and
            ' then swallowed, so the caller gets no exception and no sign that the snapshot is
            ' incomplete.
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Turns a recordset field value into text that can be placed between single quotes in the
    ''' INSERT.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As Object) As String
        ' Nothing and database nulls become an empty string instead of reaching CStr, so a missing
        ' description or model is stored as empty text.
        If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
        ' Doubling each quote lets the database read the value back as it was: 12'A is written as
        ' 12''A and stored as 12'A.
        Return CStr(valor).Replace("'", "''")
    End Function

End Class
