' Shows the DEPOSITOS stock rows in an editable grid, filters them by depot or by a code or
' description search, and saves edited locations. Load opens the OleDb connection and calls
' Limpiar, which refills the depot list and then calls Mostrar to load the grid through the shared
' DataView dv. The filter handlers only assign dv.RowFilter, so each filter replaces the previous
' one instead of combining with it. Button1 saves column 5 of each shown row into DEPOSITOS.MODELO
' through Cn, then reloads with Limpiar.
Imports System.Data.OleDb

Public Class frmDepositoInv
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Mostrar sets its table and the filter handlers set its RowFilter; the grid is bound to it.
    ''' </summary>
    Dim dv As New DataView
    Public Sub Limpiar()
        Try
            Me.cmbAlmacen.Items.Clear()
            Me.ProgressBar1.Visible = False
            Me.ComboBox1.Text = "Descripción de producto"
            With Rs
                ' Category rows with COD_USO '08' supply the depot names, and rows with a null
                ' description are skipped.
                .Open("SELECT *FROM NOM_CATE WHERE COD_USO = '08'", Cn)
                While Not .EOF
                    If Not IsDBNull(.Fields("DESCRIPCIO").Value) Then Me.cmbAlmacen.Items.Add(.Fields("DESCRIPCIO").Value)
                    .MoveNext()
                End While
                .Close()
            End With
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Public Sub Mostrar()
        Try
            Dim strQuery As String = Nothing
            ' Column order matters because later code uses indices: 0 is the article code read by
            ' Button1, 4 is the hidden COD_ALMACEN used by the depot filter, and 5 is the editable
            ' location read from MODELO.
            strQuery = "SELECT COD_ARTI, DES_ARTI, COSTO, CAN_EXIS, COD_ALMACEN, MODELO AS UBICACION FROM DEPOSITOS"

            Dim da As OleDbDataAdapter = New OleDbDataAdapter(strQuery, CnOleDB)
            Dim ds As New DataSet
            ' After Load, CnOleDB is closed, and Fill opens a closed connection and closes it
            ' again, so refreshes still load.
            da.Fill(ds)

            dv.Table = ds.Tables(0)
            Datalista.DataSource = (dv)
            ' Mono's grid enters its new row when a filter leaves no rows, adding a row to the view that stops later filters and Refrescar; no new row is offered.
            Datalista.AllowUserToAddRows = False

            Datalista.Columns(0).Width = 100
            Datalista.Columns(2).Width = 150
            Datalista.Columns(3).Width = 150
            Datalista.Columns(4).Visible = False
            Datalista.Columns(5).Width = 150

            Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

            Datalista.Columns(2).DefaultCellStyle.Format = "N2"
            Datalista.Columns(3).DefaultCellStyle.Format = "N0"

            ' Locations typed in column 5 stay only in the DataSet until Button1 writes them.
            Datalista.ReadOnly = False
            Datalista.Columns(5).ReadOnly = False

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Private Sub frmDepositoInv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmDepositoInv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This call runs outside the Try, so a failure here is not shown by this handler's message
        ' box.
        Call ConectADO()
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = ("Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA")
            CnOleDB.Open()
            Call Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

#Region "Campos de filtrado"
    Private Sub cmbAlmacen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAlmacen.SelectedIndexChanged
        Dim iCodDeposito As String = "0"

        With Rx
            .Open("SELECT *FROM NOM_CATE WHERE COD_USO = '08' AND  DESCRIPCIO = '" & Replace(Me.cmbAlmacen.Text, "'", "''") & "'", Cn)

            If Not .EOF Then
                ' A depot whose COD_DEFI is '03' gives the filter COD_ALMACEN = '03'.
                iCodDeposito = .Fields("COD_DEFI").Value
            End If
            .Close()
        End With
        ' If no category row matches, iCodDeposito stays 0. Only the exact depot code matches.
        dv.RowFilter = String.Format("COD_ALMACEN = '{0}'", iCodDeposito)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' A filter is set only for these two exact mode texts. For example, typing ab in code mode
        ' gives COD_ARTI LIKE '%ab%', which drops any depot filter.
        If ComboBox1.Text = "Código producto" Then dv.RowFilter = String.Format("COD_ARTI LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
        If ComboBox1.Text = "Descripción de producto" Then dv.RowFilter = String.Format("DES_ARTI LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
    End Sub
#End Region

    Private Sub btRecibir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRecibir.Click
        With frmEntradasInventario
            .Show()
            .txtDocumen.Focus()
        End With
    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Call Limpiar()
        Close()
    End Sub

    Private Sub btRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRefresh.Click
        Call Limpiar()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.ProgressBar1.Visible = True
        Me.ProgressBar1.Value = 0
        Me.ProgressBar1.Minimum = 0
        ' With no new row offered, RowCount is the number of rows the filtered view shows, so only
        ' those rows are saved.
        Me.ProgressBar1.Maximum = Me.Datalista.RowCount.ToString
        Dim strCodigo, strNewModelo As String
        Dim row As DataGridViewRow
        Try
            For Each row In Me.Datalista.Rows
                strCodigo = Convert.ToString(row.Cells(0).Value)
                If Not IsDBNull(row.Cells(5).Value) Then
                    strNewModelo = row.Cells(5).Value
                Else
                    strNewModelo = Nothing
                End If
                With Rs
                    ' The UPDATE runs only if the code still exists, and quotes are doubled to
                    ' keep the SQL text valid.
                    .Open("SELECT *FROM DEPOSITOS WHERE COD_ARTI = '" & Replace(strCodigo, "'", "''") & "'", Cn)
                    If Not .EOF Then
                        Cn.Execute("UPDATE DEPOSITOS SET MODELO = '" & Replace(strNewModelo, "'", "''") & "' WHERE COD_ARTI = '" & Replace(strCodigo, "'", "''") & "'")
                    End If
                    .Close()
                End With
                Me.ProgressBar1.Value += 1
            Next
            ' This is reached with equal values only after every row passed, so the message and
            ' reload come only after a full run.
            If Me.ProgressBar1.Value = Me.Datalista.RowCount.ToString Then
                MsgBox("Actualización finalizada", MsgBoxStyle.Information)
                Call Limpiar()
            End If
        Catch ex As Exception
            ' Rs is closed so that its next Open does not find it already open.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
