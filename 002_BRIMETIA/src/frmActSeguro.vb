' Shows the codes and names stored in table SUSEG in a grid, lets the user look a record up by
' code, insert or rename it, delete it, and pass the chosen code and name back to one of two
' workshop forms. Two data paths run side by side: an OleDb adapter fills the shared DataView
' behind the grid and its text filter, while the ADO recordset and connection in ConexionesBD
' serve lookups and writes. Load must open the ADO connection and build the OleDb connection
' before Limpiar calls Mostrar. FormAct picks which form receives the result.
Imports System.Data.OleDb

Public Class frmActSeguro

    Private CnOleDB As OleDbConnection
    ''' <summary>
    ''' Shared by Mostrar, which sets its table, and txtFiltro_TextChanged, which sets its
    ''' RowFilter.
    ''' </summary>
    Dim dv As New DataView
#Region " Métodos y Eventos "
    Sub Mostrar()
        Try
            Dim sql As String = Nothing
            ' The aliases Codigo and Seguro are the column names the filter expressions in
            ' txtFiltro_TextChanged refer to.
            sql = "SELECT COD_SEG AS Codigo,NOM_SEG AS Seguro FROM SUSEG"
            Dim da As New OleDbDataAdapter(sql, CnOleDB)
            Dim s As New DataSet
            da.Fill(s)
            dv.Table = s.Tables(0)
            Datalista.DataSource = dv
            ' Column 0 is the code and column 1 the name, following the SELECT order.
            Datalista.Columns(0).Width = 100
            Datalista.Columns(1).AutoSizeMode = Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Catch
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Sub Limpiar()
        txtCodigo.Text = Nothing
        txtNombSeguro.Text = Nothing
        ' Resets the filter mode to the name column, which txtFiltro_TextChanged checks.
        ComboBox1.Text = "Nombre"
        Mostrar()
    End Sub
    Sub Buscar()
        Try
            With ConexionesBD.Rs
                ' Quotes are doubled, so a code O'B is sent as 'O''B'.
                .Open("SELECT *FROM SUSEG WHERE COD_SEG = '" & Replace(txtCodigo.Text, "'", "''") & "'", ConexionesBD.Cn)
                ' When no row matches, txtNombSeguro keeps whatever text it already had.
                If Not .EOF Then
                    If Not IsDBNull(.Fields("NOM_SEG").Value) Then txtNombSeguro.Text = .Fields("NOM_SEG").Value
                End If
                ' The shared recordset must be closed before its next Open, which btGuarda_Click
                ' also makes.
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
#End Region

    Private Sub frmActSeguro_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


    Private Sub frmActSeguro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Opens the ADO connection that Buscar, saving and deleting use.
        ConexionesBD.ConectADO()

        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & _
           NomServer & "\" & cInstanciaSQL & ";uid=" & _
          cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Later Mostrar calls still work, because Fill opens a closed connection and closes it
            ' again.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Private Sub btAddClie_Click(sender As Object, e As EventArgs) Handles btAddClie.Click
        Limpiar()
        txtCodigo.Focus()

    End Sub

    Private Sub btGuarda_Click(sender As Object, e As EventArgs) Handles btGuarda.Click
        ' Set only on the insert path, so after an update the form stays open and Limpiar runs.
        Dim Guardado As Boolean = False
        Try
            If txtCodigo.Text = Nothing Then
                MsgBox("Debes Seleccionar un Registro", MsgBoxStyle.Information)
                txtCodigo.Focus()
            Else
                With ConexionesBD.Rs

                    ' Whether a row with this code exists decides between insert and update.
                    .Open("Select *FROM SUSEG Where COD_SEG = '" & Replace(txtCodigo.Text, "'", "''") & "'", ConexionesBD.Cn)
                    If .EOF Then
                        ' The flags are matched against "Y" and "N" exactly; any other value gives
                        ' no message and no write.
                        If PrivINC = "Y" Then
                            ConexionesBD.Cn.Execute("INSERT INTO SUSEG (COD_SEG,NOM_SEG) vALUES ('" & Replace(txtCodigo.Text, "'", "''") & "','" & Replace(txtNombSeguro.Text, "'", "''") & "')")
                            MsgBox("Registro actualizado satisfactoriamente")
                            Guardado = True
                        ElseIf PrivINC = "N" Then
                            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                        End If
                    ElseIf Not .EOF Then
                        If PrivMOD = "Y" Then
                            ConexionesBD.Cn.Execute("Update SUSEG set NOM_SEG = '" & Replace(txtNombSeguro.Text, "'", "''") & "' Where COD_SEG = '" & Replace(txtCodigo.Text, "'", "''") & "'")
                            MsgBox("Registro actualizado satisfactoriamente")

                        ElseIf PrivMOD = "N" Then
                            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                        End If

                    End If
                    .Close()
                End With
            End If
            If Guardado Then
                ' FormAct = 1 sends the values to frmpresupuestoTaller, any other value to
                ' frmPedidoTaller.
                If FormAct = 1 Then
                    With frmpresupuestoTaller
                        .txtCodSeguro.Text = txtCodigo.Text
                        .txtSeguro.Text = txtNombSeguro.Text
                    End With
                Else
                    With frmPedidoTaller
                        .txtCodSeguro.Text = txtCodigo.Text
                        .txtSeguro.Text = txtNombSeguro.Text

                    End With
                End If
                Me.Close()
            ElseIf Not Guardado Then
                Limpiar()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            ' Closing the recordset here keeps the next Open on the shared Rs from failing because
            ' it is still open.
            If ConexionesBD.Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then ConexionesBD.Rs.Close()
        End Try


    End Sub

    Private Sub btEliminar_Click(sender As Object, e As EventArgs) Handles btEliminar.Click
        Dim Resp As DialogResult
        Try
            If PrivELI = "Y" Then

                Resp = MessageBox.Show("Seguro en eliminar registro?", " eliminando producto", _
               MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If Resp = Windows.Forms.DialogResult.Yes Then
                    ' Runs only after the user answers Yes, and deletes by the code currently in
                    ' txtCodigo.
                    Cn.Execute("Delete FROM SUSEG WHERE COD_SEG = '" & Replace(txtCodigo.Text, "'", "''") & "'")
                End If
            ElseIf PrivELI = "N" Then
                MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)

            End If
            ' Runs on every path, reloading the grid and clearing the fields.
            Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub txtFiltro_TextChanged(sender As Object, e As EventArgs) Handles txtFiltro.TextChanged
        Try


            If ComboBox1.Text = "Nombre" Then
                ' The text is wrapped in %, so typing ab gives Seguro LIKE '%ab%' and matches
                ' names containing ab anywhere. Other combo texts leave the previous filter in
                ' place.
                dv.RowFilter = String.Format("Seguro LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
            ElseIf ComboBox1.Text = "Código" Then
                dv.RowFilter = String.Format("Codigo LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Datalista_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellClick
        ' The first cell of the current row holds the code, and Buscar then fills the name.
        txtCodigo.Text = Convert.ToString(Datalista.CurrentRow.Cells(0).Value)
        Buscar()

    End Sub

    Private Sub Datalista_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        ' Sends the text box values, which the preceding CellClick has just filled from the
        ' clicked row.
        If FormAct = 1 Then
            With frmpresupuestoTaller
                .txtCodSeguro.Text = txtCodigo.Text
                .txtSeguro.Text = txtNombSeguro.Text
            End With
        Else
            With frmPedidoTaller
                .txtCodSeguro.Text = txtCodigo.Text
                .txtSeguro.Text = txtNombSeguro.Text
            End With
        End If

        Me.Close()
    End Sub

    Private Sub txtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigo.KeyPress
        ' Chr(13) is Enter, so pressing Enter in the code box runs the lookup.
        If e.KeyChar = Chr(13) Then
            Buscar()
        End If

    End Sub



    Private Sub Datalista_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub
End Class
