''' <summary>
''' Builds an IVA-by-supplier report. On load the form opens an OLE DB connection to the RALLELIA
''' database, and Mostrar fills dsIvaProveedor and refreshes the viewer before that connection is
''' closed. Mostrar first calls bdTemporal to create the Totaliza table through ConexionesBD.Cn. It
''' then writes the on-screen totals into that table as one row, reads the GEMPRESA, DECLARA and
''' Totaliza rows, and drops Totaliza. Pressing Escape closes the form.
''' </summary>
Public Class rpResumenIVAProveedor
    ''' <summary>
    ''' Open only while the Load handler runs, and Mostrar reads through it, so Mostrar must be
    ''' called while it is open.
    ''' </summary>
    Dim CnOleDB As System.Data.OleDb.OleDbConnection

    Private Sub rpResumenIVAProveedor_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpResumenIVAProveedor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConexionesBD.ConectADO()
        Try
            Me.CnOleDB = New System.Data.OleDb.OleDbConnection()
            Me.CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            Me.CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Runs after the fills whether they succeed or fail.
            If Me.CnOleDB.State = ConnectionState.Open Then Me.CnOleDB.Close()
        End Try
    End Sub

    Sub Mostrar()
        bdTemporal()
        Try

            'Ingresar Totales en tabla temporal
            ConexionesBD.Cn.Execute("DELETE FROM Totaliza")
            ' CDbl throws on a blank or non-numeric box, which skips the fills and the DROP. The
            ' next bdTemporal CREATE then shows a message, and the DELETE above empties the
            ' leftover table.
            ConexionesBD.Cn.Execute("Insert Into Totaliza(DOCUMENTO,EXENTO,GRAVABLE,IMPUESTO,Total) Values ('" & Replace(txtCodEmpresa.Text, "'", "''") & "','" & CDbl(txtExen.Text) & "','" & CDbl(txtGrab.Text) & "','" & CDbl(txtImpu.Text) & "','" & CDbl(txtTota.Text) & "')")


            Dim sConsulta As String = Nothing
            sConsulta = "SELECT *FROM GEMPRESA WHERE COD_EMP = ?"
            Dim DaDatos As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter(sConsulta, Me.CnOleDB)
            ' OLE DB binds positional ? markers, so only the parameter order matters here, not its
            ' name.
            DaDatos.SelectCommand.Parameters.AddWithValue("@COD_EMP", txtCodEmpresa.Text)
            ' Clearing first keeps repeated fills from piling up rows.
            Me.dsIvaProveedor.GEMPRESA.Clear()
            DaDatos.Fill(dsIvaProveedor, "GEMPRESA")


            Dim sConsultaDECLARA As String = Nothing
            sConsultaDECLARA = "SELECT *FROM DECLARA"
            Dim DaDatosDECLARA As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter(sConsultaDECLARA, Me.CnOleDB)
            Me.dsIvaProveedor.DECLARA.Clear()
            DaDatosDECLARA.Fill(dsIvaProveedor, "DECLARA")


            Dim sConsultaTotal As String = Nothing
            sConsultaTotal = "SELECT *FROM Totaliza"
            Dim DaDatosTotal As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter(sConsultaTotal, Me.CnOleDB)
            Me.dsIvaProveedor.Totaliza.Clear()
            DaDatosTotal.Fill(dsIvaProveedor, "Totaliza")

            ReportViewer1.RefreshReport()

            ConexionesBD.Cn.Execute("DROP TABLE Totaliza")

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

    Sub bdTemporal()
        Try
            ' A failure here, such as the table already existing, only shows a message, and
            ' Mostrar carries on.
            ConexionesBD.Cn.Execute("CREATE TABLE Totaliza (DOCUMENTO float null,EXENTO float   NULL,GRAVABLE float   NULL,IMPUESTO float  NULL,Total float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
