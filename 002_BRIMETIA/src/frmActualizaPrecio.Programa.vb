' Lets the user change four price columns of the product grid Datalista in bulk and save the grid
' as one of ten numbered price-change programs, kept in tables tmpPreci1 to tmpPreci10.
' btCambioGlobal_Click opens Panel5 with default settings, and Button1_Click rewrites the grid's
' price cells in place without running any SQL. btPrograma_Click then copies every grid row into
' the first free program table, using the shared connection cn and recordset rs.
' btVerPrograma_Click lists the ten programs, cmbPrograma_SelectedIndexChanged shows the stored
' creation date of the chosen one, and btMostrarPrograma_Click passes the choice on. Panel4 with
' ProgressBar1 shows progress during both row loops.
Partial Public Class frmActualizaPrecio
    Inherits System.Windows.Forms.Form

    Private Sub btCambioGlobal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCambioGlobal.Click
        'Primero le mostramos el panel para cambiar información
        Panel5.Visible = True
        ' These defaults mean "add a percentage". With every field at 0.00, applying them leaves
        ' each price unchanged apart from rounding.
        cmbIndicador.Text = "Sumar"
        cmbForma.Text = "Porcentual"
        txtColumnPre0.Text = FormatNumber(0, 2)
        txtColumnPre1.Text = FormatNumber(0, 2)
        txtColumnPre2.Text = FormatNumber(0, 2)
        txtColumnPre3.Text = FormatNumber(0, 2)
        txtColumnPre0.Focus()
    End Sub

    ''' <summary>
    ''' All four price fields pass each keystroke through the same func.soloPrecio filter before the
    ''' character reaches the box.
    ''' </summary>
    Private Sub txtColumnPre0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtColumnPre0.KeyPress
        Call func.soloPrecio(e)
    End Sub

    Private Sub txtColumnPre1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtColumnPre1.KeyPress
        Call func.soloPrecio(e)
    End Sub

    Private Sub txtColumnPre2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtColumnPre2.KeyPress
        Call func.soloPrecio(e)
    End Sub

    Private Sub txtColumnPre3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtColumnPre3.KeyPress
        Call func.soloPrecio(e)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes the change panel without touching the grid. Values already applied by
        ' Button1_Click stay in the cells.
        Panel5.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim preciocambio0, preciocambio1, preciocambio2, preciocambio3 As Double

        'Posicionamos para saber en que columna y fila estamos
        Dim MyCelda As DataGridViewCell
        MyCelda = Datalista.CurrentCell
        ' With no current cell, for example an empty grid, the handler stops before showing the
        ' progress panel.
        If MyCelda Is Nothing Then Exit Sub
        Dim columna As Integer
        Dim fila As Integer
        columna = MyCelda.ColumnIndex
        fila = MyCelda.RowIndex
        If Trim(txtColumnPre0.Text) = "" Then txtColumnPre0.Text = FormatNumber(0, 2)
        If Trim(txtColumnPre1.Text) = "" Then txtColumnPre1.Text = FormatNumber(0, 2)
        If Trim(txtColumnPre2.Text) = "" Then txtColumnPre2.Text = FormatNumber(0, 2)
        If Trim(txtColumnPre3.Text) = "" Then txtColumnPre3.Text = FormatNumber(0, 2)

        'Mostramos el progressbar donde iremos llenando
        Panel4.Visible = True
        ' Lets Panel4 paint before the loop below keeps the UI thread busy.
        Application.DoEvents()
        ProgressBar1.Value = 0
        ProgressBar1.Minimum = 0
        ' The bar runs from 0 to one step per grid row. The row count goes through a string and is
        ' converted back to an integer when assigned.
        ProgressBar1.Maximum = Datalista.RowCount.ToString
        Dim precio0, precio1, precio2, precio3 As Double
        For Each row As DataGridViewRow In Datalista.Rows
            ' Grid columns 2 to 5 hold the four prices. A DBNull cell counts as 0, so it ends up
            ' holding just the change itself or its negative.
            If Not IsDBNull(row.Cells(2).Value) Then precio0 = Convert.ToDouble(row.Cells(2).Value) Else precio0 = 0
            If Not IsDBNull(row.Cells(3).Value) Then precio1 = Convert.ToDouble(row.Cells(3).Value) Else precio1 = 0
            If Not IsDBNull(row.Cells(4).Value) Then precio2 = Convert.ToDouble(row.Cells(4).Value) Else precio2 = 0
            If Not IsDBNull(row.Cells(5).Value) Then precio3 = Convert.ToDouble(row.Cells(5).Value) Else precio3 = 0

            'Aquí calculamos los precios dependiendo de la forma
            If cmbForma.Text = "Porcentual" Then
                preciocambio0 = precio0 * Convert.ToDouble(txtColumnPre0.Text) / 100
                preciocambio1 = precio1 * Convert.ToDouble(txtColumnPre1.Text) / 100
                preciocambio2 = precio2 * Convert.ToDouble(txtColumnPre2.Text) / 100
                preciocambio3 = precio3 * Convert.ToDouble(txtColumnPre3.Text) / 100
            ElseIf cmbForma.Text = "Monto Fijo" Then
                preciocambio0 = Convert.ToDouble(txtColumnPre0.Text)
                preciocambio1 = Convert.ToDouble(txtColumnPre1.Text)
                preciocambio2 = Convert.ToDouble(txtColumnPre2.Text)
                preciocambio3 = Convert.ToDouble(txtColumnPre3.Text)
            End If

            'Si es un + o - ya directamente se hace afectado en el precio del producto
            If cmbIndicador.Text = "Sumar" Then
                ' Passing through FormatNumber and back into a Double rounds to two decimals. For
                ' example, 50 plus 5 gives 55.00, and with Restar 50 minus 5 gives 45.00.
                preciocambio0 = FormatNumber(preciocambio0 + precio0, 2)
                preciocambio1 = FormatNumber(preciocambio1 + precio1, 2)
                preciocambio2 = FormatNumber(preciocambio2 + precio2, 2)
                preciocambio3 = FormatNumber(preciocambio3 + precio3, 2)
            ElseIf cmbIndicador.Text = "Restar" Then
                preciocambio0 = FormatNumber(precio0 - preciocambio0, 2)
                preciocambio1 = FormatNumber(precio1 - preciocambio1, 2)
                preciocambio2 = FormatNumber(precio2 - preciocambio2, 2)
                preciocambio3 = FormatNumber(precio3 - preciocambio3, 2)
            End If

            'Hacemos que en el grid se carguen automaticamente los datos
            row.Cells(2).Value = preciocambio0
            row.Cells(3).Value = preciocambio1
            row.Cells(4).Value = preciocambio2
            row.Cells(5).Value = preciocambio3

            ProgressBar1.Value += 1
        Next

        ' The confirmation appears and both panels close only when the bar counted every row.
        If ProgressBar1.Value = Datalista.RowCount.ToString Then
            MsgBox("Cambio Concluido", vbInformation)
            Panel4.Visible = False
            Panel5.Visible = False
        End If

    End Sub

    Private Sub btPrograma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPrograma.Click
        'Primero hay que mostrar el progressbar y el porcentaje
        Panel4.Visible = True
        Application.DoEvents()
        ProgressBar1.Value = 0
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = Datalista.RowCount.ToString
        Dim keycodigo As String
        Dim keydescri As String
        Dim keyprecio0 As Double
        Dim keyprecio1 As Double
        Dim keyprecio2 As Double
        Dim keyprecio3 As Double
        Dim keytipo As Integer

        Dim keyfabricante As String
        Dim keyfamilia As String

        Dim Swcreacion As Boolean = False
        Dim Swexiste As Boolean = False
        Dim tabla As String = Nothing
        'Verificamos si existe la tabla
        For i As Long = 1 To 10
            If Swcreacion = False Then
                tabla = "tmpPreci" & i
                Try
                    'La abrimos con esto para ver si se le escribe los datos o se crea
                    With rs
                        .Open("SELECT *FROM " & tabla, cn)
                        If .EOF = False Then Swexiste = True : Swcreacion = False Else If rs.EOF = True Then Swexiste = False : Swcreacion = True
                        .Close()
                    End With
                Catch ex As Exception
                    ' Any failure to open, such as a table that does not exist yet, is taken as a
                    ' free slot that must be created.
                    Swcreacion = True : Swexiste = True
                End Try
            End If

        Next
        ' With all ten program tables holding rows there is none free, so nothing is written.
        If Swcreacion = False Then MsgBox("No existe programa libre, elimine un programa", MsgBoxStyle.Information) : Panel4.Visible = False : Exit Sub
        'Si no existe la creamos
        If Swcreacion = True And Swexiste = True Then
            Try
                'Creamos la tabla con los campos
                cn.Execute("CREATE TABLE " & tabla & " (COD_SUC nvarchar(5) null," & _
                                                    "FECHA smalldatetime NULL," & _
                                                    "COD_ARTI nvarchar(7) NULL," & _
                                                    "DES_ARTI nvarchar(250) NULL," & _
                                                    "PVP_ARTI float NULL," & _
                                                    "PVP_ARTI1 float NULL," & _
                                                    "PVP_ARTI2 float  NULL," & _
                                                    "PVP_ARTI3 float  NULL," & _
                                                    "TIPO_PRO float  NULL," & _
                                                    "FABRI_CASA nvarchar(10)  NULL," & _
                                                    "COD_PROV nvarchar(5) NULL)")

            Catch ex As Exception
                ' A failed CREATE is reported but not fatal. The insert loop below still runs
                ' against tabla.
                MessageBox.Show(Err.Description)
            End Try
        End If
        Try

            For Each row As DataGridViewRow In Datalista.Rows
                keycodigo = Convert.ToString(row.Cells(0).Value)

                keydescri = Convert.ToString(row.Cells(1).Value)

                If Not IsDBNull(row.Cells(2).Value) Then keyprecio0 = Convert.ToDouble(row.Cells(2).Value) Else keyprecio0 = 0

                If Not IsDBNull(row.Cells(3).Value) Then keyprecio1 = Convert.ToDouble(row.Cells(3).Value) Else keyprecio1 = 0

                If Not IsDBNull(row.Cells(4).Value) Then keyprecio2 = Convert.ToDouble(row.Cells(4).Value) Else keyprecio2 = 0

                If Not IsDBNull(row.Cells(5).Value) Then keyprecio3 = Convert.ToDouble(row.Cells(5).Value) Else keyprecio3 = 0

                ' The tipo cell is read as a Double and then narrowed into the Integer keytipo, so
                ' a fractional value is rounded.
                If Not IsDBNull(row.Cells(6).Value) Then keytipo = Convert.ToDouble(row.Cells(6).Value) Else keytipo = 0

                keyfamilia = Convert.ToString(row.Cells(7).Value)

                keyfabricante = Convert.ToString(row.Cells(8).Value)

                ' In Visual Basic, comparing a String to Nothing with = treats Nothing as "". Rows
                ' with an empty code, such as the grid's new-row line, are skipped, but the
                ' progress bar still advances for them.
                If Not keycodigo = Nothing Then
                    ' COD_SUC gets innCod_Usu and FECHA gets today's date. Cell 7 goes to
                    ' FABRI_CASA and cell 8 goes to COD_PROV. Text values double their single
                    ' quotes so they stay inside the SQL literals, and every value, numbers
                    ' included, is sent as a quoted literal.
                    cn.Execute("INSERT INTO " & tabla & " (COD_SUC,FECHA,COD_ARTI,DES_ARTI,PVP_ARTI,PVP_ARTI1,PVP_ARTI2,PVP_ARTI3,TIPO_PRO,FABRI_CASA,COD_PROV) VALUES (" & _
                                                                                        "'" & Replace(innCod_Usu, "'", "''") & "'," & _
                                                                                        "'" & Today() & "'," & _
                                                                                        "'" & Replace(keycodigo, "'", "''") & "'," & _
                                                                                        "'" & Replace(keydescri, "'", "''") & "'," & _
                                                                                        "'" & keyprecio0 & "'," & _
                                                                                        "'" & keyprecio1 & "'," & _
                                                                                        "'" & keyprecio2 & "'," & _
                                                                                        "'" & keyprecio3 & "'," & _
                                                                                        "'" & keytipo & "'," & _
                                                                                        "'" & Replace(keyfamilia, "'", "''") & "'," & _
                                                                                        "'" & Replace(keyfabricante, "'", "''") & "')")
                End If
                ProgressBar1.Value += 1
            Next

            ' Reports success only when every grid row was stepped through. An insert error jumps
            ' to the Catch with the rows already written still in the table.
            If ProgressBar1.Value = Datalista.RowCount.ToString Then
                MsgBox("Se programó cambio de precio, para actualizar, ir a opción de visualizar programa", vbInformation)
                Panel4.Visible = False
                Panel5.Visible = False
            End If
        Catch ex As Exception
            ' Any insert failure ends the loop and is shown. Panel4 stays visible in that case.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btVerPrograma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerPrograma.Click
        'Primero borramos todos los datos en el combobox porque en teoria solo existe una configuracion a la vez
        cmbPrograma.Items.Clear()
        'Abrimos el panel
        Panel6.Visible = True
        ' The ten entries match tables tmpPreci1 to tmpPreci10 by their trailing number. Both
        ' cmbPrograma_SelectedIndexChanged and btMostrarPrograma_Click depend on this exact text.
        For i As Long = 1 To 10
            cmbPrograma.Items.Add("Cambio de precio - Programa" & i)
        Next i
        cmbPrograma.Text = "Cambio de precio - Programa1"
    End Sub

    Private Sub cmbPrograma_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPrograma.SelectedIndexChanged
        ' The default covers an existing but empty table. Each branch below also sets it when the
        ' open throws, for example when the table was never created.
        Label21.Text = "Fecha Creación: No Existe "
        If cmbPrograma.Text = "Cambio de precio - Programa1" Then
            Try
                rs.Open("SELECT *FROM tmpPreci1", cn)
                ' The date comes from FECHA of the first returned row, which btPrograma_Click set
                ' to the day the program was saved.
                If rs.EOF = False Then Label21.Text = "Fecha Creación: " & CDate(rs.Fields("FECHA").Value)
                rs.Close()
            Catch ex As Exception
                Label21.Text = "Fecha Creación: No Existe "
            End Try
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa2" Then
            Try
                rs.Open("SELECT *FROM tmpPreci2", cn)
                If rs.EOF = False Then Label21.Text = "Fecha Creación: " & CDate(rs.Fields("FECHA").Value)
                rs.Close()
            Catch ex As Exception
                Label21.Text = "Fecha Creación: No Existe "
            End Try
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa3" Then
            Try
                rs.Open("SELECT *FROM tmpPreci3", cn)
                If rs.EOF = False Then Label21.Text = "Fecha Creación: " & CDate(rs.Fields("FECHA").Value)
                rs.Close()
            Catch ex As Exception
                Label21.Text = "Fecha Creación: No Existe "
            End Try
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa4" Then
            Try
                rs.Open("SELECT *FROM tmpPreci4", cn)
                If rs.EOF = False Then Label21.Text = "Fecha Creación: " & CDate(rs.Fields("FECHA").Value)
                rs.Close()
            Catch ex As Exception
                Label21.Text = "Fecha Creación: No Existe "
            End Try
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa5" Then
            Try
                rs.Open("SELECT *FROM tmpPreci5", cn)
                If rs.EOF = False Then Label21.Text = "Fecha Creación: " & CDate(rs.Fields("FECHA").Value)
                rs.Close()
            Catch ex As Exception
                Label21.Text = "Fecha Creación: No Existe "
            End Try
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa6" Then
            Try
                rs.Open("SELECT *FROM tmpPreci6", cn)
                If rs.EOF = False Then Label21.Text = "Fecha Creación: " & CDate(rs.Fields("FECHA").Value)
                rs.Close()
            Catch ex As Exception
                Label21.Text = "Fecha Creación: No Existe "
            End Try
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa7" Then
            Try
                rs.Open("SELECT *FROM tmpPreci7", cn)
                If rs.EOF = False Then Label21.Text = "Fecha Creación: " & CDate(rs.Fields("FECHA").Value)
                rs.Close()
            Catch ex As Exception
                Label21.Text = "Fecha Creación: No Existe "
            End Try
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa8" Then
            Try
                rs.Open("SELECT *FROM tmpPreci8", cn)
                If rs.EOF = False Then Label21.Text = "Fecha Creación: " & CDate(rs.Fields("FECHA").Value)
                rs.Close()
            Catch ex As Exception
                Label21.Text = "Fecha Creación: No Existe "
            End Try
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa9" Then
            Try
                rs.Open("SELECT *FROM tmpPreci9", cn)
                If rs.EOF = False Then Label21.Text = "Fecha Creación: " & CDate(rs.Fields("FECHA").Value)
                rs.Close()
            Catch ex As Exception
                Label21.Text = "Fecha Creación: No Existe "
            End Try
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa10" Then
            Try
                rs.Open("SELECT *FROM tmpPreci10", cn)
                If rs.EOF = False Then Label21.Text = "Fecha Creación: " & CDate(rs.Fields("FECHA").Value)
                rs.Close()
            Catch ex As Exception
                Label21.Text = "Fecha Creación: No Existe "
            End Try
        End If
    End Sub

    Private Sub btMostrarPrograma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btMostrarPrograma.Click
        ' Dispatches by the exact entry text. Text that matches none of the ten entries calls
        ' nothing.
        If cmbPrograma.Text = "Cambio de precio - Programa1" Then
            Call MostrarPrg1()
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa2" Then
            Call MostrarPrg2()
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa3" Then
            Call MostrarPrg3()
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa4" Then
            Call MostrarPrg4()
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa5" Then
            Call MostrarPrg5()
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa6" Then
            Call MostrarPrg6()
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa7" Then
            Call MostrarPrg7()
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa8" Then
            Call MostrarPrg8()
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa9" Then
            Call MostrarPrg9()
        ElseIf cmbPrograma.Text = "Cambio de precio - Programa10" Then
            Call MostrarPrg10()
        End If
    End Sub

    Private Sub btRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRefresh.Click
        Call Limpiar()
    End Sub

End Class
