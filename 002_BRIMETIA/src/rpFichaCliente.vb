' Shows a client record report. On load it opens an OLE DB connection to the RALLELIA database and
' calls Mostrar. Mostrar first checks through the ADODB objects Cn and Rs that a DATOCLIE row
' exists for the identifier in txtCedClie. If one does, the row is read again through CnOleDB into
' dsFichaCliente and the viewer refreshes; if not, the user is asked to save first and the form
' closes.
Imports System.Data.OleDb
Public Class rpFichaCliente
    Dim CnOleDB As OleDb.OleDbConnection

    Private Sub rpFichaCliente_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub

    Private Sub rpFichaCliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Try
            CnOleDB = New OleDb.OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;" & _
                                         "driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Fill on a connection that is already open leaves it open, so it is closed here; the
            ' State check handles the case where Open itself failed.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try

    End Sub

    Sub Mostrar()
        Dim Existe As Boolean = True
        Try
            Dim Cmd As New ADODB.Command
            Cmd.ActiveConnection = Cn
            Cmd.CommandText = "SELECT *from DATOCLIE Where CED_CLIE = ?"
            Cmd.Parameters.Append(Cmd.CreateParameter("CED_CLIE", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, txtCedClie.Text))
            With Rs
                .Open(Cmd)
                ' EOF right after Open means no row matched the identifier, for example a client
                ' that has not been saved yet.
                If (.EOF) Then Existe = False
                .Close()
            End With
            If Existe Then


                Dim strSql As String
                strSql = Nothing
                strSql = "SELECT *FROM DATOCLIE WHERE CED_CLIE = ?"
                Dim DataAdapter As New OleDbDataAdapter(strSql, CnOleDB)
                ' OLE DB binds ? by position, so the name given here is not used; only the order
                ' in which parameters are added matters.
                DataAdapter.SelectCommand.Parameters.AddWithValue("?", txtCedClie.Text)
                dsFichaCliente.DATOCLIE.Clear()
                DataAdapter.Fill(dsFichaCliente, "DATOCLIE")
                Me.ReportViewer1.RefreshReport()


            ElseIf Existe = False Then
                MsgBox("Ficha de cliente no existe, guarde antes de generar", MsgBoxStyle.Information)
                SalirReporte()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub
End Class
