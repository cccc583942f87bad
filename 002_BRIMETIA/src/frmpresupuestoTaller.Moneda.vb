' Handles a currency choice by reading the matching SUMON row through the shared recordset Rc and
' connection Cn, storing its Codigo, SIMBOLO and MONEDA_LOCAL values in form-level fields,
' relabelling the total captions with the symbol, then calling Mostrar_Tasa.
Imports ADODB
Partial Public Class frmpresupuestoTaller
    Inherits System.Windows.Forms.Form

    Private Sub cmbMoneda_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles cmbMoneda.SelectedIndexChanged
        Try


            With Rc
                ' Single quotes in the combo text are doubled so a name like O'X stays one SQL
                ' string literal.
                .Open("Select *from SUMON Where Tip_Moneda = '" & Replace(cmbMoneda.Text, "'", "''") & "'", Cn)

                ' When no row matches, the earlier code, symbol and type are kept, so the captions
                ' below keep the previous symbol.
                If Not .EOF Then
                    xCodDivisa = .Fields("Codigo").Value
                    xSimbolo = .Fields("SIMBOLO").Value
                    If Not IsDBNull(.Fields("MONEDA_LOCAL").Value) Then
                        xTipoMenda = .Fields("MONEDA_LOCAL").Value
                    Else
                        xTipoMenda = Nothing
                    End If
                End If

                .Close()
            End With
            Label11.Text = "Descuento " & xSimbolo
            Label10.Text = "Exento " & xSimbolo
            Label9.Text = "Gravable " & xSimbolo
            Label7.Text = "Impuesto " & xSimbolo
            Label12.Text = "Total " & xSimbolo
            Mostrar_Tasa()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Rc is shared, so an error before Close must not leave it open for its next Open.
            If Rc.State <> ObjectStateEnum.adStateClosed Then Rc.Close()
        End Try


    End Sub


    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


    Private Sub btSeguro_Click(sender As System.Object, e As System.EventArgs) Handles btSeguro.Click
        FormAct = 1
        My.Forms.frmActSeguro.ShowDialog()
    End Sub

    Private Sub btVehiculo_Click(sender As System.Object, e As System.EventArgs) Handles btVehiculo.Click
        FormAct = 1
        My.Forms.frmActVehiculo.ShowDialog()
    End Sub
End Class
