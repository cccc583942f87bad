' Rebuilds the current user's rows in the Articulo table from the Producto table. Actual_Inv first
' deletes the Articulo rows whose COD_USU equals innCod_Usu. It then opens the shared
' ConexionesBD.Rs with one query, chosen by Ord_4, Ord_1, Ord_2, Ord_3, Casa_Loc and the text of
' Text1 and Text2. For each product it works out two amounts from Combo10.Text, sPVP_MonEXT, Ord_5
' and xDivPrecio, and inserts one Articulo row. Texto_Sql doubles the quotes in field and control
' text before that text is placed inside a SQL literal. The recordset is shared with other code,
' so it must end closed on both the normal path and the error path.
Imports ADODB

Imports System.Windows.Forms




Partial Public Class frmListaArticulo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills Articulo for innCod_Usu, in three steps: a delete, then one Producto query chosen by
    ''' the Ord_ flags, then one insert per row returned. It returns nothing. Its whole result is
    ''' the set of Articulo rows left for this user. The values it needs are read from fields and
    ''' controls at call time, so they must be set before it is called. Ord_4 picks the query
    ''' family, Ord_2 the stock comparison, Ord_5 the price basis, and Combo10.Text the currency
    ''' direction.
    ''' </summary>
    Sub Actual_Inv()
        ' Any error from the delete, the query, a field read or an insert jumps to the handler at
        ' the end. Work already done is not rolled back. The user's old rows are already gone, and
        ' the rows inserted so far stay.
        Try
        ' Clears only this user's rows, so each call replaces the previous list instead of adding
        ' to it. Rows owned by other COD_USU values are left alone.
        ConexionesBD.Cn.Execute("Delete from Articulo WHERE COD_USU = '" & innCod_Usu & "'")
        ' Every .Open, .EOF, .Fields and .MoveNext below acts on the shared ConexionesBD.Rs, not
        ' on a local recordset.
        With ConexionesBD.Rs

            ' Ord_4 = 1 lists products with STATUS 'A' and Tipo_pro equal to Ord_3. Ord_1 chooses
            ' the sort order: 1 sorts by Cod_Arti and 2 by des_Arti. Any other Ord_1 or Ord_2
            ' value matches no branch, so the recordset is never opened.
            If Ord_4 = 1 Then

                ' Ord_2 maps to the stock test on Can_Exis against 0: 1 is <>, 2 is <, 3 is <=, 4
                ' is =, 5 is > and 6 is >=. The same mapping is used in every mode below.
                If Ord_1 = 1 And Ord_2 = 1 Then

                    ' When Casa_Loc equals Nothing, the FABRI_CASA condition is left out, so
                    ' products of every FABRI_CASA value are listed.
                    If Casa_Loc = Nothing Then
                        ' With Ord_2 = 1 the test is <> 0, so products with positive stock and
                        ' products with negative stock are both kept. Only rows with exactly zero
                        ' stock drop out.
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    Else
                        ' Casa_Loc goes through Texto_Sql, so a quote inside it stays part of the
                        ' literal instead of ending the string.
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 2 Then

                    If Casa_Loc = Nothing Then
                        ' Ord_2 = 2 keeps only rows whose Can_Exis is below zero.
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 3 Then

                    If Casa_Loc = Nothing Then
                        ' Ord_2 = 3 keeps zero and negative stock together.
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 4 Then

                    If Casa_Loc = Nothing Then
                        ' Ord_2 = 4 keeps only rows whose Can_Exis equals zero.
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 5 Then

                    If Casa_Loc = Nothing Then
                        ' Ord_2 = 5 keeps only rows whose Can_Exis is above zero.
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 6 Then

                    If Casa_Loc = Nothing Then
                        ' Ord_2 = 6 keeps zero and positive stock together.
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by Cod_Arti asc", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 1 Then

                    If Casa_Loc = Nothing Then
                        ' From here to the end of this mode, Ord_1 = 2 repeats the six stock tests
                        ' above. The only difference is the ORDER BY, which is on des_Arti instead
                        ' of Cod_Arti.
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by des_Arti asc", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 2 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by des_Arti asc", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 3 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by des_Arti asc", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 4 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by des_Arti asc", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 5 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by des_Arti asc", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 6 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' Order by des_Arti asc", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "' Order by des_Arti asc", ConexionesBD.Cn)
                    End If

                End If

            ElseIf Ord_4 = 2 Then

                ' In code-range mode both bounds are inclusive, and a Text1 greater than Text2
                ' yields no rows. Ord_1 = 1 and Ord_1 = 2 run the same queries, and none of these
                ' queries has an ORDER BY.
                If (Ord_1 = 1 Or Ord_1 = 2) And Ord_2 = 1 Then

                    ' The code-range bounds are read from Text1.Text and Text2.Text and pass
                    ' through Texto_Sql before being quoted.
                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf (Ord_1 = 1 Or Ord_1 = 2) And Ord_2 = 2 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf (Ord_1 = 1 Or Ord_1 = 2) And Ord_2 = 3 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf (Ord_1 = 1 Or Ord_1 = 2) And Ord_2 = 4 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf (Ord_1 = 1 Or Ord_1 = 2) And Ord_2 = 5 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf (Ord_1 = 1 Or Ord_1 = 2) And Ord_2 = 6 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'A' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and Cod_arti >= '" & Texto_Sql(Text1.Text) & "' and Cod_arti <= " & "'" & Texto_Sql(Text2.Text) & "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                End If

            ElseIf Ord_4 = 3 Then

                ' Ord_4 = 3 lists products with STATUS 'C' instead of 'A', and the queries have no
                ' ORDER BY. Ord_1 = 1 and Ord_1 = 2 therefore build identical SQL; only Ord_2
                ' changes the result.
                If Ord_1 = 1 And Ord_2 = 1 Then

                    If Casa_Loc = Nothing Then
                        ' Ord_3 still limits Tipo_pro here, and Casa_Loc again adds the FABRI_CASA
                        ' condition only when it does not equal Nothing.
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 2 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 3 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 4 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 5 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 1 And Ord_2 = 6 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 1 Then

                    ' The Ord_1 = 2 branches from here on repeat the Ord_1 = 1 queries exactly.
                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis <> '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 2 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis < '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 3 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis <= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 4 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis = '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 5 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis > '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                ElseIf Ord_1 = 2 And Ord_2 = 6 Then

                    If Casa_Loc = Nothing Then
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "'", ConexionesBD.Cn)
                    Else
                        .Open("Select *From Producto Where STATUS = 'C' and Can_Exis >= '" & 0 & "' and Tipo_pro = '" & Ord_3 & _
                        "' and FABRI_CASA = '" & Texto_Sql(Casa_Loc) & "'", ConexionesBD.Cn)
                    End If

                End If

            ElseIf Ord_4 = 4 Then

                ' Ord_4 = 4 searches MODELO for the text of Text1 anywhere in it, among STATUS 'A'
                ' products. Ord_1, Ord_3 and Casa_Loc do not affect this query. An Ord_2 outside 1
                ' to 6 leaves the recordset unopened.
                If Ord_2 = 1 Then
                    ' The % signs on both sides make this a contains match. For example, Text1 =
                    ' "AB" matches MODELO values "AB", "XAB" and "ABX".
                    .Open("Select *From Producto Where MODELO LIKE '%" & Texto_Sql(Text1.Text) & "%' and STATUS = 'A' and Can_Exis <>  0", ConexionesBD.Cn)
                ElseIf Ord_2 = 2 Then
                    .Open("Select *From Producto Where MODELO LIKE '%" & Texto_Sql(Text1.Text) & "%' and STATUS = 'A' and Can_Exis < 0", ConexionesBD.Cn)
                ElseIf Ord_2 = 3 Then
                    .Open("Select *From Producto Where MODELO LIKE '%" & Texto_Sql(Text1.Text) & "%' and STATUS = 'A' and Can_Exis <= 0", ConexionesBD.Cn)
                ElseIf Ord_2 = 4 Then
                    .Open("Select *From Producto Where MODELO LIKE '%" & Texto_Sql(Text1.Text) & "%' and STATUS = 'A' and Can_Exis = 0", ConexionesBD.Cn)
                ElseIf Ord_2 = 5 Then
                    .Open("Select *From Producto Where MODELO LIKE '%" & Texto_Sql(Text1.Text) & "%' and STATUS = 'A' and Can_Exis > 0", ConexionesBD.Cn)
                ElseIf Ord_2 = 6 Then
                    .Open("Select *From Producto Where MODELO LIKE '%" & Texto_Sql(Text1.Text) & "%' and STATUS = 'A' and Can_Exis >= 0", ConexionesBD.Cn)
                End If

            ElseIf Ord_4 = 5 Then

                ' Ord_4 = 5 needs DES_ARTI to contain both Text1 and Text2, in any order. It
                ' ignores stock, Tipo_pro and Casa_Loc, and sorts by COD_ALTER. The rows come from
                ' STATUS 'A' only.
                .Open("Select *From Producto Where DES_ARTI LIKE '%" & Texto_Sql(Text1.Text) & "%' and DES_ARTI LIKE '%" & Texto_Sql(Text2.Text) & "%' and STATUS = 'A' ORDER BY COD_ALTER ASC", ConexionesBD.Cn)

            End If

            ' If no branch above opened the recordset, for example Ord_4 = 6, reading .EOF on the
            ' closed ADO recordset raises an error. The handler then reports that error, and the
            ' Articulo delete has already run.
            While Not .EOF

                ' The tax rate applies only when VTAS_GRAV is "S". Any other value gives a rate of
                ' 0, so the Ord_5 = 1 second amount becomes 0.
                If .Fields("VTAS_GRAV").Value = "S" Then

                    Imp_Iva = .Fields("Impuesto").Value
                Else
                    Imp_Iva = 0
                End If

                ' Combo10.Text selects the conversion direction. If it is neither "Local" nor
                ' "Divisa", or if Ord_5 is neither 1 nor 2, xPvpPrecio and xImpPrecio are not
                ' assigned for this row. They keep the values from the previous row or earlier
                ' code.
                If Combo10.Text = "Local" Then

                    ' For Local with sPVP_MonEXT = "x", stored amounts are multiplied by
                    ' xDivPrecio. For example, Pvp_Arti 10 with xDivPrecio 4 gives xPvpPrecio 40.
                    If sPVP_MonEXT = "x" Then

                        If Ord_5 = 1 Then
                            xPvpPrecio = .Fields("Pvp_Arti").Value * xDivPrecio
                        End If
                        If Ord_5 = 1 Then
                            ' Ord_5 = 1 makes the second amount the tax on the converted price.
                            ' Continuing the example with Impuesto 16: 40 * 16 / 100 = 6.4.
                            xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100
                        End If
                        If Ord_5 = 2 Then
                            ' Ord_5 = 2 uses cost figures instead of sale price. xPvpPrecio takes
                            ' Costo, and xImpPrecio takes COST_PROM, not a tax amount; both are
                            ' scaled the same way.
                            xPvpPrecio = .Fields("Costo").Value * xDivPrecio
                        End If
                        If Ord_5 = 2 Then
                            xImpPrecio = .Fields("COST_PROM").Value * xDivPrecio
                        End If
                    Else
                        ' Local without "x" copies the stored amounts unchanged. Pvp_Arti 40 with
                        ' Impuesto 16 gives 40 and 6.4.
                        If Ord_5 = 1 Then
                            xPvpPrecio = .Fields("Pvp_Arti").Value
                        End If
                        If Ord_5 = 1 Then
                            xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100
                        End If

                        If Ord_5 = 2 Then
                            xPvpPrecio = .Fields("Costo").Value
                        End If
                        If Ord_5 = 2 Then
                            xImpPrecio = .Fields("COST_PROM").Value
                        End If
                    End If

                ElseIf Combo10.Text = "Divisa" Then

                    ' For Divisa with sPVP_MonEXT = "x", stored amounts are used as they are, with
                    ' no scaling.
                    If sPVP_MonEXT = "x" Then

                        If Ord_5 = 1 Then xPvpPrecio = .Fields("Pvp_Arti").Value
                        If Ord_5 = 1 Then
                            xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100
                        End If
                        If Ord_5 = 2 Then
                            xPvpPrecio = .Fields("Costo").Value
                        End If
                        If Ord_5 = 2 Then
                            xImpPrecio = .Fields("COST_PROM").Value
                        End If

                    Else

                        ' For Divisa without "x", stored amounts are divided by xDivPrecio. For
                        ' example, Pvp_Arti 40 with xDivPrecio 4 gives 10, and with Impuesto 16
                        ' the tax is 10 * 16 / 100 = 1.6.
                        If Ord_5 = 1 Then xPvpPrecio = .Fields("Pvp_Arti").Value / xDivPrecio
                        If Ord_5 = 1 Then
                            xImpPrecio = xPvpPrecio * Val(Imp_Iva) / 100
                        End If
                        If Ord_5 = 2 Then
                            xPvpPrecio = .Fields("Costo").Value / xDivPrecio

                        End If
                        If Ord_5 = 2 Then
                            ' As in the Local branch, Ord_5 = 2 scales COST_PROM by the same
                            ' factor as Costo, here by division.
                            xImpPrecio = .Fields("COST_PROM").Value / xDivPrecio
                        End If
                    End If

                End If

                ' Several columns receive values unlike their names. LINEA gets Status, MONEDA
                ' gets xSimbolo, SUBLI gets COD_ALTER, Obs gets Combo1.Text, Nro_Fac gets
                ' xTpoMoneda, Trans gets Ord_5, PROVEEDOR gets Text1.Text and Ubicacion gets
                ' modelo. Pvp_Arti and Iva_Arti take the two amounts worked out above. Code that
                ' reads Articulo back must use this same mapping.
                ConexionesBD.Cn.Execute("Insert Into Articulo (Rif_suc,cod_suc,Cod_Usu,Nom_Suc,Tipo_Pro,Cod_Arti,Des_Arti,Pvp_Arti,Iva_Arti,Can_Exis,Can_Rese,LINEA,MONEDA,SUBLI,Obs,Nro_Fac,Trans,PROVEEDOR,Ubicacion) " & _
                                         "Values ('" & innRif_Suc & "', '" & innCod_Suc & "', '" & innCod_Usu & "', '" & innNom_Suc & "', '" & Texto_Sql(.Fields("Tipo_Pro").Value) & "', '" & Texto_Sql(.Fields("Cod_Arti").Value) & "', '" & _
                                         Texto_Sql(.Fields("Des_Arti").Value) & "', '" & xPvpPrecio & "', '" & xImpPrecio & "', '" & .Fields("Can_EXIS").Value & "', '" & _
                                         .Fields("Can_Rese").Value & "', '" & Texto_Sql(.Fields("Status").Value) & "', '" & xSimbolo & "', '" & _
                                         Texto_Sql(.Fields("COD_ALTER").Value) & "', '" & Texto_Sql(Combo1.Text) & "', '" & xTpoMoneda & "', '" & _
                                         Ord_5 & "' , '" & Texto_Sql(Text1.Text) & "', '" & Texto_Sql(.Fields("modelo").Value) & "')")

                ' Advancing after the insert makes each Producto row produce exactly one Articulo
                ' row. Dropping this line would repeat the first row forever.
                .MoveNext()

            End While

            ' ConexionesBD.Rs is shared, and an ADO recordset must be closed before it can be
            ' opened again. This line is skipped when an error occurs inside the With block, so
            ' the handler below closes the recordset in that case.
            .Close()


        End With

        Catch ex As Exception
            ' Closes the shared recordset only when it is still open. This covers an error raised
            ' after .Open but before the normal .Close. If the recordset was never opened, the
            ' state test skips the close.
            If ConexionesBD.Rs.State <> ObjectStateEnum.adStateClosed Then ConexionesBD.Rs.Close()
            ' Inside a VB.NET Catch block, Err.Description holds the message of the caught
            ' exception. That message is shown, and the method then returns normally.
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Turns a field value or control text into a string that can sit between single quotes in a
    ''' SQL literal. It is used for text taken from fields, controls and Casa_Loc.
    ''' </summary>
    Private Function Texto_Sql(ByVal valor As Object) As String
        ' A database NULL or Nothing becomes an empty string. This lets nullable Producto columns
        ' go into the insert without CStr failing on DBNull.
        If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
        ' Each single quote is doubled, so the quote stays inside the literal. For example,
        ' O'Brien becomes O''Brien, and the database stores O'Brien.
        Return Replace(CStr(valor), "'", "''")
    End Function
End Class
