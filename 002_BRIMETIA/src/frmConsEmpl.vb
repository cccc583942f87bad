' Shows a lookup grid of employee codes and names from the EMPL table, filtered by status through
' two radio buttons and by the global FormAct value, which also picks the form that receives the
' code chosen by double-click. On load a connection is opened, then RadioButton1 is checked; if
' that changes its state, its handler sets the filter and calls Mostrar. Every query is shown
' through the shared DataView dv.
Imports System.Data.OleDb
Public Class frmConsEmpl
    Private CnOleDB As OleDb.OleDbConnection
    Private dv As New DataView
    ''' <summary>
    ''' 1 selects Status 'A' and 2 selects Status 'E'. Only the two radio button handlers set it.
    ''' </summary>
    Private xValusers As Long
    Private Sub Mostrar()
        Try
            Dim Sql As String = Nothing
            ' FormAct 81 leaves out COD_CAR 'TRA', 84 or 85 keep only 'TRA', and any other value
            ' applies just the status filter. For example, FormAct 85 with xValusers 2 gives
            ' Status 'E' AND COD_CAR = 'TRA'.
            If FormAct = 81 Then
                If xValusers = 1 Then
                    Sql = "SELECT COD_EMP AS CODIGO,NOMBRE FROM EMPL Where Status = 'A' AND COD_CAR <> 'TRA'"
                End If
                If xValusers = 2 Then
                    Sql = "SELECT COD_EMP AS CODIGO,NOMBRE FROM EMPL Where Status = 'E' AND COD_CAR <> 'TRA'"
                End If
            ElseIf FormAct = 84 Or FormAct = 85 Then
                If xValusers = 1 Then
                    Sql = "SELECT COD_EMP AS CODIGO,NOMBRE FROM EMPL Where Status = 'A' AND COD_CAR = 'TRA'"
                End If
                If xValusers = 2 Then
                    Sql = "SELECT COD_EMP AS CODIGO,NOMBRE FROM EMPL Where Status = 'E' AND COD_CAR = 'TRA'"
                End If
            Else
                If xValusers = 1 Then
                    Sql = "SELECT COD_EMP AS CODIGO,NOMBRE FROM EMPL Where Status = 'A'"
                End If
                If xValusers = 2 Then
                    Sql = "SELECT COD_EMP AS CODIGO,NOMBRE FROM EMPL Where Status = 'E'"
                End If
            End If
            ' If xValusers is neither 1 nor 2, Sql stays Nothing, so the adapter fails and the
            ' Catch shows the error.
            Dim MyDataAdapter = New OleDbDataAdapter(Sql, CnOleDB)
            Dim ds = New DataSet
            MyDataAdapter.Fill(ds)
            ' Swapping the table of the same view changes the rows while the grid stays bound to
            ' dv. Columns 0 and 1 are the CODIGO and NOMBRE aliases.
            dv.Table = ds.Tables(0)
            Datalista.DataSource = dv
            Datalista.Columns(0).Width = 80
            Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub frmConsEmpl_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub frmEmpleado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            ' Server, instance and credentials come from global settings, and the database name is
            ' fixed.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            RadioButton1.Checked = True
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The connection is closed even after a successful load, because Fill in Mostrar opens
            ' and closes a closed connection by itself.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' The handler does not test Checked, so it also runs when the button is cleared.
        xValusers = 1
        Call Mostrar()
    End Sub
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        xValusers = 2
        Call Mostrar()
    End Sub
    Private Sub cmdsalir_Click(sender As Object, e As EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub
    Private Sub Datalista_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        ' A double-click with no selected cell does nothing.
        If Datalista.SelectedCells.Count = 0 Then Exit Sub
        ' Close does not end this method, so the copy to the target form below still runs.
        Me.Close()
        If FormAct = 2 Then
            With frmEmpleado
                ' The code is taken from column 0 of the row that owns the first selected cell.
                .txtCod_Users.Text = Datalista.SelectedCells(0).OwningRow.Cells(0).Value
                .txtCod_Users.Focus()
                .Buscar()
            End With
        ElseIf FormAct = 80 Then
            With frmPerfilesAcceso
                .Text1.Text = Datalista.SelectedCells(0).OwningRow.Cells(0).Value
                .RadioButton1.Checked = True
            End With
        ElseIf FormAct = 81 Then
            With frmLoginAcceso
                .TextBox1.Text = Datalista.SelectedCells(0).OwningRow.Cells(0).Value
                .RadioButton1.Checked = True
            End With
        ElseIf FormAct = 82 Then
            With frmCambioClave
                .TextBox1.Text = Datalista.SelectedCells(0).OwningRow.Cells(0).Value
                .RadioButton1.Checked = True
            End With
        ElseIf FormAct = 83 Then
            With frmAsistencia
                .txtCodEmp.Text = Datalista.SelectedCells(0).OwningRow.Cells(0).Value
                .RadioButton1.Checked = True
            End With
        ElseIf FormAct = 84 Then
            With frmCompMercancia
                .TextBox1.Text = Datalista.SelectedCells(0).OwningRow.Cells(0).Value
                .RadioButton2.Checked = True
            End With
        ElseIf FormAct = 85 Then
            With frmSalidasInventario
                .TextBox1.Text = Datalista.SelectedCells(0).OwningRow.Cells(0).Value
                .RadioButton3.Checked = True
            End With
        ElseIf FormAct = 184 Then
            With frmListadoDetalleVentas
                .TextBox1.Text = Datalista.SelectedCells(0).OwningRow.Cells(0).Value
                .RadioButton3.Checked = True
            End With
        End If
    End Sub
    Private Sub Datalista_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub
End Class
