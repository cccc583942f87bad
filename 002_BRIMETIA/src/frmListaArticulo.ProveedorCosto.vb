' Handles two selections on the form: it turns the chosen supplier name into that supplier's code
' in CodProveedor, and records the chosen cost basis as a number in Ord_6.
Partial Public Class frmListaArticulo
    Inherits System.Windows.Forms.Form

    Private Sub Combo5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo5.SelectedIndexChanged

        Try

            ' Cleared first, so a failed or empty lookup keeps no code from an earlier selection.
            CodProveedor = vbNullString
            Dim Cmd As New ADODB.Command
            Cmd.ActiveConnection = Cn
            Cmd.CommandText = "Select *FROM Proveedo Where Nom_prov = ? order by Cod_Prov asc"
            ' The size is at least 1, so an empty combo text still gives a valid parameter length.
            Cmd.Parameters.Append(Cmd.CreateParameter("Nom_prov", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(Combo5.Text)), Combo5.Text))
            With Rs
                .Open(Cmd)
                If .EOF = True Then Combo5.Text = vbNullString
                ' If several suppliers share the name, the ascending order makes the lowest
                ' Cod_Prov win.
                If .EOF = False Then CodProveedor = .Fields("Cod_Prov").Value

                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub Combo4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo4.SelectedIndexChanged
        ' Any other text leaves Ord_6 at its previous value.
        If Combo4.Text = "Costo Promedio" Then
            Ord_6 = 1
        ElseIf Combo4.Text = "Ultimo Costo" Then
            Ord_6 = 2
        End If
    End Sub

End Class
