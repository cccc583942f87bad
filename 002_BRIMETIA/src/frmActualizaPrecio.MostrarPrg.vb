' Backs a bulk price-update form that shows articles with four sale prices (PVP_ARTI to PVP_ARTI3)
' in an editable grid and writes the edited prices back to PRODUCTO. Rows come either from
' PRODUCTO itself (Mostrar) or from one of the numbered tables tmpPreci7 to tmpPreci10
' (MostrarPrg7 to MostrarPrg10). In every case they are loaded through the OleDb connection
' CnOleDB into the shared DataView dv, which the grid Datalista is bound to. The text boxes and
' the combo narrow the rows by replacing dv.RowFilter. btActualizarInm_Click reads whatever rows
' the grid still holds and updates each article through the ADODB connection Cn. After a complete
' run it drops the loaded tmpPreci table and calls Limpiar.
Imports System.Data.OleDb

Partial Public Class frmActualizaPrecio
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binds the grid to tmpPreci7 when Label21 reports that the table exists, and drops the table
    ''' when Label21 says it does not. Label21 must already hold that table's creation text before
    ''' this is called.
    ''' </summary>
    Sub MostrarPrg7()
        Dim sql As String
        Dim da As OleDbDataAdapter
        Dim ds As DataSet

        ' The comparison is exact, including the trailing space, so any other Label21 text takes
        ' the loading branch.
        If Label21.Text = "Fecha Creación: No Existe " Then
            Try
                ' Dropping a table that is already gone raises an error, and the empty Catch
                ' discards it, so the "not found" path never shows a message.
                Cn.Execute("DROP TABLE tmpPreci7")
            Catch ex As Exception

            End Try
            lblPrograma.Visible = False
            Panel6.Visible = False
        Else
            Try
                lblPrograma.Visible = True
                ' lblPrograma being visible is what later tells btActualizarInm_Click that a
                ' tmpPreci table is loaded and must be dropped after the update.
                lblPrograma.Text = "Programa 7: " & Label21.Text
                sql = Nothing
                sql = "SELECT COD_ARTI, DES_ARTI, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, TIPO_PRO, FABRI_CASA, COD_PROV FROM tmpPreci7 ORDER BY COD_ARTI ASC"
                da = New OleDbDataAdapter(sql, CnOleDB)
                ds = New DataSet
                da.Fill(ds)

                ' Replacing the DataView's table keeps dv as the one object the filter handlers
                ' work on, so filters typed afterwards apply to this program's rows.
                dv.Table = ds.Tables(0)
                Datalista.DataSource = dv

                ' Column indexes follow the SELECT order: 0 code, 1 description, 2 to 5 the four
                ' prices, 6 to 8 TIPO_PRO, FABRI_CASA and COD_PROV.
                Datalista.Columns(0).Width = 100
                Datalista.Columns(2).Width = 150
                Datalista.Columns(3).Width = 150
                Datalista.Columns(4).Width = 150
                Datalista.Columns(5).Width = 150
                ' The hidden columns stay in the DataView because the combo and text-box filters
                ' test TIPO_PRO, FABRI_CASA and COD_PROV.
                Datalista.Columns(6).Visible = False
                Datalista.Columns(7).Visible = False
                Datalista.Columns(8).Visible = False

                Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

                ' N2 shows two decimals in the current culture, so a stored 12.5 is displayed as
                ' 12.50. Only the display changes, not the value written back.
                Datalista.Columns(2).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(3).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(4).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(5).DefaultCellStyle.Format = ("N2")

                ' The grid as a whole is editable; locking columns 0 and 1 keeps the code and
                ' description that identify each row from being changed.
                Datalista.ReadOnly = False

                Datalista.Columns(0).ReadOnly = True
                Datalista.Columns(1).ReadOnly = True
                Datalista.Columns(2).ReadOnly = False
                Datalista.Columns(3).ReadOnly = False
                Datalista.Columns(4).ReadOnly = False
                Panel6.Visible = False

            Catch ex As Exception
                ' Err.Description carries the message of the exception just caught, for example
                ' when tmpPreci7 exists in name only or the query fails.
                MessageBox.Show(Err.Description)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same steps as MostrarPrg7, applied to tmpPreci8 with the caption "Programa 8".
    ''' </summary>
    Sub MostrarPrg8()
        Dim sql As String
        Dim da As OleDbDataAdapter
        Dim ds As DataSet

        If Label21.Text = "Fecha Creación: No Existe " Then
            Try
                Cn.Execute("DROP TABLE tmpPreci8")
            Catch ex As Exception

            End Try
            lblPrograma.Visible = False
            Panel6.Visible = False
        Else
            Try
                lblPrograma.Visible = True
                lblPrograma.Text = "Programa 8: " & Label21.Text
                sql = Nothing
                sql = "SELECT COD_ARTI, DES_ARTI, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, TIPO_PRO, FABRI_CASA, COD_PROV FROM tmpPreci8 ORDER BY COD_ARTI ASC"
                da = New OleDbDataAdapter(sql, CnOleDB)
                ds = New DataSet
                da.Fill(ds)

                dv.Table = ds.Tables(0)
                Datalista.DataSource = dv

                Datalista.Columns(0).Width = 100
                Datalista.Columns(2).Width = 150
                Datalista.Columns(3).Width = 150
                Datalista.Columns(4).Width = 150
                Datalista.Columns(5).Width = 150
                Datalista.Columns(6).Visible = False
                Datalista.Columns(7).Visible = False
                Datalista.Columns(8).Visible = False

                Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

                Datalista.Columns(2).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(3).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(4).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(5).DefaultCellStyle.Format = ("N2")

                Datalista.ReadOnly = False

                Datalista.Columns(0).ReadOnly = True
                Datalista.Columns(1).ReadOnly = True
                Datalista.Columns(2).ReadOnly = False
                Datalista.Columns(3).ReadOnly = False
                Datalista.Columns(4).ReadOnly = False
                Panel6.Visible = False

            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same steps as MostrarPrg7, applied to tmpPreci9 with the caption "Programa 9".
    ''' </summary>
    Sub MostrarPrg9()
        Dim sql As String
        Dim da As OleDbDataAdapter
        Dim ds As DataSet

        If Label21.Text = "Fecha Creación: No Existe " Then
            Try
                Cn.Execute("DROP TABLE tmpPreci9")
            Catch ex As Exception

            End Try
            lblPrograma.Visible = False
            Panel6.Visible = False
        Else
            Try
                lblPrograma.Visible = True
                lblPrograma.Text = "Programa 9: " & Label21.Text
                sql = Nothing
                sql = "SELECT COD_ARTI, DES_ARTI, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, TIPO_PRO, FABRI_CASA, COD_PROV FROM tmpPreci9 ORDER BY COD_ARTI ASC"
                da = New OleDbDataAdapter(sql, CnOleDB)
                ds = New DataSet
                da.Fill(ds)

                dv.Table = ds.Tables(0)
                Datalista.DataSource = dv

                Datalista.Columns(0).Width = 100
                Datalista.Columns(2).Width = 150
                Datalista.Columns(3).Width = 150
                Datalista.Columns(4).Width = 150
                Datalista.Columns(5).Width = 150
                Datalista.Columns(6).Visible = False
                Datalista.Columns(7).Visible = False
                Datalista.Columns(8).Visible = False

                Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

                Datalista.Columns(2).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(3).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(4).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(5).DefaultCellStyle.Format = ("N2")

                Datalista.ReadOnly = False

                Datalista.Columns(0).ReadOnly = True
                Datalista.Columns(1).ReadOnly = True
                Datalista.Columns(2).ReadOnly = False
                Datalista.Columns(3).ReadOnly = False
                Datalista.Columns(4).ReadOnly = False
                Panel6.Visible = False

            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same steps as MostrarPrg7, applied to tmpPreci10 with the caption "Programa 10".
    ''' </summary>
    Sub MostrarPrg10()
        Dim sql As String
        Dim da As OleDbDataAdapter
        Dim ds As DataSet

        If Label21.Text = "Fecha Creación: No Existe " Then
            Try
                Cn.Execute("DROP TABLE tmpPreci10")
            Catch ex As Exception

            End Try
            lblPrograma.Visible = False
            Panel6.Visible = False
        Else
            Try
                lblPrograma.Visible = True
                lblPrograma.Text = "Programa 10: " & Label21.Text
                sql = Nothing
                sql = "SELECT COD_ARTI, DES_ARTI, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, TIPO_PRO, FABRI_CASA, COD_PROV FROM tmpPreci10 ORDER BY COD_ARTI ASC"
                da = New OleDbDataAdapter(sql, CnOleDB)
                ds = New DataSet
                da.Fill(ds)

                dv.Table = ds.Tables(0)
                Datalista.DataSource = dv

                Datalista.Columns(0).Width = 100
                Datalista.Columns(2).Width = 150
                Datalista.Columns(3).Width = 150
                Datalista.Columns(4).Width = 150
                Datalista.Columns(5).Width = 150
                Datalista.Columns(6).Visible = False
                Datalista.Columns(7).Visible = False
                Datalista.Columns(8).Visible = False

                Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

                Datalista.Columns(2).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(3).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(4).DefaultCellStyle.Format = ("N2")
                Datalista.Columns(5).DefaultCellStyle.Format = ("N2")

                Datalista.ReadOnly = False

                Datalista.Columns(0).ReadOnly = True
                Datalista.Columns(1).ReadOnly = True
                Datalista.Columns(2).ReadOnly = False
                Datalista.Columns(3).ReadOnly = False
                Datalista.Columns(4).ReadOnly = False
                Panel6.Visible = False

            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Escape closes the form. The handler receives keys that go to the form itself.
    ''' </summary>
    Private Sub frmActualizaPrecio_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Two connections are opened: the ADODB Cn is set up through ConectADO and used for lookups,
    ''' updates and drops, while CnOleDB feeds the DataAdapters. Limpiar runs only after CnOleDB is
    ''' open, so an open failure shows a message and skips it.
    ''' </summary>
    Private Sub frmActualizaPrecio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Try
            CnOleDB = New OleDbConnection
            ' Server, instance and login come from shared variables set elsewhere; the database
            ' name is fixed in the string.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"

            CnOleDB.Open()
            Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Loads every article from PRODUCTO into dv and formats the grid in the same way as the
    ''' MostrarPrg methods. Unlike those methods, it does not touch lblPrograma.
    ''' </summary>
    Sub Mostrar()
        Dim sql As String
        Dim da As OleDbDataAdapter
        Dim ds As DataSet

        Try
            sql = Nothing
            sql = "SELECT COD_ARTI, DES_ARTI, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, TIPO_PRO, FABRI_CASA, COD_PROV FROM PRODUCTO ORDER BY COD_ARTI ASC"
            da = New OleDbDataAdapter(sql, CnOleDB)
            ds = New DataSet
            da.Fill(ds)

            dv.Table = ds.Tables(0)
            Datalista.DataSource = dv
            ' Mono's grid throws on a value set in its new row and enters that row when a filter leaves no rows, which stops later filters and Limpiar; no new row is offered.
            Datalista.AllowUserToAddRows = False

            Datalista.Columns(0).Width = 100
            Datalista.Columns(2).Width = 150
            Datalista.Columns(3).Width = 150
            Datalista.Columns(4).Width = 150
            Datalista.Columns(5).Width = 150
            Datalista.Columns(6).Visible = False
            Datalista.Columns(7).Visible = False
            Datalista.Columns(8).Visible = False

            Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

            Datalista.Columns(2).DefaultCellStyle.Format = ("N2")
            Datalista.Columns(3).DefaultCellStyle.Format = ("N2")
            Datalista.Columns(4).DefaultCellStyle.Format = ("N2")
            Datalista.Columns(5).DefaultCellStyle.Format = ("N2")

            Datalista.ReadOnly = False

            Datalista.Columns(0).ReadOnly = True
            Datalista.Columns(1).ReadOnly = True
            Datalista.Columns(2).ReadOnly = False
            Datalista.Columns(3).ReadOnly = False
            Datalista.Columns(4).ReadOnly = False

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub

    Private Sub txtCodProv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodProv.KeyPress
        If e.KeyChar = Chr(13) Then
            ' FormAct is set to 31 on both paths, before either the lookup dialog or BusProv runs.
            FormAct = 31
            ' An empty code opens the supplier lookup dialog modally; any typed code goes straight
            ' to BusProv.
            If txtCodProv.Text = Nothing Then
                frmConsultaProveed.ShowDialog()
            Else : BusProv()
            End If
        End If
    End Sub

    Private Sub txtCodMarca_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodMarca.KeyPress
        If e.KeyChar = Chr(13) Then
            FormAct = 31
            ' Mirrors the supplier handler: an empty brand code opens the brand lookup dialog, and
            ' any other value calls BusMarca.
            If txtCodMarca.Text = Nothing Then
                frmConsMarcasInv.ShowDialog()
            Else : BusMarca()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fires on both checking and unchecking, so BusProv runs each time the selection moves onto or
    ''' off this button.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        BusProv()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        BusMarca()
    End Sub

    ''' <summary>
    ''' Turns the selected description into its TIPO_PRO code and filters the grid to rows with that
    ''' code.
    ''' </summary>
    Private Sub cmbAlmacen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAlmacen.SelectedIndexChanged
        ' Rxx refers to the shared recordset Rx rather than a new one, so Rx must be closed when
        ' this runs; the handler closes it again before returning.
        Dim Rxx As ADODB.Recordset = Rx
        Dim CodAlm As Integer
        ' Single quotes in the description are doubled so the text stays one SQL string literal.
        Rxx.Open("SELECT *FROM TIPOPRO WHERE DESCRIPCIO = '" & Replace(cmbAlmacen.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
        ' When no row matches, CodAlm keeps its default of 0 and the filter below looks for
        ' TIPO_PRO 0.
        If Rxx.EOF = False Then
            CodAlm = Rxx!TIPO_PRO.Value
        End If
        Rxx.Close()
        Rxx = Nothing
        ' LIKE with no wildcard acts as an exact text match on the converted code: CodAlm 3 gives
        ' LIKE '3', which keeps rows with TIPO_PRO 3 but not 13. This replaces any filter set by
        ' the text boxes.
        dv.RowFilter = "(Convert([TIPO_PRO], 'System.String') LIKE '" & CodAlm & "')"
    End Sub

    Private Sub txtCodArti_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodArti.TextChanged
        ' The typed text is run through EscaparFiltro and wrapped in % on both sides, so "12"
        ' keeps codes such as A120. Each text box overwrites RowFilter, so only the last filter
        ' edited is in force.
        dv.RowFilter = String.Format("COD_ARTI LIKE '%{0}%'", EscaparFiltro(txtCodArti.Text))
    End Sub

    Private Sub txtCodProv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodProv.TextChanged
        ' Substring match on the hidden COD_PROV column, built like the article-code filter. It
        ' runs on each keystroke, before the Enter handler above.
        dv.RowFilter = String.Format("COD_PROV LIKE '%{0}%'", EscaparFiltro(txtCodProv.Text))
    End Sub

    Private Sub txtCodMarca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodMarca.TextChanged
        ' Substring match on the hidden FABRI_CASA column. An empty box gives LIKE '%%', which
        ' keeps every row with a non-null value.
        dv.RowFilter = String.Format("FABRI_CASA LIKE '%{0}%'", EscaparFiltro(txtCodMarca.Text))
    End Sub

    ''' <summary>
    ''' Writes the four prices of every row the grid currently shows back to PRODUCTO. Because the
    ''' grid shows dv, rows hidden by the active filter are not updated.
    ''' </summary>
    Private Sub btActualizarInm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btActualizarInm.Click
        Dim TRow As DataGridViewRow
        Dim CodArti As String
        Dim Pvp1, Pvp2, Pvp3, Pvp4 As Double
        ' Moving focus off the current cell commits a pending edit before the loop reads the cell
        ' values.
        Datalista.Focus()
        Panel4.Visible = True
        ' DoEvents lets the progress panel paint before the long loop blocks the UI thread.
        System.Windows.Forms.Application.DoEvents()
        ProgressBar1.Value = 0
        ProgressBar1.Minimum = 0
        ' Maximum equals the number of rows about to be processed, so the bar reaches its end only
        ' after every row has been handled. For example, 40 visible rows give a Maximum of 40.
        ProgressBar1.Maximum = Datalista.RowCount.ToString

        Try
            Dim RsProd As ADODB.Recordset

            For Each TRow In Datalista.Rows
                CodArti = Convert.ToString(TRow.Cells(0).Value)

                ' A null price in the grid is written back as 0, not left as null in PRODUCTO.
                If IsDBNull(TRow.Cells(2).Value) = False Then
                    Pvp1 = Convert.ToDouble(TRow.Cells(2).Value)
                Else
                    Pvp1 = 0.0#
                End If

                If IsDBNull(TRow.Cells(3).Value) = False Then
                    Pvp2 = Convert.ToDouble(TRow.Cells(3).Value)
                Else
                    Pvp2 = 0.0#
                End If

                If IsDBNull(TRow.Cells(4).Value) = False Then
                    Pvp3 = Convert.ToDouble(TRow.Cells(4).Value)
                Else
                    Pvp3 = 0.0#
                End If

                If IsDBNull(TRow.Cells(5).Value) = False Then
                    Pvp4 = Convert.ToDouble(TRow.Cells(5).Value)
                Else
                    Pvp4 = 0.0#
                End If

                ' RsProd refers to the shared recordset Rs; it is opened and closed once per row
                ' so the next iteration can open it again.
                RsProd = Rs

                RsProd.Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & Replace(CodArti, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                ' The UPDATE runs only for codes that still exist in PRODUCTO, so rows from a
                ' tmpPreci table whose article is gone are skipped but still counted.
                If RsProd.EOF = False Then
                    Cn.Execute("UPDATE PRODUCTO SET PVP_ARTI = '" & Pvp1 & "', PVP_ARTI1 = '" & Pvp2 & "', PVP_ARTI2 = '" & Pvp3 & "', PVP_ARTI3 = '" & Pvp4 & "' WHERE COD_ARTI = '" & Replace(CodArti, "'", "''") & "'")
                End If
                RsProd.Close()
                RsProd = Nothing

                ' Each processed row, updated or skipped, advances the bar by one.
                ProgressBar1.Value += 1
            Next
            ' The counter matches the row count only when the loop finished without an exception;
            ' an exception jumps to the Catch, so the temporary table is kept and the form is not
            ' cleared.
            If ProgressBar1.Value = Datalista.RowCount.ToString Then
                MsgBox("Actualización finalizada", MsgBoxStyle.Information)
                ' A visible lblPrograma means one of the MostrarPrg methods loaded a tmpPreci
                ' table. The combo text then picks which table to drop, so it must still name the
                ' program that was loaded.
                If lblPrograma.Visible = True Then
                    If cmbPrograma.Text = "Cambio de precio - Programa1" Then
                        Cn.Execute("DROP TABLE tmpPreci1")
                    ElseIf cmbPrograma.Text = "Cambio de precio - Programa2" Then
                        Cn.Execute("DROP TABLE tmpPreci2")
                    ElseIf cmbPrograma.Text = "Cambio de precio - Programa3" Then
                        Cn.Execute("DROP TABLE tmpPreci3")
                    ElseIf cmbPrograma.Text = "Cambio de precio - Programa4" Then
                        Cn.Execute("DROP TABLE tmpPreci4")
                    ElseIf cmbPrograma.Text = "Cambio de precio - Programa5" Then
                        Cn.Execute("DROP TABLE tmpPreci5")
                    ElseIf cmbPrograma.Text = "Cambio de precio - Programa6" Then
                        Cn.Execute("DROP TABLE tmpPreci6")
                    ElseIf cmbPrograma.Text = "Cambio de precio - Programa7" Then
                        Cn.Execute("DROP TABLE tmpPreci7")
                    ElseIf cmbPrograma.Text = "Cambio de precio - Programa8" Then
                        Cn.Execute("DROP TABLE tmpPreci8")
                    ElseIf cmbPrograma.Text = "Cambio de precio - Programa9" Then
                        Cn.Execute("DROP TABLE tmpPreci9")
                    ElseIf cmbPrograma.Text = "Cambio de precio - Programa10" Then
                        Cn.Execute("DROP TABLE tmpPreci10")
                    End If
                End If
                ' Limpiar runs only after a complete update.
                Limpiar()
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
            ' A failure inside the loop can leave the shared Rs open. Closing it here lets the
            ' next update, or another user of Rs, open it again.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
        End Try
    End Sub
End Class
