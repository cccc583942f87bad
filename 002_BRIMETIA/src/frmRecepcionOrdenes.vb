''' <summary>
''' Implements an order-receipt grid: the user types an envelope number in the first column, presses
''' Enter, and the form looks it up in ENVSOBRE among envelopes with status 'EC'. A match fills the
''' row and stamps today's date and time. The send button then writes each complete row back to the
''' database and clears the grid. The lookup and the send both use the connection Cn, and the lookup
''' also uses the recordset Rs; both are declared outside this class, and Load calls ConectADO
''' before any database use.
''' </summary>
Public Class frmRecepcionOrdenes

    ''' <summary>
    ''' Empties the grid. Load, refresh, send and exit all reset the form through this method.
    ''' </summary>
    Sub Limpiar()

        Try
            DataGridView1.Rows.Clear()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmRecepcionOrdenes_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            ElseIf e.KeyCode = Keys.Delete AndAlso Not DataGridView1.IsCurrentCellInEditMode Then
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
   
    Private Sub frmRecepcionOrdenes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConectADO()

        Limpiar()
    End Sub


    Private Sub btRefresh_Click(sender As Object, e As EventArgs) Handles btRefresh.Click
        Limpiar()

    End Sub

    Private Function ParametroTexto(Cmd As ADODB.Command, Valor As String) As ADODB.Parameter
        ' The size is never below 1, so an empty value still gets a positive length. For example,
        ' "ABC" gets size 3 and "" gets size 1.
        Return Cmd.CreateParameter("", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(Valor)), Valor)
    End Function

    Private Sub btEnvio_Click(sender As Object, e As EventArgs) Handles btEnvio.Click
        ' The loop also visits the new row. Its empty cells become "" through Convert.ToString and
        ' fail the test below.
        For Each Fila As DataGridViewRow In DataGridView1.Rows
            Dim Nro_OT As String = System.Convert.ToString(Fila.Cells(0).Value)
            Dim Fec_Ent As String = System.Convert.ToString(Fila.Cells(4).Value)
            Dim Hora_Ent As String = System.Convert.ToString(Fila.Cells(5).Value)
            ' In VB, a string compared with Nothing is compared with "", so a row missing the
            ' number, date or time is skipped. Rows whose lookup failed have cells 4 and 5
            ' cleared, so they are never sent.
            If Nro_OT <> Nothing AndAlso Fec_Ent <> Nothing AndAlso Hora_Ent <> Nothing Then
                Dim CmdEnvio As New ADODB.Command
                CmdEnvio.ActiveConnection = Cn
                ' The parameters are positional '?' markers, so they must be appended in this
                ' order: date, time, then number.
                CmdEnvio.CommandText = "Update ENVSOBRE Set Fec_Ent = ?, Hora_Ent = ?, status = 'OK' Where Nro_Sobre = ?"
                CmdEnvio.Parameters.Append(ParametroTexto(CmdEnvio, Fec_Ent))
                CmdEnvio.Parameters.Append(ParametroTexto(CmdEnvio, Hora_Ent))
                CmdEnvio.Parameters.Append(ParametroTexto(CmdEnvio, Nro_OT))
                CmdEnvio.Execute()
                Dim CmdOrden As New ADODB.Command
                CmdOrden.ActiveConnection = Cn
                ' The envelope number from column 0 is also used as the order number in SUORD.
                CmdOrden.CommandText = "Update SUORD set Status = 'SUCURSAL' Where NRO_ORDEN = ?"
                CmdOrden.Parameters.Append(ParametroTexto(CmdOrden, Nro_OT))
                CmdOrden.Execute()
            End If
        Next
        Limpiar()
    End Sub


    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Limpiar()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Catches keys before the grid does. This lets Enter drive lookup and navigation instead of
    ''' the grid's default move down.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, _
    ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim Status As String = Nothing
        Try
            Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            If Not Me.DataGridView1.Focused AndAlso _
            Not Me.DataGridView1.IsCurrentCellInEditMode Then
                ' Keys are passed on unchanged unless the grid is focused or editing, and any key
                ' other than Enter is also passed on.
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            If keyData <> Keys.Enter Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            'Obtine la celda actual
            Dim cell As DataGridViewCell = Me.DataGridView1.CurrentCell
            'y obtiene su columna e índice de renglón
            Dim col As Integer = cell.ColumnIndex
            Dim row As Integer = cell.RowIndex
            'Si la celda está en la última columna
            If col = Me.DataGridView1.Columns.Count - 1 Then
                'se mueve a la primera columna
                'si también está en el último renglón
                If row = Me.DataGridView1.Rows.Count - 1 Then
                    'significa que se encuentra en la última celda
                    'Por lo que se regresa a la primera celda
                    'de la primera fila
                    cell = Me.DataGridView1.Rows(0).Cells(0)
                Else
                    'Si está en cualquier otra fila
                    'Se obtiene el objeto Cells
                    'de la columna seleccionada 
                    'pero en el siguiente renglón
                    cell = Me.DataGridView1.Rows(row + 1).Cells(0)
                End If
            Else
                ' Only column 0 triggers a lookup. In any middle column, cell stays the current
                ' cell, so Enter is swallowed without moving.
                If col = 0 Then
                    cell = Me.DataGridView1.Rows(row).Cells(col + 1)
                    'OJO LO NUEVO
                    Me.DataGridView1.CurrentCell = cell
                    ' CInt raises an error on empty or non-numeric text, and the catch shows it.
                    ' The text "00125" becomes 125, and the query searches for '125'.
                    Dim Nro As Integer = CInt(System.Convert.ToString(Me.DataGridView1.Rows(row).Cells(col).Value))
                    With Rs
                        .Open("select *From ENVSOBRE Where Nro_SOBRE = '" & Nro & "' AND STATUS = 'EC'", Cn)
                        If Not .EOF Then
                            If Not IsDBNull(.Fields("Nro_SOBRE").Value) Then
                                Me.DataGridView1.Rows(row).Cells(0).Value = .Fields("Nro_SOBRE").Value
                            End If
                            If Not IsDBNull(.Fields("CLIENTE").Value) Then
                                Me.DataGridView1.Rows(row).Cells(1).Value = .Fields("CLIENTE").Value
                            End If
                            If Not IsDBNull(.Fields("Cedula").Value) Then
                                Me.DataGridView1.Rows(row).Cells(2).Value = .Fields("Cedula").Value
                            End If
                            If Not IsDBNull(.Fields("Fec_Envio").Value) Then
                                Me.DataGridView1.Rows(row).Cells(3).Value = .Fields("Fec_Envio").Value
                            End If
                            ' Cells 4 and 5 receive today's short date and the current short time.
                            ' The send button writes these as Fec_Ent and Hora_Ent.
                            Me.DataGridView1.Rows(row).Cells(4).Value = FormatDateTime(Today, DateFormat.ShortDate)
                            Me.DataGridView1.Rows(row).Cells(5).Value = FormatDateTime(TimeOfDay, DateFormat.ShortTime)
                            If Not IsDBNull(.Fields("Nro_Env").Value) Then
                                Me.DataGridView1.Rows(row).Cells(6).Value = .Fields("Nro_Env").Value
                            End If
                        Else
                            ' This flag decides below whether the cursor stays on this row's
                            ' number or moves on to the next row.
                            Status = "No Existe"
                            Me.DataGridView1.Rows(row).Cells(4).Value = Nothing
                            Me.DataGridView1.Rows(row).Cells(5).Value = Nothing
                            MsgBox("La orden no Existe, verifique que haya sido enviado y cerrado", MsgBoxStyle.Information)
                        End If
                        .Close()
                    End With
                    If Status = "No Existe" Then
                        cell = Me.DataGridView1.Rows(row).Cells(0)
                    Else
                        ' After a successful lookup, focus moves to the first column of the next
                        ' row, ready for another number.
                        cell = Me.DataGridView1.Rows(row + 1).Cells(0)
                    End If
                End If
            End If
            Me.DataGridView1.CurrentCell = cell

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Returning True marks Enter as handled, even after an error was shown.
        Return True
    End Function


End Class
