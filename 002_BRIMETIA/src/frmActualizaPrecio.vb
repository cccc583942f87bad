' Manages a price-update screen. Limpiar resets the inputs, panels and grid, refills the warehouse
' combo from TIPOPRO and then calls Mostrar. BusProv and BusMarca look up a supplier name and a
' brand-and-line description by code. They use parameterized ADODB commands on the shared Cn
' connection and Rs recordset, closing Rs afterwards so the next caller can reopen it. The six
' MostrarPrg methods each either drop one temporary price table (tmpPreci1 to tmpPreci6) or load
' it through the OleDb connection into the shared DataView and bind it to the grid with price
' columns editable; the text in Label21 alone picks the branch.
Imports System.Data.OleDb

Partial Public Class frmActualizaPrecio
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label

    ''' <summary>
    ''' OleDb connection used only by the MostrarPrg data adapters; the lookups and the DROP TABLE
    ''' statements go through the ADODB Cn instead.
    ''' </summary>
    Private CnOleDB As OleDbConnection
    ''' <summary>
    ''' Single DataView shared by all six MostrarPrg methods. Each load replaces its Table, so the
    ''' grid shows only the most recently loaded temporary table, and grid edits land in that
    ''' table's in-memory copy.
    ''' </summary>
    Private dv As New DataView
#Region "LIMPIAR"
    ''' <summary>
    ''' Returns the form to its starting state and finishes by calling Mostrar. Any exception shows
    ''' a message and skips the remaining steps, including the combo refill and Mostrar.
    ''' </summary>
    Sub Limpiar()
        Try
            ' DataSource is cleared before Rows.Clear and Columns.Clear because a bound
            ' DataGridView does not allow clearing its rows directly; dropping the columns lets
            ' the next binding rebuild them from its own SELECT.
            Datalista.DataSource = Nothing
            Datalista.Rows.Clear()
            Datalista.Columns.Clear()
            cmbAlmacen.Items.Clear()
            txtCodProv.Text = Nothing
            txtProveedor.Text = Nothing
            txtMarca.Text = Nothing
            txtCodMarca.Text = Nothing
            txtCodArti.Text = Nothing
            Panel4.Visible = False
            Panel5.Visible = False
            Panel6.Visible = False
            Panel7.Visible = False
            lblPrograma.Visible = False

            ProgressBar1.Minimum = 0
            ProgressBar1.Value = 0
            ProgressBar1.Minimum = 0

            ' Rs is a shared recordset that must be closed before any other method opens it; the
            ' Finally below closes it even if reading a row fails.
            With Rs
                ' Rows arrive sorted by TIPO_PRO, so the combo lists the descriptions in that
                ' order.
                .Open("SELECT *FROM TIPOPRO ORDER BY TIPO_PRO ASC", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Try
                    Do While Not .EOF
                        ' Rows with a null DESCRIPCIO are skipped instead of adding an empty
                        ' entry.
                        If Not IsDBNull(.Fields("DESCRIPCIO").Value) Then cmbAlmacen.Items.Add(.Fields("DESCRIPCIO").Value)
                        ' A row whose TIPO_PRO equals 1 sets the combo's initial text. If several
                        ' rows had 1, the last one read would win; if none does, the text is not
                        ' set here.
                        If Not IsDBNull(.Fields("TIPO_PRO").Value) AndAlso Not IsDBNull(.Fields("DESCRIPCIO").Value) Then If .Fields("TIPO_PRO").Value = 1 Then cmbAlmacen.Text = .Fields("DESCRIPCIO").Value
                        .MoveNext()
                    Loop
                Finally
                    .Close()
                End Try
            End With

            ' Reached only after the reset and the combo refill succeed; an error above jumps to
            ' the Catch and Mostrar is not called.
            Mostrar()
        Catch ex As Exception
            ' Err.Description carries the caught exception's message, since catching an exception
            ' in Visual Basic also fills the Err object.
            MessageBox.Show(Err.Description)
        End Try
    End Sub
#End Region

#Region "BUSCAR PROVEEDOR"
    ''' <summary>
    ''' Puts the supplier name for the code typed in txtCodProv into txtProveedor, after
    ''' left-padding a code of one to five characters with zeros to exactly five.
    ''' </summary>
    Sub BusProv()
        If Len(txtCodProv.Text) = 5 Then txtCodProv.Text = txtCodProv.Text
        ' Each padding line checks the current length, so at most one of them changes the text.
        ' For example, "42" has length 2, gets "000" prepended and becomes "00042", and the later
        ' checks then see length 5 and do nothing. Empty codes and codes longer than five are sent
        ' unchanged.
        If Len(txtCodProv.Text) = 4 Then txtCodProv.Text = "0" + txtCodProv.Text
        If Len(txtCodProv.Text) = 3 Then txtCodProv.Text = "00" + txtCodProv.Text
        If Len(txtCodProv.Text) = 2 Then txtCodProv.Text = "000" + txtCodProv.Text
        If Len(txtCodProv.Text) = 1 Then txtCodProv.Text = "0000" + txtCodProv.Text

        Try
            Dim cmd As New ADODB.Command
            cmd.ActiveConnection = Cn
            cmd.CommandText = "SELECT *FROM PROVEEDO WHERE COD_PROV = ?"
            ' The parameter size is the code's length but never below 1, so an empty text box
            ' still gives a positive size; with "00042" the size is 5.
            cmd.Parameters.Append(cmd.CreateParameter("COD_PROV", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(Len(txtCodProv.Text), 1), txtCodProv.Text))
            With Rs
                .Open(cmd, , ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                ' Only the first matching row is read. When no row matches, a message is shown and
                ' txtProveedor keeps whatever it held before.
                If Not .EOF Then
                    If Not IsDBNull(.Fields("NOM_PROV").Value) Then txtProveedor.Text = .Fields("NOM_PROV").Value
                ElseIf .EOF Then
                    MsgBox("No existe proveedor", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                End If
                ' Closing here frees the shared Rs for the next lookup or for Limpiar.
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
#End Region

#Region "BUSCAR MARCA Y LINEA"
    ''' <summary>
    ''' Puts the description for the brand-and-line code typed in txtCodMarca into txtMarca. Unlike
    ''' BusProv, the code is not padded, so it is matched exactly as typed.
    ''' </summary>
    Sub BusMarca()
        Try
            Dim cmd As New ADODB.Command
            cmd.ActiveConnection = Cn
            ' The lookup is limited to rows whose COD_USO is '06'; only COD_DEFI comes from the
            ' user, passed as a parameter rather than joined into the SQL text.
            cmd.CommandText = "SELECT *FROM NOM_CATE WHERE COD_USO = '06' AND  COD_DEFI = ?"
            cmd.Parameters.Append(cmd.CreateParameter("COD_DEFI", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(Len(txtCodMarca.Text), 1), txtCodMarca.Text))
            With Rs
                .Open(cmd, , ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                ' A null description leaves txtMarca unchanged even though the code exists; a
                ' missing code shows a message and also leaves it unchanged.
                If Not .EOF Then
                    If Not IsDBNull(.Fields("DESCRIPCIO").Value) Then txtMarca.Text = .Fields("DESCRIPCIO").Value
                ElseIf .EOF Then
                    MsgBox("No existe marca y linea", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
#End Region

#Region "PRUBA PROGRAMA 1"
    ''' <summary>
    ''' Shows program 1's saved prices or removes its table, depending on Label21. The exact text,
    ''' trailing space included, marks that no creation date exists: tmpPreci1 is then dropped and
    ''' the program label and Panel6 are hidden. Any other text loads the table into the grid for
    ''' editing.
    ''' </summary>
    Sub MostrarPrg1()
        If Label21.Text = "Fecha Creación: No Existe " Then
            ' Errors from DROP TABLE are swallowed, so the call does no harm when tmpPreci1 is
            ' already gone.
            Try 'borra tabla
                Cn.Execute("DROP TABLE tmpPreci1")
            Catch ex As Exception
            End Try
            lblPrograma.Visible = False
            Panel6.Visible = False

        Else
            Try
                lblPrograma.Visible = True
                ' The label shows the program number followed by Label21's creation-date text.
                lblPrograma.Text = "Programa 1: " & Label21.Text

                Dim selectStr As String = Nothing
                selectStr = "SELECT COD_ARTI, DES_ARTI, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, TIPO_PRO, FABRI_CASA, COD_PROV FROM tmpPreci1 ORDER BY COD_ARTI ASC"

                ' The data comes through an OleDb adapter on CnOleDB; Fill opens and closes that
                ' connection itself when it is closed.
                Dim da As New System.Data.OleDb.OleDbDataAdapter(selectStr, CnOleDB)
                Dim ds As New DataSet()

                da.Fill(ds)

                ' Tables(0) is the single table this Fill creates; assigning it to the shared dv
                ' replaces whatever another program loaded before.
                dv.Table = ds.Tables(0)

                Datalista.DataSource = dv

                ' Column indexes follow the SELECT list: 0 is COD_ARTI, 1 is DES_ARTI, 2 to 5 are
                ' the four PVP prices, and 6 to 8 (TIPO_PRO, FABRI_CASA, COD_PROV) stay in the
                ' data but are hidden. Reordering the SELECT would shift every setting below.
                Me.Datalista.Columns(0).Width = 100
                Me.Datalista.Columns(2).Width = 150
                Me.Datalista.Columns(3).Width = 150
                Me.Datalista.Columns(4).Width = 150
                Me.Datalista.Columns(5).Width = 150
                Me.Datalista.Columns(6).Visible = False
                Me.Datalista.Columns(7).Visible = False
                Me.Datalista.Columns(8).Visible = False

                ' The description column takes whatever width is left after the fixed 100 and 150
                ' pixel columns.
                Me.Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                Me.Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

                ' N2 shows two decimals with group separators, so 1234.5 displays as 1,234.50
                ' under an English culture; the stored value is not rounded.
                Me.Datalista.Columns(2).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(3).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(4).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(5).DefaultCellStyle.Format = "N2"

                ' The grid is made editable first and then the code and description columns are
                ' locked, leaving the prices at indexes 2 to 4 editable; index 5 gets no
                ' column-level setting here.
                Me.Datalista.ReadOnly = False
                Me.Datalista.Columns(0).ReadOnly = True
                Me.Datalista.Columns(1).ReadOnly = True
                Me.Datalista.Columns(2).ReadOnly = False
                Me.Datalista.Columns(3).ReadOnly = False
                Me.Datalista.Columns(4).ReadOnly = False

                ' Panel6 ends hidden on both branches: after a successful load here and after the
                ' drop above.
                Panel6.Visible = False
            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        End If
    End Sub
#End Region

#Region "PRUBA PROGRAMA 2"
    ''' <summary>
    ''' Same flow as MostrarPrg1 but for program 2. It drops tmpPreci2 when Label21 reports no
    ''' creation date and otherwise loads tmpPreci2 into the shared DataView.
    ''' </summary>
    Sub MostrarPrg2()
        If Label21.Text = "Fecha Creación: No Existe " Then
            Try 'borra tabla
                ' Any failure of the drop is ignored, including a missing table.
                Cn.Execute("DROP TABLE tmpPreci2")
            Catch ex As Exception
            End Try
            lblPrograma.Visible = False
            Panel6.Visible = False

        Else
            Try
                lblPrograma.Visible = True
                lblPrograma.Text = "Programa 2: " & Label21.Text

                Dim selectStr As String = Nothing
                selectStr = "SELECT COD_ARTI, DES_ARTI, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, TIPO_PRO, FABRI_CASA, COD_PROV FROM tmpPreci2 ORDER BY COD_ARTI ASC"

                ' Reads through CnOleDB, like the other MostrarPrg methods.
                Dim da As New System.Data.OleDb.OleDbDataAdapter(selectStr, CnOleDB)
                Dim ds As New DataSet()

                da.Fill(ds)

                ' Replaces the table behind dv, so rows of a previously shown program disappear
                ' from the grid.
                dv.Table = ds.Tables(0)

                Datalista.DataSource = dv

                ' Indexes match the column order of the SELECT above; the last three columns stay
                ' hidden.
                Me.Datalista.Columns(0).Width = 100
                Me.Datalista.Columns(2).Width = 150
                Me.Datalista.Columns(3).Width = 150
                Me.Datalista.Columns(4).Width = 150
                Me.Datalista.Columns(5).Width = 150
                Me.Datalista.Columns(6).Visible = False
                Me.Datalista.Columns(7).Visible = False
                Me.Datalista.Columns(8).Visible = False

                Me.Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                Me.Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

                Me.Datalista.Columns(2).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(3).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(4).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(5).DefaultCellStyle.Format = "N2"

                ' Only the price columns 2 to 4 are explicitly left editable; code and description
                ' stay locked.
                Me.Datalista.ReadOnly = False
                Me.Datalista.Columns(0).ReadOnly = True
                Me.Datalista.Columns(1).ReadOnly = True
                Me.Datalista.Columns(2).ReadOnly = False
                Me.Datalista.Columns(3).ReadOnly = False
                Me.Datalista.Columns(4).ReadOnly = False

                Panel6.Visible = False
            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        End If
    End Sub
#End Region

#Region "PRUBA PROGRAMA 3"
    ''' <summary>
    ''' Program 3 version of the same load-or-drop flow, acting on tmpPreci3.
    ''' </summary>
    Sub MostrarPrg3()
        If Label21.Text = "Fecha Creación: No Existe " Then
            Try 'borra tabla
                Cn.Execute("DROP TABLE tmpPreci3")
            Catch ex As Exception
            End Try
            lblPrograma.Visible = False
            Panel6.Visible = False

        Else
            Try
                lblPrograma.Visible = True
                lblPrograma.Text = "Programa 3: " & Label21.Text

                Dim selectStr As String = Nothing
                selectStr = "SELECT COD_ARTI, DES_ARTI, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, TIPO_PRO, FABRI_CASA, COD_PROV FROM tmpPreci3 ORDER BY COD_ARTI ASC"

                Dim da As New System.Data.OleDb.OleDbDataAdapter(selectStr, CnOleDB)
                Dim ds As New DataSet()

                ' If Fill fails, for instance because tmpPreci3 does not exist while Label21 still
                ' shows a date, the Catch shows the message. The grid keeps its previous binding,
                ' although lblPrograma already names program 3.
                da.Fill(ds)

                dv.Table = ds.Tables(0)

                Datalista.DataSource = dv

                Me.Datalista.Columns(0).Width = 100
                Me.Datalista.Columns(2).Width = 150
                Me.Datalista.Columns(3).Width = 150
                Me.Datalista.Columns(4).Width = 150
                Me.Datalista.Columns(5).Width = 150
                Me.Datalista.Columns(6).Visible = False
                Me.Datalista.Columns(7).Visible = False
                Me.Datalista.Columns(8).Visible = False

                Me.Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                Me.Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

                Me.Datalista.Columns(2).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(3).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(4).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(5).DefaultCellStyle.Format = "N2"

                Me.Datalista.ReadOnly = False
                Me.Datalista.Columns(0).ReadOnly = True
                Me.Datalista.Columns(1).ReadOnly = True
                Me.Datalista.Columns(2).ReadOnly = False
                Me.Datalista.Columns(3).ReadOnly = False
                Me.Datalista.Columns(4).ReadOnly = False

                Panel6.Visible = False
            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        End If
    End Sub
#End Region

#Region "PRUBA PROGRAMA 4"
    ''' <summary>
    ''' Program 4 version, acting on tmpPreci4. The comparison with Label21 must match character for
    ''' character, trailing space included, or the load branch runs instead of the drop.
    ''' </summary>
    Sub MostrarPrg4()
        If Label21.Text = "Fecha Creación: No Existe " Then
            Try 'borra tabla
                Cn.Execute("DROP TABLE tmpPreci4")
            Catch ex As Exception
            End Try
            lblPrograma.Visible = False
            Panel6.Visible = False

        Else
            Try
                lblPrograma.Visible = True
                lblPrograma.Text = "Programa 4: " & Label21.Text

                Dim selectStr As String = Nothing
                selectStr = "SELECT COD_ARTI, DES_ARTI, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, TIPO_PRO, FABRI_CASA, COD_PROV FROM tmpPreci4 ORDER BY COD_ARTI ASC"

                Dim da As New System.Data.OleDb.OleDbDataAdapter(selectStr, CnOleDB)
                Dim ds As New DataSet()

                da.Fill(ds)

                ' As in the other programs, this swaps the table under the DataView that the grid
                ' is bound to.
                dv.Table = ds.Tables(0)

                Datalista.DataSource = dv

                Me.Datalista.Columns(0).Width = 100
                Me.Datalista.Columns(2).Width = 150
                Me.Datalista.Columns(3).Width = 150
                Me.Datalista.Columns(4).Width = 150
                Me.Datalista.Columns(5).Width = 150
                Me.Datalista.Columns(6).Visible = False
                Me.Datalista.Columns(7).Visible = False
                Me.Datalista.Columns(8).Visible = False

                Me.Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                Me.Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

                Me.Datalista.Columns(2).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(3).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(4).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(5).DefaultCellStyle.Format = "N2"

                Me.Datalista.ReadOnly = False
                Me.Datalista.Columns(0).ReadOnly = True
                Me.Datalista.Columns(1).ReadOnly = True
                Me.Datalista.Columns(2).ReadOnly = False
                Me.Datalista.Columns(3).ReadOnly = False
                Me.Datalista.Columns(4).ReadOnly = False

                Panel6.Visible = False
            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        End If
    End Sub
#End Region

#Region "PRUBA PROGRAMA 5"
    ''' <summary>
    ''' Program 5 version, acting on tmpPreci5, with the same column layout and editing rules.
    ''' </summary>
    Sub MostrarPrg5()
        If Label21.Text = "Fecha Creación: No Existe " Then
            Try 'borra tabla
                ' A failed drop is silently ignored so the label and panel are still hidden below.
                Cn.Execute("DROP TABLE tmpPreci5")
            Catch ex As Exception
            End Try
            lblPrograma.Visible = False
            Panel6.Visible = False

        Else
            Try
                lblPrograma.Visible = True
                lblPrograma.Text = "Programa 5: " & Label21.Text

                Dim selectStr As String = Nothing
                selectStr = "SELECT COD_ARTI, DES_ARTI, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, TIPO_PRO, FABRI_CASA, COD_PROV FROM tmpPreci5 ORDER BY COD_ARTI ASC"

                Dim da As New System.Data.OleDb.OleDbDataAdapter(selectStr, CnOleDB)
                Dim ds As New DataSet()

                ' The adapter reads all rows of tmpPreci5 at once, ordered by article code.
                da.Fill(ds)

                dv.Table = ds.Tables(0)

                Datalista.DataSource = dv

                Me.Datalista.Columns(0).Width = 100
                Me.Datalista.Columns(2).Width = 150
                Me.Datalista.Columns(3).Width = 150
                Me.Datalista.Columns(4).Width = 150
                Me.Datalista.Columns(5).Width = 150
                Me.Datalista.Columns(6).Visible = False
                Me.Datalista.Columns(7).Visible = False
                Me.Datalista.Columns(8).Visible = False

                Me.Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                Me.Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

                Me.Datalista.Columns(2).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(3).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(4).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(5).DefaultCellStyle.Format = "N2"

                Me.Datalista.ReadOnly = False
                Me.Datalista.Columns(0).ReadOnly = True
                Me.Datalista.Columns(1).ReadOnly = True
                Me.Datalista.Columns(2).ReadOnly = False
                Me.Datalista.Columns(3).ReadOnly = False
                Me.Datalista.Columns(4).ReadOnly = False

                Panel6.Visible = False
            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        End If
    End Sub
#End Region

#Region "PRUBA PROGRAMA 6"
    ''' <summary>
    ''' Program 6 version, acting on tmpPreci6, with the same column layout and editing rules.
    ''' </summary>
    Sub MostrarPrg6()
        If Label21.Text = "Fecha Creación: No Existe " Then
            Try 'borra tabla
                ' Errors are swallowed here as in the other programs, so a missing tmpPreci6
                ' raises no message.
                Cn.Execute("DROP TABLE tmpPreci6")
            Catch ex As Exception
            End Try
            lblPrograma.Visible = False
            Panel6.Visible = False

        Else
            Try
                lblPrograma.Visible = True
                lblPrograma.Text = "Programa 6: " & Label21.Text

                Dim selectStr As String = Nothing
                selectStr = "SELECT COD_ARTI, DES_ARTI, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, TIPO_PRO, FABRI_CASA, COD_PROV FROM tmpPreci6 ORDER BY COD_ARTI ASC"

                Dim da As New System.Data.OleDb.OleDbDataAdapter(selectStr, CnOleDB)
                Dim ds As New DataSet()

                da.Fill(ds)

                dv.Table = ds.Tables(0)

                Datalista.DataSource = dv

                Me.Datalista.Columns(0).Width = 100
                Me.Datalista.Columns(2).Width = 150
                Me.Datalista.Columns(3).Width = 150
                Me.Datalista.Columns(4).Width = 150
                Me.Datalista.Columns(5).Width = 150
                Me.Datalista.Columns(6).Visible = False
                Me.Datalista.Columns(7).Visible = False
                Me.Datalista.Columns(8).Visible = False

                Me.Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                Me.Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Me.Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

                Me.Datalista.Columns(2).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(3).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(4).DefaultCellStyle.Format = "N2"
                Me.Datalista.Columns(5).DefaultCellStyle.Format = "N2"

                Me.Datalista.ReadOnly = False
                Me.Datalista.Columns(0).ReadOnly = True
                Me.Datalista.Columns(1).ReadOnly = True
                Me.Datalista.Columns(2).ReadOnly = False
                Me.Datalista.Columns(3).ReadOnly = False
                Me.Datalista.Columns(4).ReadOnly = False

                ' Hiding Panel6 is the last step, reached only when every column setting above
                ' succeeded.
                Panel6.Visible = False
            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        End If
    End Sub
#End Region

End Class
