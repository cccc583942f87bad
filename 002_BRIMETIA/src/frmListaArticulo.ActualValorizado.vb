' Rebuilds the current user's rows in the Articulo table from the Producto catalogue, for a valued
' stock report. The method first deletes the user's old rows. It then opens exactly one filtered,
' sorted Producto query on the shared Rs recordset, chosen by the form fields Ord_1, Ord_2, Ord_3,
' CodProveedor and Casa_Loc. For each product it uses the shared Rc recordset to look up the
' warehouse description and the supplier name, converts price, tax and cost into the currency
' picked in Combo10, and inserts one row. Rs and Rc must both be closed when the method starts,
' because each is opened here. The caller must also set xDivPrecio, xSimbolo, xTpoMoneda and Ord_5
' beforehand, since the loop reads them but never assigns them.
Imports ADODB
Partial Public Class frmListaArticulo
    ''' <summary>
    ''' Rebuilds the current user's rows in Articulo for the valued stock report. Ord_3 picks the
    ''' warehouse type, Ord_1 the sort column and Ord_2 the stock test. CodProveedor and Casa_Loc
    ''' are the optional supplier and brand filters, Combo10 picks the currency and Ord_6 the cost
    ''' column. If Ord_1 is not 1 or 2, or Ord_2 is not 1 to 6, no query is opened, and the loop
    ''' reads Rs in whatever state it is in. On a closed recordset .EOF raises an error, which the
    ''' Catch shows after the user's rows were already deleted.
    ''' </summary>
    Public Sub Actual_Valorizado()
        ' The Try also wraps the initial Delete, so a failure there goes to the same Catch as a
        ' query or insert failure. In that case the method shows the message and returns without
        ' having opened Rs at all.
        Try
            ' Only rows whose COD_USU matches the current user are removed, so other users' rows
            ' in the shared Articulo table stay. The delete and the inserts below are separate
            ' Execute calls. An error partway leaves the rows inserted so far until the next run
            ' deletes them.
            ConexionesBD.[Cn].Execute("Delete from Articulo WHERE COD_USU = '" & SqlTexto([Globalvariables].innCod_Usu) & "'")
            ' Every dotted member inside this block (.Open, .EOF, .Fields, .MoveNext and .Close)
            ' refers to the shared ConexionesBD.Rs. It is the outer product recordset that the
            ' whole loop walks, while Rc is kept for the lookups inside the loop.
            With ConexionesBD.Rs
                ' A nonzero Ord_3 restricts the rows to that Tipo_pro and does not filter on
                ' INVENTARIO.
                If Ord_3 <> 0 Then
                    ' If CodProveedor is a String, = Nothing is also true for an empty string, so
                    ' an empty value means no supplier filter. Casa_Loc is tested the same way.
                    If CodProveedor = Nothing Then
                        ' Ord_1 sets the order: 1 sorts by Cod_Arti and 2 by des_Arti. Ord_2 sets
                        ' the test of Can_Exis against zero: 1 is <>, 2 is <, 3 is <=, 4 is =, 5
                        ' is > and 6 is >=. The same table is repeated in all four branches, so a
                        ' change to one condition has to be made in each of them.
                        If Ord_1 = 1 And Ord_2 = 1 Then
                            ' A set Casa_Loc adds a FABRI_CASA filter on top of the others.
                            If Casa_Loc = Nothing Then
                                ' The 0 is joined between quotes, so the database receives the
                                ' literal '0' and compares Can_Exis with it under its own
                                ' conversion rules.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                ' Casa_Loc goes through SqlTexto before being placed in quotes,
                                ' while Ord_3 is joined as it stands. Example: Ord_3 3 and
                                ' Casa_Loc ACME give Tipo_pro = '3' and FABRI_CASA = 'ACME'. Both
                                ' sit inside the same AND chain, so a product must match every
                                ' listed condition.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 2 Then
                            ' Ord_2 = 2 selects rows whose Can_Exis compares below zero. Under a
                            ' numeric comparison, a product with Can_Exis -3 is read and one with
                            ' 0 is not.
                            If Casa_Loc = Nothing Then
                                ' With Casa_Loc empty, this is the plain form of the "below zero"
                                ' query. Only STATUS, stock and Tipo_pro restrict the rows, and
                                ' they are sorted by Cod_Arti.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 3 Then
                            ' Ord_2 = 3 widens the test of Ord_2 = 2 to include zero. Under a
                            ' numeric comparison, Can_Exis -3 and 0 both pass, and 5 does not.
                            If Casa_Loc = Nothing Then
                                ' Apart from the operator, this string is the same as the Ord_2 =
                                ' 2 form. A change to the column list or the STATUS test must be
                                ' copied here as well.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 4 Then
                            ' Ord_2 = 4 keeps only rows whose Can_Exis compares equal to zero, for
                            ' example a product with no units on hand.
                            If Casa_Loc = Nothing Then
                                ' Under a numeric comparison, a product holding 0 units is read,
                                ' while both -1 and 1 are skipped.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 5 Then
                            ' Ord_2 = 5 keeps rows above zero. Under a numeric comparison,
                            ' Can_Exis 5 is read and 0 and -2 are not.
                            If Casa_Loc = Nothing Then
                                ' This is the Cod_Arti-ordered form for positive stock with no
                                ' brand filter.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 6 Then
                            ' Ord_2 = 6 admits zero and positive stock. Under a numeric
                            ' comparison, only rows below zero are left out.
                            If Casa_Loc = Nothing Then
                                ' The sort is ascending, so under the Cod_Arti ordering the lowest
                                ' codes come first in the inserted rows.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 1 Then
                            ' From here on Ord_1 = 2 changes only the ORDER BY column, to
                            ' des_Arti. The WHERE conditions are the same as in the matching Ord_1
                            ' = 1 branches above.
                            If Casa_Loc = Nothing Then
                                ' With des_Arti ascending, rows come out sorted by description.
                                ' Products that share a description have no guaranteed relative
                                ' order, because des_Arti is the only sort key.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 2 Then
                            If Casa_Loc = Nothing Then
                                ' This is the des_Arti-ordered "below zero" query with no brand
                                ' filter. It pairs with the Cod_Arti version for Ord_1 = 1 and
                                ' Ord_2 = 2.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 3 Then
                            If Casa_Loc = Nothing Then
                                ' This is the des_Arti-ordered "zero or below" query. It selects
                                ' the same rows as the Ord_1 = 1 form, only sorted differently.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 4 Then
                            If Casa_Loc = Nothing Then
                                ' This is the des_Arti-ordered query for stock equal to zero.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 5 Then
                            If Casa_Loc = Nothing Then
                                ' This is the des_Arti-ordered query for stock above zero.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 6 Then
                            If Casa_Loc = Nothing Then
                                ' This is the des_Arti-ordered query for stock at zero or above.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        End If
                    Else
                        ' This branch adds the supplier condition. SqlTexto(CodProveedor) is
                        ' placed after Tipo_pro and before ORDER BY, so the supplier test joins
                        ' the same AND chain as the stock and type tests.
                        If CodProveedor <> Nothing Then
                            ' Same Ord_1 and Ord_2 table as above, with a Cod_Prov filter added.
                            If Ord_1 = 1 And Ord_2 = 1 Then
                                If Casa_Loc = Nothing Then
                                    ' Example trace: Ord_3 2, Ord_1 1, Ord_2 1, Casa_Loc empty and
                                    ' CodProveedor P01 produce the WHERE clause STATUS = 'A' and
                                    ' Can_Exis <> '0' and Tipo_pro = '2' and Cod_Prov = 'P01',
                                    ' ordered by Cod_Arti.
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    ' When both optional filters are set, FABRI_CASA comes before
                                    ' Cod_Prov in the string. All the conditions are joined by
                                    ' AND, so their order does not change which rows are read.
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            ElseIf Ord_1 = 1 And Ord_2 = 2 Then
                                If Casa_Loc = Nothing Then
                                    ' This is the supplier-filtered "below zero" query, ordered by
                                    ' Cod_Arti.
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            ElseIf Ord_1 = 1 And Ord_2 = 3 Then
                                If Casa_Loc = Nothing Then
                                    ' This is the supplier-filtered "zero or below" query, ordered
                                    ' by Cod_Arti.
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            ElseIf Ord_1 = 1 And Ord_2 = 4 Then
                                If Casa_Loc = Nothing Then
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            ElseIf Ord_1 = 1 And Ord_2 = 5 Then
                                If Casa_Loc = Nothing Then
                                    ' This is the supplier-filtered "above zero" query. Only that
                                    ' supplier's active products of the chosen type with positive
                                    ' stock are read.
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            ElseIf Ord_1 = 1 And Ord_2 = 6 Then
                                If Casa_Loc = Nothing Then
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            ElseIf Ord_1 = 2 And Ord_2 = 1 Then
                                If Casa_Loc = Nothing Then
                                    ' This is the supplier-filtered query ordered by des_Arti. As
                                    ' in the other des_Arti branches, only the sort column differs
                                    ' from the matching Cod_Arti branch.
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            ElseIf Ord_1 = 2 And Ord_2 = 2 Then
                                If Casa_Loc = Nothing Then
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            ElseIf Ord_1 = 2 And Ord_2 = 3 Then
                                If Casa_Loc = Nothing Then
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            ElseIf Ord_1 = 2 And Ord_2 = 4 Then
                                If Casa_Loc = Nothing Then
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            ElseIf Ord_1 = 2 And Ord_2 = 5 Then
                                If Casa_Loc = Nothing Then
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            ElseIf Ord_1 = 2 And Ord_2 = 6 Then
                                If Casa_Loc = Nothing Then
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                Else
                                    ' This is the last combination: supplier, brand and type
                                    ' filters, zero or above, sorted by description. Any Ord_1 or
                                    ' Ord_2 outside the handled values matches none of these
                                    ' branches.
                                    .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                End If
                            End If
                        End If
                    End If
                ElseIf Ord_3 = 0 Then
                    ' With Ord_3 = 0 any Tipo_pro is accepted, but only products with INVENTARIO =
                    ' 'I' are read.
                    If CodProveedor = Nothing Then
                        ' Same Ord_1 and Ord_2 table, with INVENTARIO = 'I' in place of the
                        ' Tipo_pro filter.
                        If Ord_1 = 1 And Ord_2 = 1 Then
                            ' Example trace: Ord_3 0, Ord_1 1, Ord_2 1, with no supplier or brand
                            ' set, reads every active product marked INVENTARIO 'I' whose Can_Exis
                            ' is not '0', ordered by Cod_Arti.
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                ' In the Ord_3 = 0 strings, the brand test is placed before
                                ' INVENTARIO = 'I'. This differs from the Tipo_pro branches, where
                                ' Tipo_pro comes first.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 2 Then
                            If Casa_Loc = Nothing Then
                                ' This is the inventory-only "below zero" query with no brand
                                ' filter.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 3 Then
                            If Casa_Loc = Nothing Then
                                ' This is the inventory-only "zero or below" query, ordered by
                                ' Cod_Arti.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 4 Then
                            If Casa_Loc = Nothing Then
                                ' This is the inventory-only query for stock equal to zero.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 5 Then
                            If Casa_Loc = Nothing Then
                                ' This is the inventory-only query for stock above zero, ordered
                                ' by Cod_Arti.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 6 Then
                            If Casa_Loc = Nothing Then
                                ' This is the inventory-only query for stock at zero or above,
                                ' ordered by Cod_Arti.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 1 Then
                            If Casa_Loc = Nothing Then
                                ' This is the des_Arti-sorted form of the inventory-only "not
                                ' zero" query.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 2 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 3 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 4 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 5 Then
                            If Casa_Loc = Nothing Then
                                ' This is the des_Arti-sorted inventory-only query for stock above
                                ' zero.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 6 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        End If
                    ElseIf CodProveedor <> Nothing Then
                        ' Same table again, with both the Cod_Prov filter and INVENTARIO = 'I'.
                        If Ord_1 = 1 And Ord_2 = 1 Then
                            If Casa_Loc = Nothing Then
                                ' Example trace: Ord_3 0 with CodProveedor P01 gives Cod_Prov =
                                ' 'P01' and INVENTARIO = 'I' together. Any product type of that
                                ' supplier can appear, as long as it is marked for inventory.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                ' All four optional parts can apply here: the stock test, the
                                ' brand, the supplier and the inventory flag.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 2 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 3 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 4 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 5 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 1 And Ord_2 = 6 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by Cod_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 1 Then
                            If Casa_Loc = Nothing Then
                                ' This is the supplier-filtered inventory query, sorted by
                                ' description.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 2 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 3 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 4 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 5 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        ElseIf Ord_1 = 2 And Ord_2 = 6 Then
                            If Casa_Loc = Nothing Then
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            Else
                                ' This is the final query string in the table. After it, control
                                ' falls through to the loop whether or not any branch opened Rs.
                                .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and FABRI_CASA = '" & SqlTexto(Casa_Loc) & "' and Cod_Prov = '" & SqlTexto(CodProveedor) & "' and INVENTARIO = 'I' Order by des_Arti asc", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            End If
                        End If
                    End If
                End If
                ' An empty result skips the loop and leaves the user with no report rows.
                Do While Not .EOF
                    ' Only products with VTAS_GRAV = "S" carry tax. All others get rate 0, so
                    ' their Iva_Arti is 0.
                    If .Fields("VTAS_GRAV").Value = "S" Then
                        ' Imp_Iva takes the raw Impuesto value for taxed products. It is only
                        ' turned into a number later, through Val, when the tax amount is
                        ' computed.
                        Imp_Iva = .Fields("Impuesto").Value
                    Else
                        ' Setting Imp_Iva to 0 explicitly keeps an earlier product's tax rate from
                        ' carrying over to an untaxed product.
                        Imp_Iva = 0
                    End If
                    ' TpoAlmacen is joined into the TIPOPRO query below without passing through
                    ' SqlTexto.
                    TpoAlmacen = .Fields("TIPO_PRO").Value
                    ' Two lookups run for each product, one for the warehouse description and one
                    ' for the supplier name.
                    [ConexionesBD].[Rc].Open("SELECT *FROM TIPOPRO WHERE TIPO_PRO = '" & TpoAlmacen & "'", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    ' When TIPOPRO has no row for this type, Almacen is cleared, so the warehouse
                    ' description is left empty for this product.
                    If Not [ConexionesBD].[Rc].EOF Then
                        ' Only the first TIPOPRO row is read. If several rows share the same
                        ' TIPO_PRO, the description of whichever row the database returns first is
                        ' used.
                        Almacen = [ConexionesBD].[Rc].Fields("DESCRIPCIO").Value
                    Else
                        ' Almacen is cleared so the OBS column does not carry the previous
                        ' product's warehouse description.
                        Almacen = ""
                    End If
                    ' Rc is reused for both lookups of every product. It must be closed before the
                    ' next Open, because ADODB refuses to open a recordset that is already open.
                    [ConexionesBD].[Rc].Close()
                    ' CodProveedor is the supplier filter that the queries above read, and here it
                    ' is reused as a scratch value. The recordset is already open, so this does
                    ' not change which rows are read. After the loop, though, CodProveedor holds
                    ' the last product's supplier name instead of the filter, and a later call
                    ' would filter by that value unless it is set again first.
                    CodProveedor = .Fields("COD_PROV").Value
                    ' The supplier lookup uses the code just taken from COD_PROV, passed through
                    ' SqlTexto.
                    [ConexionesBD].[Rc].Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & SqlTexto(CodProveedor) & "'", [ConexionesBD].[Cn], CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    ' If no PROVEEDO row matches, CodProveedor keeps the supplier code, so the
                    ' PROVEEDOR column gets the code instead of a name.
                    If Not [ConexionesBD].[Rc].EOF Then
                        ' The name from the first matching PROVEEDO row replaces the code in
                        ' CodProveedor. It is then written to the PROVEEDOR column of the inserted
                        ' row.
                        CodProveedor = [ConexionesBD].[Rc].Fields("NOM_PROV").Value
                    End If
                    ' Rc must be closed here, before the next product's TIPOPRO lookup reopens it
                    ' at the top of the loop.
                    [ConexionesBD].[Rc].Close()
                    ' Combo10.Text chooses the output currency, and the code treats sPVP_MonEXT =
                    ' "x" as prices stored in the foreign currency. Local with "x" multiplies by
                    ' xDivPrecio, and Divisa without "x" divides by it. The two matching cases
                    ' copy the stored value. Any other Combo10 text skips all of this, so
                    ' xPvpPrecio, xImpPrecio and xPvpCosto keep the previous product's values.
                    If Combo10.Text = "Local" Then
                        ' sPVP_MonEXT is a program-wide setting, so every product in one run is
                        ' converted the same way.
                        If [Globalvariables].sPVP_MonEXT = "x" Then
                            ' Example: Pvp_Arti 10 with xDivPrecio 35 gives xPvpPrecio 350 in
                            ' local currency.
                            xPvpPrecio = .Fields("Pvp_Arti").Value * xDivPrecio
                            ' Tax is computed from the already converted price, so it is in the
                            ' output currency. Example: price 350 and Imp_Iva 16 give 56. Val
                            ' reads only a leading number, so a rate that does not start with
                            ' digits counts as 0.
                            xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100
                            ' Ord_6 picks the cost column: 1 reads COST_PROM and 2 reads Costo.
                            ' Any other value leaves xPvpCosto as it was for the previous product.
                            ' The cost goes through the same conversion as the price, so both end
                            ' up in one currency.
                            If Ord_6 = 2 Then
                                ' Example: Costo 5 with xDivPrecio 35 gives xPvpCosto 175.
                                xPvpCosto = .Fields("Costo").Value * xDivPrecio
                            End If
                            If Ord_6 = 1 Then
                                ' Ord_6 is tested by two separate Ifs. Since it can equal only one
                                ' of 1 or 2, at most one assignment runs.
                                xPvpCosto = .Fields("COST_PROM").Value * xDivPrecio
                            End If
                        Else
                            ' Without "x" the stored local values are copied unchanged.
                            xPvpPrecio = .Fields("Pvp_Arti").Value
                            ' Here the tax is computed from the unconverted local price. Example:
                            ' price 200 with Imp_Iva 12 gives 24.
                            xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100
                            If Ord_6 = 2 Then
                                ' Costo is copied as stored, in the same currency as the price.
                                xPvpCosto = .Fields("Costo").Value
                            End If
                            If Ord_6 = 1 Then
                                ' COST_PROM is copied as stored when Ord_6 is 1.
                                xPvpCosto = .Fields("COST_PROM").Value
                            End If
                        End If
                    ElseIf Combo10.Text = "Divisa" Then
                        ' Prices already stored in the foreign currency are copied unchanged.
                        If [Globalvariables].sPVP_MonEXT = "x" Then
                            ' Foreign prices shown in the foreign currency need no conversion.
                            xPvpPrecio = .Fields("Pvp_Arti").Value
                            ' Example: price 10 with Imp_Iva 16 gives 1.6, in the foreign
                            ' currency.
                            xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100
                            If Ord_6 = 2 Then
                                ' Costo is copied unchanged, so it stays in the same currency as
                                ' xPvpPrecio.
                                xPvpCosto = .Fields("Costo").Value
                            End If
                            If Ord_6 = 1 Then
                                ' COST_PROM is copied unchanged for Ord_6 = 1.
                                xPvpCosto = .Fields("COST_PROM").Value
                            End If
                        Else
                            ' Example: Pvp_Arti 350 with xDivPrecio 35 gives 10 in the foreign
                            ' currency. xDivPrecio must not be zero on this branch.
                            xPvpPrecio = .Fields("Pvp_Arti").Value / xDivPrecio
                            ' The tax is computed after the division, so it is already in the
                            ' foreign currency. Example: 350 divided by 35 gives 10, and rate 16
                            ' then gives 1.6.
                            xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100
                            If Ord_6 = 2 Then
                                ' Example: Costo 175 with xDivPrecio 35 gives xPvpCosto 5.
                                xPvpCosto = .Fields("Costo").Value / xDivPrecio
                            End If
                            If Ord_6 = 1 Then
                                ' COST_PROM is divided by the same rate as the price, so the cost
                                ' and the price are expressed in the same currency.
                                xPvpCosto = .Fields("COST_PROM").Value / xDivPrecio
                            End If
                        End If
                    End If
                    ' Writes one row per product. Several columns hold data other than their names
                    ' suggest: LINEA gets the product status, SUBLI gets COD_ALTER and OBS the
                    ' warehouse description. PROVEEDOR gets the supplier name, MONEDA xSimbolo,
                    ' Nro_fac xTpoMoneda and Trans Ord_5. Numeric values are turned into text by
                    ' string concatenation, which uses the current culture, so the decimal
                    ' separator sent depends on the machine's regional settings.
                    [ConexionesBD].[Cn].Execute("Insert Into Articulo (Rif_suc,cod_suc,Cod_Usu,Nom_Suc,Tipo_Pro,Cod_Arti,Des_Arti,Pvp_Arti,Iva_Arti,Can_Exis,Can_Rese,LINEA,MONEDA,SUBLI,costo,OBS,PROVEEDOR,Nro_fac,Trans) Values ('" & SqlTexto([Globalvariables].innRif_Suc) & "', '" & SqlTexto([Globalvariables].innCod_Suc) & "', '" & SqlTexto([Globalvariables].innCod_Usu) & "', '" & SqlTexto([Globalvariables].innNom_Suc) & "', '" & .Fields("Tipo_Pro").Value & "', '" & SqlTexto(.Fields("Cod_Arti").Value) & "', '" & SqlTexto(.Fields("Des_Arti").Value) & "', '" & xPvpPrecio & "', '" & xImpPrecio & "', '" & .Fields("Can_EXIS").Value & "', '" & .Fields("Can_Rese").Value & "', '" & .Fields("Status").Value & "', '" & xSimbolo & "', '" & SqlTexto(.Fields("COD_ALTER").Value) & "', '" & xPvpCosto & "', '" & SqlTexto(Almacen) & "', '" & SqlTexto(CodProveedor) & "', '" & xTpoMoneda & "', '" & Ord_5 & "')")
                    ' Without MoveNext the loop would never reach EOF.
                    .MoveNext()
                Loop
                ' Reached only when the loop ends normally. After an error the Catch closes Rs and
                ' Rc if they are still open.
                .Close()
            End With
        Catch ex As Exception
            ' Rc can still be open if the error happened between one of its Open calls and the
            ' matching Close, for example while reading DESCRIPCIO or NOM_PROV. Closing it here
            ' lets the next run open Rc again. The State test avoids calling Close on a recordset
            ' that is already closed, which would raise a new error inside the Catch.
            If [ConexionesBD].[Rc].State <> ObjectStateEnum.adStateClosed Then [ConexionesBD].[Rc].Close()
            ' Rs is closed for the same reason, so the next call's Open can succeed. If the error
            ' came from the Delete, before any query was opened, Rs is already closed and this
            ' line does nothing.
            If [ConexionesBD].[Rs].State <> ObjectStateEnum.adStateClosed Then [ConexionesBD].[Rs].Close()
            ' Inside a Catch, VB sets Err from the exception, so Err.Description is its message.
            ' The error is only shown, not rethrown, so the method returns normally and the caller
            ' cannot tell from it that the report is incomplete.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

End Class
