' Loads the category rows whose COD_USO is '08' into a filterable grid and passes the chosen code
' back to a calling form. On load, the form builds an OLE DB connection from Globalvariables
' settings, fills a DataView through Mostrar, then closes the connection. Filtering and selection
' after that work only on the in-memory DataView. A double-click writes the selected code into the
' form that Globalvariables.FormAct selects, resets FormAct to 0 and closes.
Option Explicit On
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports TfhkaNet.IF.VB

Public Class frmConsDepositosInv

    Private CnOleDB As OleDbConnection 'Conexion a SQLSERVER-EXPRESS
    ''' <summary>
    ''' Shared by Mostrar and the text filter, so narrowing the list never queries the database
    ''' again.
    ''' </summary>
    Dim dv As New DataView
    Dim xValusers As Long

    Private Sub Mostrar()
 
        Try
            Dim sSql As String = Nothing ' Consulta a SQL
            sSql = "SELECT COD_USO,COD_DEFI, DESCRIPCIO FROM NOM_CATE WHERE COD_USO = '08'"
            Dim da As New OleDb.OleDbDataAdapter(sSql, CnOleDB)
            Dim dsg As New DataSet
            da.Fill(dsg)       
            dv.Table = dsg.Tables(0)
            Datalista.DataSource = dv
            ' Every row has COD_USO '08', so that column is hidden; the code keeps a fixed width
            ' and the description takes the remaining space.
            Datalista.Columns(0).Visible() = False
            Datalista.Columns(1).Width = 80
            Datalista.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        Catch ex As Exception
            MessageBox.Show(Information.Err.Description)
        End Try
    End Sub

    Private Sub frmConsDepositosInv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmConsDepositosInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & Globalvariables.NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Information.Err.Description)
            Exit Sub
        Finally
            ' Runs after Mostrar's Fill or after a failure, so the connection is held open only
            ' while the form loads.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    Private Sub Datalista_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        Dim Xcod As String

        ' At least two selected cells are needed, because the value at index 1 is taken as the
        ' code.
        If Datalista.SelectedCells.Count < 2 Then Exit Sub
        Xcod = Convert.ToString(Datalista.SelectedCells(1).Value)

        ' FormAct 34, 35 or 37 picks the receiving form; any other value writes nothing, but the
        ' form still resets FormAct and closes.
        If Globalvariables.FormAct = 34 Then

            With frmActDepositosINV
                .txtCodigo.Text = Xcod
                .RadioButton1.Checked = True
            End With

        ElseIf Globalvariables.FormAct = 35 Then

            With frmSalidasInventario
                .txtCodOpcMot.Text = Xcod
                .RadioButton1.Checked = True
            End With

        ElseIf Globalvariables.FormAct = 37 Then

            With frmEntradasInventario
                .txtCodOpcMot.Text = Xcod
                .RadioButton1.Checked = True
            End With

        End If

        ' Cleared so a later opening of this list does not write into the previous target form.
        Globalvariables.FormAct = 0
        Me.Close()

    End Sub

    Private Sub cmdsalir_Click(sender As Object, e As EventArgs) Handles cmdsalir.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try
            ' Typing "PLA" gives the filter DESCRIPCIO LIKE '%PLA%', which keeps the rows that
            ' have PLA anywhere in the description.
            dv.RowFilter = String.Format("DESCRIPCIO LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
        Catch ex As Exception
            MessageBox.Show(Information.Err.Description)
        End Try
    End Sub

    Private Sub Datalista_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub
End Class
