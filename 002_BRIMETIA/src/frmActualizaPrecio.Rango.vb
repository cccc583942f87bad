' Handles the price-update form's saved-program deletion and its product range lookup, which fills
' the Datalista grid with products whose code lies between two typed bounds. The range flow starts
' when btRango shows Panel7 and focuses the start box, and key presses in both bound boxes pass
' through func.enter. Button4 rebuilds the grid's columns, runs a parameterized query on the
' shared ConexionesBD.Cn connection, reads it through the shared ConexionesBD.Rs recordset, then
' sets editing and display rules and hides the panel. Button3 hides the panel without loading
' anything.
Imports ADODB
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Partial Public Class frmActualizaPrecio
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the chosen combo text to one of ten tables, tmpPreci1 to tmpPreci10, and drops that
    ''' table on the shared connection.
    ''' </summary>
    Private Sub btEliminarPrograma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEliminarPrograma.Click

        Try

            ' The match is on the exact display text, so renaming a combo entry means changing the
            ' matching literal here too.
            If cmbPrograma.Text = "Cambio de precio - Programa1" Then

                ConexionesBD.Cn.Execute("DROP TABLE tmpPreci1")

            ElseIf cmbPrograma.Text = "Cambio de precio - Programa2" Then

                ConexionesBD.Cn.Execute("DROP TABLE tmpPreci2")

            ElseIf cmbPrograma.Text = "Cambio de precio - Programa3" Then

                ConexionesBD.Cn.Execute("DROP TABLE tmpPreci3")

            ElseIf cmbPrograma.Text = "Cambio de precio - Programa4" Then

                ConexionesBD.Cn.Execute("DROP TABLE tmpPreci4")

            ElseIf cmbPrograma.Text = "Cambio de precio - Programa5" Then

                ConexionesBD.Cn.Execute("DROP TABLE tmpPreci5")

            ElseIf cmbPrograma.Text = "Cambio de precio - Programa6" Then

                ConexionesBD.Cn.Execute("DROP TABLE tmpPreci6")

            ElseIf cmbPrograma.Text = "Cambio de precio - Programa7" Then

                ConexionesBD.Cn.Execute("DROP TABLE tmpPreci7")

            ElseIf cmbPrograma.Text = "Cambio de precio - Programa8" Then

                ConexionesBD.Cn.Execute("DROP TABLE tmpPreci8")

            ElseIf cmbPrograma.Text = "Cambio de precio - Programa9" Then

                ConexionesBD.Cn.Execute("DROP TABLE tmpPreci9")

            ElseIf cmbPrograma.Text = "Cambio de precio - Programa10" Then

                ConexionesBD.Cn.Execute("DROP TABLE tmpPreci10")

            End If

            ' Reached only when no Execute threw, so the label reset shows that the selected
            ' program no longer has a table.
            MsgBox("Programa eliminado satisfactoriamente", MsgBoxStyle.Information)
            Label21.Text = "Fecha Creación: No Existe "

        Catch ex As Exception

            ' Any exception from the drop lands here, so Label21 keeps its previous creation date.
            MsgBox("No existe programa", MsgBoxStyle.Information)

        End Try

    End Sub

    ''' <summary>
    ''' Opens the range panel and puts the cursor in the start box so the user can type the first
    ''' code at once.
    ''' </summary>
    Private Sub btRango_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRango.Click

        Panel7.Visible = True
        txtdesde.Focus()

    End Sub

    ''' <summary>
    ''' Closes the range panel and leaves the grid as it was.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Panel7.Visible = False

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from nothing, then fills it with every PRODUCTO row whose COD_ARTI lies
    ''' between the two typed bounds, both ends included.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Try

            ' The grid is unbound before clearing, because rows cannot be cleared by code while a
            ' data source is set; after this the columns added below are its only layout.
            Datalista.DataSource = Nothing
            ' Clear the existing rows.
            Datalista.Rows.Clear()
            ' Clear the existing columns.
            Datalista.Columns.Clear()
            ' These statements are required to add a new column
            ' because the grid is not bound to a data source.


            Dim currentRow As DataGridViewCell = Datalista.CurrentCell
            ' Takes the index returned by Rows.Add for each record read.
            Dim rowIndex As Integer = Nothing


            'Datos'
            Dim DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Dim DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()

            Dim DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()

            ' These six columns are plain text-box columns, like the first three.
            Dim DataGridViewComboBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Dim DataGridViewComboBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Dim DataGridViewComboBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()

            Dim DataGridViewComboBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Dim DataGridViewComboBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Dim DataGridViewComboBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()


            ' Each column name matches a PRODUCTO field, and the order of the Columns.Add calls
            ' below fixes the cell indexes 0 to 8 used in the loop.
            DataGridViewTextBoxColumn1.Name = "COD_ARTI"
            DataGridViewTextBoxColumn2.Name = "DES_ARTI"


            DataGridViewTextBoxColumn3.Name = "PVP_ARTI"
            DataGridViewComboBoxColumn1.Name = "PVP_ARTI1"

            DataGridViewComboBoxColumn2.Name = "PVP_ARTI2"
            DataGridViewComboBoxColumn3.Name = "PVP_ARTI3"


            DataGridViewComboBoxColumn4.Name = "TIPO_PRO"
            DataGridViewComboBoxColumn5.Name = "FABRI_CASA"
            DataGridViewComboBoxColumn6.Name = "COD_PROV"


            Datalista.Columns.Add(DataGridViewTextBoxColumn1)
            Datalista.Columns.Add(DataGridViewTextBoxColumn2)

            Datalista.Columns.Add(DataGridViewTextBoxColumn3)

            Datalista.Columns.Add(DataGridViewComboBoxColumn1)
            Datalista.Columns.Add(DataGridViewComboBoxColumn2)
            Datalista.Columns.Add(DataGridViewComboBoxColumn3)

            Datalista.Columns.Add(DataGridViewComboBoxColumn4)
            Datalista.Columns.Add(DataGridViewComboBoxColumn5)
            Datalista.Columns.Add(DataGridViewComboBoxColumn6)


            Dim cmdRango As New ADODB.Command
            cmdRango.ActiveConnection = ConexionesBD.Cn
            ' The two placeholders are filled in order by the parameters appended next, so user
            ' text never becomes part of the SQL string.
            cmdRango.CommandText = "SELECT *FROM PRODUCTO WHERE COD_ARTI >= ? AND COD_ARTI <= ?"
            ' The parameter size is the text length with a floor of 1, since a variable-length
            ' parameter needs a positive size: an empty box gives size 1, and "A150" gives size 4.
            cmdRango.Parameters.Append(cmdRango.CreateParameter("desde", DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, Math.Max(1, txtdesde.Text.Length), txtdesde.Text))
            cmdRango.Parameters.Append(cmdRango.CreateParameter("hasta", DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, Math.Max(1, txthasta.Text.Length), txthasta.Text))

            ' Opening the shared recordset throws if it is already open, and that exception goes
            ' to the Catch below.
            With ConexionesBD.Rs
                .Open(cmdRango)

                While Not .EOF
                    ' Adds one empty row and returns its index, so each record fills a new last
                    ' row.
                    rowIndex = Datalista.Rows.Add(1)

                    'Lista de productos'

                    Dim val1 = .Fields("COD_ARTI").Value
                    ' A DBNull field is written as Nothing so the cell shows empty. The same
                    ' pattern repeats for each of the nine fields.
                    If Not IsDBNull(val1) Then
                        Datalista.Rows(rowIndex).Cells(0).Value = .Fields("COD_ARTI").Value
                    Else
                        Datalista.Rows(rowIndex).Cells(0).Value = Nothing
                    End If

                    Dim val2 = .Fields("DES_ARTI").Value
                    If Not IsDBNull(val2) Then
                        Datalista.Rows(rowIndex).Cells(1).Value = .Fields("DES_ARTI").Value
                    Else
                        Datalista.Rows(rowIndex).Cells(1).Value = Nothing
                    End If

                    Dim val3 = .Fields("PVP_ARTI").Value
                    If Not IsDBNull(val3) Then
                        Datalista.Rows(rowIndex).Cells(2).Value = .Fields("PVP_ARTI").Value
                    Else
                        Datalista.Rows(rowIndex).Cells(2).Value = Nothing
                    End If

                    Dim val4 = .Fields("PVP_ARTI1").Value
                    If Not IsDBNull(val4) Then
                        Datalista.Rows(rowIndex).Cells(3).Value = .Fields("PVP_ARTI1").Value
                    Else
                        Datalista.Rows(rowIndex).Cells(3).Value = Nothing
                    End If

                    Dim val5 = .Fields("PVP_ARTI2").Value
                    If Not IsDBNull(val5) Then
                        Datalista.Rows(rowIndex).Cells(4).Value = .Fields("PVP_ARTI2").Value
                    Else
                        Datalista.Rows(rowIndex).Cells(4).Value = Nothing
                    End If

                    Dim val6 = .Fields("PVP_ARTI3").Value
                    If Not IsDBNull(val6) Then
                        Datalista.Rows(rowIndex).Cells(5).Value = .Fields("PVP_ARTI3").Value
                    Else
                        Datalista.Rows(rowIndex).Cells(5).Value = Nothing
                    End If

                    Dim val7 = .Fields("TIPO_PRO").Value
                    If Not IsDBNull(val7) Then
                        Datalista.Rows(rowIndex).Cells(6).Value = .Fields("TIPO_PRO").Value
                    Else
                        Datalista.Rows(rowIndex).Cells(6).Value = Nothing
                    End If

                    Dim val8 = .Fields("FABRI_CASA").Value
                    If Not IsDBNull(val8) Then
                        Datalista.Rows(rowIndex).Cells(7).Value = .Fields("FABRI_CASA").Value
                    Else
                        Datalista.Rows(rowIndex).Cells(7).Value = Nothing
                    End If

                    Dim val9 = .Fields("COD_PROV").Value
                    If Not IsDBNull(val9) Then
                        Datalista.Rows(rowIndex).Cells(8).Value = .Fields("COD_PROV").Value
                    Else
                        Datalista.Rows(rowIndex).Cells(8).Value = Nothing
                    End If

                    ' Moves to the next record; without it the loop would never reach EOF.
                    .MoveNext()
                End While
                ' Closes the shared recordset so other code can open it again.
                .Close()
            End With

            ' The grid is made editable as a whole, then code and description are locked, so only
            ' the price and hidden columns can be edited.
            Datalista.ReadOnly = False
            Datalista.Columns(0).ReadOnly = True
            Datalista.Columns(1).ReadOnly = True
            Datalista.Columns(2).ReadOnly = False
            Datalista.Columns(3).ReadOnly = False
            Datalista.Columns(4).ReadOnly = False

            ' Type, maker and supplier stay in the row data but are hidden from view.
            Datalista.Columns(6).Visible = False
            Datalista.Columns(7).Visible = False
            Datalista.Columns(8).Visible = False

            ' The description column takes whatever width the other columns leave.
            Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            ' The four price columns are right-aligned so their digits line up.
            Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

        Catch ex As Exception
            ' Err.Description holds the message of the exception just caught.
            MessageBox.Show(Err.Description)
        End Try

        ' Runs after both success and error, so the panel always closes and focus returns to the
        ' grid.
        Panel7.Visible = False
        Datalista.Focus()

    End Sub

    ''' <summary>
    ''' Each key press in the start box is handed to func.enter.
    ''' </summary>
    Private Sub txtdesde_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdesde.KeyPress

        Call func.enter(e)

    End Sub

    ''' <summary>
    ''' The end box gets the same key handling as the start box.
    ''' </summary>
    Private Sub txthasta_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txthasta.KeyPress

        Call func.enter(e)

    End Sub

End Class
