' Shows the AUDITORIA table in a grid and records an access entry in that same table each time the
' form loads. Load opens an OleDb connection, then Limpiar fills the column selector and writes
' the access row through the ADODB connection Cn. Mostrar then reads all rows into a DataSet and
' binds them through the shared DataView. The connection is closed afterwards, so later filtering
' in TextBox1_TextChanged runs only on the in-memory rows through RowFilter.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class frmAuditoriaFiscal
    ''' <summary>
    ''' Opened in Load and closed in its Finally block; Mostrar is only called while it is open.
    ''' </summary>
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Shared by Mostrar, which sets its table and binds it, and TextBox1_TextChanged, which
    ''' filters it.
    ''' </summary>
    Dim dv As New DataView
#Region "FUNCIONES"
    Public Sub Limpiar()
        ComboBox1.Enabled = True
        TextBox1.Enabled = True

        ' These texts must match the literals tested in TextBox1_TextChanged, accents included.
        ' Items are appended, and Load is the only caller shown.
        ComboBox1.Items.Add("Proceso")
        ComboBox1.Items.Add("Acción")
        ComboBox1.Items.Add("Tipo")
        ComboBox1.Items.Add("Transacción")
        ComboBox1.Items.Add("Número")
        ComboBox1.Items.Add("Documento")
        ComboBox1.Items.Add("Monto")
        ComboBox1.Items.Add("Impuesto")
        ComboBox1.Items.Add("Total")
        ComboBox1.Items.Add("Fecha Ingreso")
        ComboBox1.Items.Add("Hora Ingreso")
        ComboBox1.Items.Add("Usuario")

        ComboBox1.Text = "Proceso"

        'AGREGAMOS A LA BITACORA
        Dim sFecha As String = Today.ToShortDateString
        ' HH gives a 24-hour clock, so 2:05:09 PM is stored as 14:05:09. The date uses the current
        ' culture's short format and is stored as text.
        Dim sHora As String = TimeOfDay.ToString("HH:mm:ss")
        ' For example, user code 12 and name ADMIN give "12-ADMIN".
        Dim sUsuario As String = InnCod_Usu & "-" & InnNom_Usu
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandText = "INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'Acceso Supervisado',null,null,NULL,NULL,NULL,NULL,NULL, ?, ?, ?)"
        ' The parameters bind to the ? marks by position, so they must be appended in the order
        ' PROCESO, FEC_ING, HOR_ING, USUARIO. Math.Max keeps the size at least 1, because ADO
        ' rejects a zero size for a variable-length parameter. An empty form caption therefore
        ' gets size 1.
        cmd.Parameters.Append(cmd.CreateParameter("PROCESO", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(Me.Text)), Me.Text))
        cmd.Parameters.Append(cmd.CreateParameter("FEC_ING", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(sFecha)), sFecha))
        cmd.Parameters.Append(cmd.CreateParameter("HOR_ING", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(sHora)), sHora))
        cmd.Parameters.Append(cmd.CreateParameter("USUARIO", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(sUsuario)), sUsuario))
        Dim oAfectados As Object = Nothing
        ' The count of affected rows is written into oAfectados.
        cmd.Execute(oAfectados, System.Reflection.Missing.Value, -1)

    End Sub

    Public Sub salir()
        TextBox1.Text = Nothing
        ComboBox1.Text = "Proceso"
        Me.Close()
    End Sub

#End Region

    ''' <summary>
    ''' While a child control has focus, the form sees this key only if KeyPreview is enabled.
    ''' </summary>
    Private Sub frmAuditoriaFiscal_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Call salir()
        End If
    End Sub

    Private Sub frmAuditoriaFiscal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO() 'CONECTAR CON ado
        Try
            CnOleDB = New OleDbConnection
            With CnOleDB
                ' The connection string is built from shared server, instance and credential
                ' settings. It targets the RALLELIA database.
                .ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & _
                NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            End With
            CnOleDB.Open()

            Call Limpiar()

            'LLENAMOS LA DATA 
            Call Mostrar()

        Catch ex As Exception
            ' Any failure in connecting, logging or loading ends up here. Finally still closes the
            ' connection.
            MessageBox.Show(Err.Description)
        Finally
            If CnOleDB IsNot Nothing Then CnOleDB.Close()
        End Try
    End Sub

    Public Sub Mostrar()
        Try
            Dim sSQL As String = Nothing

            ' The aliases Proceso, Transaccion, Numero and Documento are the column names the
            ' RowFilter expressions use. The column order fixes the indexes 0 to 12 used below.
            ' Sorting by id descending puts the newest entries first.
            sSQL = "SELECT id,proceso as Proceso,Accion,Tipo,nro_transaccion as Transaccion,nro_venta as Numero,nro_factura as Documento,Monto,Impuesto,Total,Fec_ing,Hor_ing, Usuario FROM auditoria " & _
                   "ORDER BY id desc"

            Dim da As New OleDbDataAdapter(sSQL, CnOleDB)
            Dim data As New DataSet
            ' The adapter works with the connection already opened by Load. The rows stay in the
            ' DataSet after the connection closes.
            da.Fill(data)

            '----------------------------------------------------
            Dv.Table = data.Tables(0)
            Datalista.DataSource = dv

            ' Ancho de las Columnas
            Datalista.Columns(0).Width = 50
            ' Each index refers to the position in the SELECT list: 7 to 9 are Monto, Impuesto and
            ' Total, 11 is Hor_ing and 12 is Usuario.
            Datalista.Columns(1).Width = 200
            Datalista.Columns(2).Width = 220
            Datalista.Columns(3).Width = 200
            Datalista.Columns(4).Width = 90
            Datalista.Columns(5).Width = 70
            Datalista.Columns(6).Width = 70
            Datalista.Columns(7).Width = 70
            Datalista.Columns(8).Width = 70
            Datalista.Columns(9).Width = 70
            Datalista.Columns(10).Width = 70
            Datalista.Columns(11).Width = 70
            Datalista.Columns(12).Width = 150

            ' Alineación de los Decimales
            Datalista.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight

            ' Formato de los Decimales
            Datalista.Columns(7).DefaultCellStyle.Format = "N2"
            Datalista.Columns(8).DefaultCellStyle.Format = "N2"
            Datalista.Columns(9).DefaultCellStyle.Format = "N2"

            ' A format string only changes values that are date/time or otherwise formattable.
            ' Text values show as stored.
            Datalista.Columns(11).DefaultCellStyle.Format = "t"
            '----------------------------------------------------


        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' This handler runs on every change to the text. Only the branch whose literal matches the
    ''' selected column applies, and it replaces any earlier filter.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            If ComboBox1.Text = "Proceso" Then
                dv.RowFilter = String.Format("Proceso LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

            If ComboBox1.Text = "Acción" Then
                dv.RowFilter = String.Format("Accion LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

            If ComboBox1.Text = "Tipo" Then
                dv.RowFilter = String.Format("Tipo LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

            If ComboBox1.Text = "Transacción" Then
                dv.RowFilter = String.Format("Transaccion LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

            If ComboBox1.Text = "Número" Then
                dv.RowFilter = String.Format("Numero LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

            If ComboBox1.Text = "Documento" Then
                dv.RowFilter = String.Format("Documento LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

            If ComboBox1.Text = "Monto" Then
                ' LIKE needs text, so the numeric column is converted first. Typing 12 then
                ' matches a Monto of 112.5.
                dv.RowFilter = String.Format("Convert(Monto, 'System.String') LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

            If ComboBox1.Text = "Impuesto" Then
                dv.RowFilter = String.Format("Convert(Impuesto, 'System.String') LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

            If ComboBox1.Text = "Total" Then
                dv.RowFilter = String.Format("Convert(Total, 'System.String') LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

            If ComboBox1.Text = "Fecha Ingreso" Then
                dv.RowFilter = String.Format("Fec_ing LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

            If ComboBox1.Text = "Hora Ingreso" Then
                dv.RowFilter = String.Format("Hor_ing LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If

            If ComboBox1.Text = "Usuario" Then
                dv.RowFilter = String.Format("Usuario LIKE '%{0}%'", EscaparFiltro(TextBox1.Text))
            End If
           
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' salir clears the search text and resets the column to Proceso before closing.
    ''' </summary>
    Private Sub cmdsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsalir.Click
        Call salir()
    End Sub
End Class
