' Lets the user look up a client and send the client's identity number back to whichever form
' opened the lookup. On load, the form fills the field choice and opens a connection, and Mostrar
' reads every row of DATOCLIE into the shared DataView dv that backs the grid. Each keystroke in
' the search box narrows dv with a LIKE filter on the chosen column. Enter or a double-click calls
' SelCliente, which uses the shared FormAct and sTaller values to decide which calling form
' receives column 1 of the current row. It then resets FormAct and closes.
Imports System.Text
Imports System.Data.OleDb
Public Class frmConsultaCliente
    Dim CnOleDB As OleDbConnection
    Dim dv As New DataView

    'Selecciona cliente
    Public Sub SelCliente()

        ' Routing depends on FormAct set by the caller: 1 fills a budget form, 3 fills the client
        ' form and 8 fills an order form. For 1 and 8, sTaller = "x" picks the workshop variant of
        ' that form. Any other FormAct value sends nothing.
        Try
            If FormAct = 1 Then
                ' With no row selected this line throws. The Catch shows the message and the
                ' dialog still closes below.
                Dim pCedula As String = Convert.ToString(Datalista.CurrentRow.Cells(1).Value)
                If sTaller = "x" Then
                    With frmpresupuestoTaller
                        .txtCedula.Text = pCedula
                        .RadioButton1.Checked = True
                    End With
                Else
                    With frmpresupuesto
                        .txtCedula.Text = pCedula
                        .RadioButton1.Checked = True
                    End With
                End If

            Else

                If FormAct = 3 Then
                    Dim pCedula As String = Convert.ToString(Datalista.CurrentRow.Cells(1).Value)
                    With frmcliente
                        ' Mid is 1-based, so this drops the leading letter. For example,
                        ' "V12345678" becomes "12345678", and the letter then sets the document
                        ' label and client type.
                        .txtCedula.Text = Mid(pCedula, 2, Len(pCedula))
                        If Mid(pCedula, 1, 1) = "E" Then
                            .Label4.Text = "Nacionalizado"
                            .cmbtipoclie.Text = "Extranjero Residenciado"
                        ElseIf Mid(pCedula, 1, 1) = "V" Then
                            .Label4.Text = "Cédula"
                            .cmbtipoclie.Text = "Nacional"

                        ElseIf Mid(pCedula, 1, 1) = "P" Then
                            .Label4.Text = "Pasaporte"
                            .cmbtipoclie.Text = "Extranjero Pasaporte"

                        ElseIf Mid(pCedula, 1, 1) = "J" Then
                            ' A "J" value keeps its letter, so the whole string goes back into the
                            ' field.
                            .txtCedula.Text = pCedula
                            .RadioButton1.Checked = True
                        End If
                        .RadioButton1.Checked = True
                    End With

                Else
                    If FormAct = 8 Then
                        Dim pCedula As String = Convert.ToString(Datalista.CurrentRow.Cells(1).Value)
                        If sTaller = "x" Then
                            With frmPedidoTaller
                                .txtCedula.Text = pCedula
                                .RadioButton1.Checked = True
                            End With
                        Else
                            With frmPedido
                                .txtCedula.Text = pCedula
                                .RadioButton1.Checked = True
                            End With
                        End If
                    End If
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

        ' This runs even after a failure, so the caller must set FormAct again before each new
        ' lookup.
        FormAct = 0
        salir()

    End Sub

    'Sale del formulario
    Public Sub salir()

        ' Escape, the exit button and a selection all end here, so each of them leaves the search
        ' empty and the field choice on "Cédula".
        Me.TextBox1.Text = Nothing
        Me.ComboBox1.Text = "Cédula"
        Me.Close()

    End Sub

    Private Sub frmConsultaCliente_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            'cierra formulario con tecla escape
            salir()
        End If
    End Sub

    'Carga formulario
    Private Sub frmConsultaCliente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The four item texts must match the strings compared in Mostrar and TextBox1_TextChanged
        ' exactly, including the accent.
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add("Cédula")
        ComboBox1.Items.Add("Nombre")
        ComboBox1.Items.Add("Apellido")
        ComboBox1.Items.Add("Empresa")
        ComboBox1.Text = "Cédula"
        Try
            CnOleDB = New OleDbConnection()
            ' The server, instance and credentials come from shared variables, and the database
            ' name is fixed.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The DataSet stays in memory after the close, and OleDbDataAdapter.Fill opens and
            ' closes a closed connection itself, so Mostrar can still run later.
            If CnOleDB.State = System.Data.ConnectionState.Open Then CnOleDB.Close()
        End Try


    End Sub

    Public Sub Mostrar()
        Try
            Dim Sql As String = Nothing
            ' If the combo text matches none of the four choices, Sql stays Nothing and the
            ' adapter call fails into the Catch.
            If ComboBox1.Text = "Cédula" Then
                Sql = "SELECT CODIGO,CED_CLIE AS CEDULA, NOMB_CLIE AS NOMBRE, APEL_CLIE AS APELLIDO, NOMB_RESP AS EMPRESA FROM DATOCLIE ORDER BY CEDULA ASC"
            End If

            If ComboBox1.Text = "Nombre" Then
                Sql = "SELECT CODIGO,CED_CLIE AS CEDULA, NOMB_CLIE AS NOMBRE, APEL_CLIE AS APELLIDO, NOMB_RESP AS EMPRESA FROM DATOCLIE ORDER BY NOMBRE ASC"
            End If

            If ComboBox1.Text = "Apellido" Then
                Sql = "SELECT CODIGO,CED_CLIE AS CEDULA, NOMB_CLIE AS NOMBRE, APEL_CLIE AS APELLIDO, NOMB_RESP AS EMPRESA FROM DATOCLIE ORDER BY APELLIDO ASC"
            End If

            If ComboBox1.Text = "Empresa" Then
                Sql = "SELECT CODIGO,CED_CLIE AS CEDULA, NOMB_CLIE AS NOMBRE, APEL_CLIE AS APELLIDO, NOMB_RESP AS EMPRESA FROM DATOCLIE ORDER BY EMPRESA ASC"
            End If

            Dim da As New OleDbDataAdapter(Sql, CnOleDB)
            Dim ds As New DataSet()
            da.Fill(ds)
            ' Filters set later in TextBox1_TextChanged act on this table without querying again.
            dv.Table = ds.Tables(0)
            Datalista.DataSource = dv

            ' The indexes follow the SELECT order CODIGO, CEDULA, NOMBRE, APELLIDO, EMPRESA, which
            ' SelCliente relies on when it reads Cells(1) as the identity number.
            Datalista.Columns(0).Width = 80
            Datalista.Columns(1).Width = 100
            Datalista.Columns(2).Width = 200
            Datalista.Columns(3).Width = 200
            Datalista.Columns(4).Width = 310

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Chr(13) is Enter. It selects the grid's current row, not the typed text.
        If e.KeyChar = Chr(13) Then
            SelCliente()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' filtro del dataview
        Try

            If ComboBox1.Text = "Cédula" Then
                ' For example, typing "123" gives CEDULA LIKE '%123%', and empty text gives '%%'.
                dv.RowFilter = String.Format("CEDULA LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If
            If ComboBox1.Text = "Nombre" Then
                dv.RowFilter = String.Format("NOMBRE LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If
            If ComboBox1.Text = "Apellido" Then
                dv.RowFilter = String.Format("APELLIDO LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If
            If ComboBox1.Text = "Empresa" Then
                dv.RowFilter = String.Format("EMPRESA LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Changing the field only moves focus. The grid keeps its load-time order, and the next
        ' keystroke filters on the new column.
        TextBox1.Focus()
    End Sub

    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        salir()
    End Sub

    Private Sub Datalista_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellDoubleClick
        SelCliente()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The add dialog is modal, and this lookup closes when it returns without touching
        ' FormAct.
        frmAddCliente.ShowDialog()
        Me.Close()

    End Sub

    Private Sub Datalista_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Datalista.CellContentClick

    End Sub
End Class
