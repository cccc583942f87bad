''' <summary>
''' Rebuilds the reserved quantity (CAN_RESE) of every product from scratch. It first zeroes each
''' nonzero reservation, also setting null or negative stock (CAN_EXIS) to zero. It then clamps any
''' remaining negative stock to zero. Finally it adds back the line quantities of every sales order
''' in status 'A'. All queries share the connection Cn and the recordsets Rs and Rc. The two
''' progress bars track the first and last passes, and Limpiar empties them afterwards.
''' </summary>
Public Class frmAjusteReservas
    'Ajuste De Reservados '
    Public Sub Limpiar()
        ' Resets both bars to an empty range so a finished run leaves no stale progress.
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = 0
        ProgressBar1.Minimum = 0
        ProgressBar2.Value = 0
        ProgressBar2.Maximum = 0
        ProgressBar2.Minimum = 0
    End Sub

    Private Sub frmAjusteReservas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape closes the form, the same as Button1.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmAjusteReservas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ConectADO runs on load, before any click on Button2, whose queries all go through Cn.
        Call ConectADO()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim CodProducto As String
            Dim CanArtiSuord As Double
            Dim NroOrden As String
            Dim CantidadRegistros As Integer
            Dim CantRegistro As Integer = 0

            ProgressBar1.Value = 0

            ' The count only sizes ProgressBar1. The real rows are read again by the next query.
            Rs.Open("Select Count(COD_ARTI) FROM PRODUCTO Where CAN_RESE <> '" & 0 & "'", Cn)
            If Rs.Fields(0).Value > 0 Then
                CantRegistro = Rs.Fields(0).Value
            End If
            Application.DoEvents()

            ' With no reserved products the Maximum becomes 1 rather than 0, and the loop below
            ' simply does not run.
            If CantRegistro = 0 Then
                CantRegistro = 1
            End If
            ProgressBar1.Maximum = CantRegistro
            Rs.Close()

            With Rs
                .Open("Select COD_ARTI,CAN_EXIS,CAN_RESE,INVENTARIO From Producto  Where CAN_RESE <> 0", Cn)
                ' The reset must finish before the re-adding pass, otherwise old reservations
                ' would be counted twice.
                Do While Not .EOF
                    CodProducto = .Fields("Cod_Arti").Value
                    If IsDBNull(.Fields("Can_Exis").Value) Then
                        Cn.Execute("Update PRODUCTO set Can_Exis = '" & 0 & "', Can_Rese = '" & 0 & "' where Cod_arti = '" & Replace(CodProducto, "'", "''") & "'")
                    ElseIf Not IsDBNull(.Fields("Can_Exis").Value) Then
                        Cn.Execute("Update PRODUCTO set Can_Rese = '" & 0 & "' where Cod_arti = '" & Replace(CodProducto, "'", "''") & "'")
                    End If
                    ' Tests the values read before this row's updates. For example, stock -3 with
                    ' reservation 4 ends as stock 0 and reservation 0.
                    If Not IsDBNull(.Fields("Can_Exis").Value) AndAlso .Fields("Can_Exis").Value < 0 Then
                        Cn.Execute("Update PRODUCTO set Can_Exis = '" & 0 & "', Can_Rese = '" & 0 & "' where Cod_arti = '" & Replace(CodProducto, "'", "''") & "'")
                    End If
                    ' Keeps Value within Maximum if more rows arrive than were counted.
                    If ProgressBar1.Value < CantRegistro Then
                        ProgressBar1.Value += 1
                        Application.DoEvents()
                    End If
                    .MoveNext()
                Loop
                .Close()
            End With

            With Rs
                ' Catches products with negative stock but no reservation, which the first pass
                ' never selected.
                .Open("Select COD_ARTI,CAN_EXIS,CAN_RESE,INVENTARIO From Producto  Where CAN_EXIS < 0", Cn)
                Do While Not .EOF
                    CodProducto = .Fields("Cod_Arti").Value
                    Cn.Execute("Update PRODUCTO set Can_Exis = '" & 0 & "' where Cod_arti = '" & Replace(CodProducto, "'", "''") & "'")
                    .MoveNext()
                Loop
                .Close()
            End With

            'CARGAR PRODUCTO RESERVADOS DE LA ORDEN DE VENTA EN STATUS A'
            ProgressBar2.Value = 0

            CantidadRegistros = 0

            ' Same sizing rule as ProgressBar1, counting open orders instead of products.
            Rs.Open("Select Count(Nro_Orden) FROM SUORD Where STATUS_VTAS = 'A'", Cn)
            If Rs.Fields(0).Value > 0 Then
                CantidadRegistros = Rs.Fields(0).Value
            End If

            Application.DoEvents()
            If CantidadRegistros = 0 Then
                CantidadRegistros = 1
            End If
            ProgressBar2.Maximum = CantidadRegistros
            Rs.Close()

            With Rs
                .Open("Select STATUS_VTAS,NRO_ORDEN From SUORD Where STATUS_VTAS = 'A'", Cn)
                Do While Not .EOF
                    NroOrden = .Fields("Nro_Orden").Value
                    'COLOCAR RESERVADO MAS'
                    With Rc
                        ' Uses the separate recordset Rc because Rs is still walking the orders.
                        ' Replace doubles apostrophes so the order number stays one SQL literal.
                        .Open("Select NRO_ORDEN,COD_ARTI,CAN_ARTI from Suord_1 Where nro_orden = '" & Replace(NroOrden, "'", "''") & "'", Cn)
                        Do While Not .EOF
                            CodProducto = .Fields("Cod_Arti").Value
                            CanArtiSuord = .Fields("Can_Arti").Value
                            ' Reservations accumulate across orders. An article on two open orders
                            ' with 2 and 5 units goes from 0 to 7. Only products with INVENTARIO
                            ' 'I' are touched.
                            Cn.Execute("Update PRODUCTO set  Can_Rese = Can_Rese + '" & CanArtiSuord & "' where Cod_arti = '" & Replace(CodProducto, "'", "''") & "' and INVENTARIO = '" & "I" & "'")
                            .MoveNext()
                        Loop
                        .Close()
                    End With

                    If ProgressBar2.Value < CantidadRegistros Then
                        ProgressBar2.Value += 1
                        Application.DoEvents()
                    End If
                    .MoveNext()
                Loop
                .Close()
            End With

            MsgBox("Ajuste Culminado Satisfactoramente", MsgBoxStyle.Information)
            Call Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            ' Closes whichever recordset was open when the error struck, so the next click can
            ' open them again.
            If Rc.State <> ADODB.ObjectStateEnum.adStateClosed Then Rc.Close()
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
