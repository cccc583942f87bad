' Maintains the SUVEHI vehicle table from a form: a grid lists vehicles through an OleDb
' connection, while lookup, save and delete go through an ADODB recordset and `Cn`. Load opens the
' OleDb connection, then `Limpiar` clears the boxes and calls `Mostrar` to refill the grid.
' Clicking a row runs `Buscar` to fill the detail boxes by plate. On save, delete or a
' double-click the form may pass the plate and a "brand model" label to `frmpresupuestoTaller` or
' `frmPedidoTaller`, chosen by `FormAct`.
Imports System.Data.OleDb

Public Class frmActVehiculo
    ''' <summary>
    ''' Opened in Load and used only by `Mostrar`, so `Mostrar` works only after Load has opened it.
    ''' </summary>
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Shared between `Mostrar`, which gives it a fresh table, and `txtFiltro_TextChanged`, which
    ''' narrows it with `RowFilter`; the grid is bound to this view.
    ''' </summary>
    Dim dv As New DataView

    ''' <summary>
    ''' Doubles each single quote so the value stays inside a quoted SQL literal; for example O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    Private Sub frmActVehiculo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The connection is only created in Load, so it may be Nothing if the form closes before
        ' that.
        If CnOleDB IsNot Nothing Then CnOleDB.Close()
    End Sub

    Sub Mostrar()
        Try
            Dim sSQL As String = Nothing
            sSQL = "SELECT PLACA,MODELO,MARCA,CONDUCTOR FROM SUVEHI"

            Dim da As New OleDb.OleDbDataAdapter(sSQL, CnOleDB)
            Dim ds As New DataSet

            da.Fill(ds)
            dv.Table = ds.Tables(0)

            Datalista.DataSource = dv

            ' Column indexes follow the SELECT order: PLACA, MODELO and MARCA get a fixed width,
            ' and CONDUCTOR fills the rest.
            Datalista.Columns(0).Width = 100
            Datalista.Columns(1).Width = 100
            Datalista.Columns(2).Width = 100
            Datalista.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Sub Limpiar()
        txtplaca.Text = Nothing
        txtserie.Text = Nothing
        txtmodelo.Text = Nothing
        txtmarca.Text = Nothing
        txtano.Text = Nothing
        txtcolor.Text = Nothing
        txtklm.Text = Nothing
        txtconductor.Text = Nothing

        ' Reloading here makes the grid show rows added or deleted since the last load.
        Call Mostrar()
    End Sub

    Sub Buscar()

        Try
            Dim Rs As ADODB.Recordset
            Rs = ConexionesBD.Rs

            Rs.Open("SELECT *FROM SUVEHI WHERE PLACA = '" & SqlTexto(txtplaca.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, _
               ADODB.LockTypeEnum.adLockUnspecified, -1)

            ' If no row matches, or a column is null, the matching box keeps its current text.
            If Rs.EOF = False Then
                If IsDBNull(Rs.Fields("SERIAL").Value) = False Then
                    txtserie.Text = Rs.Fields("SERIAL").Value
                End If
                If IsDBNull(Rs.Fields("MODELO").Value) = False Then
                    txtmodelo.Text = Rs.Fields("MODELO").Value
                End If
                If IsDBNull(Rs.Fields("MARCA").Value) = False Then
                    txtmarca.Text = Rs.Fields("MARCA").Value
                End If
                If IsDBNull(Rs.Fields("AÑO").Value) = False Then
                    txtano.Text = Rs.Fields("AÑO").Value
                End If
                If IsDBNull(Rs.Fields("COLOR").Value) = False Then
                    txtcolor.Text = Rs.Fields("COLOR").Value
                End If
                If IsDBNull(Rs.Fields("CONDUCTOR").Value) = False Then
                    txtconductor.Text = Rs.Fields("CONDUCTOR").Value
                End If
                If IsDBNull(Rs.Fields("KMH").Value) = False Then
                    txtklm.Text = Rs.Fields("KMH").Value
                End If

            End If

            Rs.Close()
            Rs = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmActVehiculo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


    Private Sub frmActVehiculo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' `ConectADO` is called first, outside the Try.
        Call ConectADO()

        Try
            CnOleDB = New OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            ' If Open throws, the Catch shows the error and `Limpiar` is skipped, so the grid
            ' stays empty.
            CnOleDB.Open()


            ' This must come after Open, because `Limpiar` calls `Mostrar`, which queries through
            ' `CnOleDB`.
            Call Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub btAddClie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddClie.Click
        Call Limpiar()
    End Sub
    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        ' Only an insert sets this flag. An update leaves it False, so after an update the form
        ' clears and stays open instead of closing.
        Dim swOK As Boolean = False

        Try
            ' In VB, comparing a String to Nothing also matches an empty string, so a blank plate
            ' is caught here too.
            If txtplaca.Text = Nothing Then
                MsgBox("Debes Seleccionar un Registro", MsgBoxStyle.Information)
                txtplaca.Focus()
            Else
                Dim Rs As ADODB.Recordset
                Rs = ConexionesBD.Rs

                Rs.Open("Select *FROM SUVEHI Where PLACA = '" & SqlTexto(txtplaca.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, _
                        ADODB.LockTypeEnum.adLockUnspecified, -1)

                ' If no row has this plate, the code inserts; otherwise it updates.
                If Rs.EOF = True Then
                    ' A privilege value other than "Y" or "N" matches neither branch, so nothing
                    ' is written and no message appears.
                    If PrivINC = "Y" Then
                        Cn.Execute("Insert Into SUVEHI (PLACA,SERIAL,MODELO,MARCA,AÑO,COLOR,kmh,CONDUCTOR) Values ('" & SqlTexto(txtplaca.Text) & _
                          "', '" & SqlTexto(txtserie.Text) & _
                          "', '" & SqlTexto(txtmodelo.Text) & _
                          "', '" & SqlTexto(txtmarca.Text) & _
                          "', '" & SqlTexto(txtano.Text) & _
                          "', '" & SqlTexto(txtcolor.Text) & _
                          "', '" & SqlTexto(txtklm.Text) & _
                          "', '" & SqlTexto(txtconductor.Text) & _
                          "')")

                        MsgBox("Registro actualizado satisfactoriamente")
                        swOK = True
                    ElseIf PrivINC = "N" Then
                        MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)

                    End If
                ElseIf Rs.EOF = False Then
                    If PrivMOD = "Y" Then
                        Cn.Execute("Update SUVEHI set SERIAL = '" & SqlTexto(txtserie.Text) & _
                          "', MODELO = '" & SqlTexto(txtmodelo.Text) & _
                          "', MARCA = '" & SqlTexto(txtmarca.Text) & _
                          "', AÑO = '" & SqlTexto(txtano.Text) & _
                          "', COLOR = '" & SqlTexto(txtcolor.Text) & _
                          "', kmh = '" & SqlTexto(txtklm.Text) & _
                          "', CONDUCTOR = '" & SqlTexto(txtconductor.Text) & _
                          "' Where PLACA = '" & SqlTexto(txtplaca.Text) & "'")

                        MsgBox("Registro actualizado satisfactoriamente")

                    ElseIf PrivMOD = "N" Then
                        MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)

                    End If

                End If
                Rs.Close()
                Rs = Nothing
            End If
            If swOK = True Then
                ' When `FormAct` is 1 the data goes to `frmpresupuestoTaller`; any other value
                ' sends it to `frmPedidoTaller`.
                If FormAct = 1 Then
                    With frmpresupuestoTaller
                        .txtCodPlaca.Text = txtplaca.Text
                        ' The label is the brand, a space, then the model; for example "Toyota"
                        ' and "Hilux" give "Toyota Hilux".
                        .txtPlaca.Text = txtmarca.Text & " " & txtmodelo.Text
                    End With
                Else
                    With frmPedidoTaller
                        .txtCodPlaca.Text = txtplaca.Text
                        .txtPlaca.Text = txtmarca.Text & " " & txtmodelo.Text
                    End With
                End If


                Me.Close()
            ElseIf swOK = False Then
                Call Limpiar()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEliminar.Click
        Dim resultado As DialogResult

        Try
            If PrivELI = "Y" Then

                ' A confirmation is asked only when the user has the delete privilege.
                resultado = MessageBox.Show("Seguro en eliminar registro?", _
                                        " eliminando producto", MessageBoxButtons.YesNo, _
                                        MessageBoxIcon.Question)
                If resultado = Windows.Forms.DialogResult.Yes Then
                    ' Deletes every row whose PLACA equals the text in the box.
                    Cn.Execute("Delete FROM SUVEHI Where PLACA = '" & SqlTexto(txtplaca.Text) & "'")

                End If
            ElseIf PrivELI = "N" Then
                MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)

            End If

            ' Runs after a delete, a "No" answer or a denial alike, so the boxes always clear and
            ' the grid reloads.
            Call Limpiar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        Try
            ' If the combo text is not one of the three captions, the filter stays as it was.
            If ComboBox1.Text = "Placa" Then
                ' The LIKE pattern wraps the text in % on both sides, so it matches anywhere in
                ' the value; for example "AB" matches "XAB12".
                dv.RowFilter = String.Format("PLACA LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
            ElseIf ComboBox1.Text = "Modelo" Then
                dv.RowFilter = String.Format("MODELO LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
            ElseIf ComboBox1.Text = "Conductor" Then
                dv.RowFilter = String.Format("CONDUCTOR LIKE '%{0}%'", EscaparFiltro(txtFiltro.Text))
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub Datalista_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellClick
        ' `Convert.ToString` turns a DBNull plate into an empty string before the lookup.
        txtplaca.Text = Convert.ToString(Datalista.CurrentRow.Cells("PLACA").Value)


        Call Buscar()
    End Sub

    Private Sub Datalista_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        ' A double-click first raises `CellClick`, so `Buscar` has already filled the boxes that
        ' are copied here.
        If FormAct = 1 Then
            With frmpresupuestoTaller
                .txtCodPlaca.Text = txtplaca.Text
                .txtPlaca.Text = txtmarca.Text & " " & txtmodelo.Text
            End With
        Else
            With frmPedidoTaller
                .txtCodPlaca.Text = txtplaca.Text
                .txtPlaca.Text = txtmarca.Text & " " & txtmodelo.Text
            End With
        End If

        Me.Close()
    End Sub

    Private Sub txtplaca_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtplaca.KeyPress
        ' Chr(13) is the Enter key, so pressing Enter in the plate box runs the lookup.
        If e.KeyChar = Chr(13) Then
            Call Buscar()
        End If
    End Sub
End Class
