' Builds an order report. On load it opens an OLE DB connection to the RALLELIA SQL Server
' database and calls Mostrar. Mostrar first has bdTemporal rebuild a scratch VEHICULO table
' through the shared ADODB connection ConexionesBD.Cn, then fills the dsVtaOrden tables and
' refreshes ReportViewer1. The filters come from txtCodSuc, txtNroOrden, txtCodVend and txtCedula,
' so these must hold values before the form loads. VEHICULO exists only while the form is open,
' because closing the form drops it.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Public Class rpOrdenes
    ''' <summary>
    ''' Opened in Load and closed in its Finally, so it is open only while Load's call to Mostrar
    ''' runs.
    ''' </summary>
    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Drops the scratch table that bdTemporal created, and ignores any error, such as the table
    ''' being absent.
    ''' </summary>
    Private Sub rpOrdenes_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ConexionesBD.Cn.Execute("Drop Table VEHICULO")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub rpOrdenes_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Closing the form raises FormClosed, which also drops the scratch table.
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpOrdenes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            ' The server part is built as server\instance from the global settings.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & _
                Globalvariables.NomServer & _
                "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=" & "RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Checked because an exception may be thrown before Open succeeds, leaving the
            ' connection closed.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try
    End Sub

    Public Sub Mostrar()
        ' Must run before the VEHICULO fill below, which reads the row bdTemporal writes through
        ' ConexionesBD.Cn, so both connections have to reach the same table.
        bdTemporal()
        Try
            Dim Consulta As String = Nothing
            ' OLE DB binds ? placeholders by position, not by the name passed to AddWithValue.
            ' Each table is cleared before Fill so that rows from an earlier call do not pile up.
            Consulta = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim daCONTROL As New OleDbDataAdapter(Consulta, CnOleDB)
            daCONTROL.SelectCommand.Parameters.AddWithValue("COD_SUC", txtCodSuc.Text)
            Me.dsVtaOrden.CONTROL.Clear()
            daCONTROL.Fill(Me.dsVtaOrden, "CONTROL")

            Dim ConsultaSUORD As String = Nothing
            ConsultaSUORD = "SELECT *FROM SUORD WHERE NRO_ORDEN = ?"
            Dim daSUORD As New OleDbDataAdapter(ConsultaSUORD, CnOleDB)
            daSUORD.SelectCommand.Parameters.AddWithValue("NRO_ORDEN", txtNroOrden.Text)
            Me.dsVtaOrden.SUORD.Clear()
            daSUORD.Fill(Me.dsVtaOrden, "SUORD")

            Dim ConsultaSUORD_1 As String = Nothing
            ConsultaSUORD_1 = "SELECT *FROM SUORD_1 WHERE NRO_ORDEN = ?"
            Dim daSUORD_1 As New OleDbDataAdapter(ConsultaSUORD_1, CnOleDB)
            daSUORD_1.SelectCommand.Parameters.AddWithValue("NRO_ORDEN", txtNroOrden.Text)
            Me.dsVtaOrden.SUORD_1.Clear()
            daSUORD_1.Fill(Me.dsVtaOrden, "SUORD_1")

            Dim ConsultaEMPL As String = Nothing
            ConsultaEMPL = "SELECT *FROM EMPL WHERE COD_EMP = ?"
            Dim daEMPL As New OleDbDataAdapter(ConsultaEMPL, CnOleDB)
            daEMPL.SelectCommand.Parameters.AddWithValue("COD_EMP", txtCodVend.Text)
            Me.dsVtaOrden.EMPL.Clear()
            daEMPL.Fill(Me.dsVtaOrden, "EMPL")

            Dim ConsultaVEHICULO As String = Nothing
            ' There is no filter here because bdTemporal leaves at most one row, for the current
            ' order.
            ConsultaVEHICULO = "SELECT *FROM VEHICULO"
            Dim daVEHICULO As New OleDbDataAdapter(ConsultaVEHICULO, CnOleDB)
            Me.dsVtaOrden.VEHICULO.Clear()
            daVEHICULO.Fill(Me.dsVtaOrden, "VEHICULO")

            Dim ConsultaDATOCLIE As String = Nothing
            ConsultaDATOCLIE = "SELECT *FROM DATOCLIE WHERE CED_CLIE = ?"
            Dim daDATOCLIE As New OleDbDataAdapter(ConsultaDATOCLIE, CnOleDB)
            daDATOCLIE.SelectCommand.Parameters.AddWithValue("CED_CLIE", txtCedula.Text)
            Me.dsVtaOrden.DATOCLIE.Clear()
            daDATOCLIE.Fill(Me.dsVtaOrden, "DATOCLIE")

            Dim ConsultaCONFIGFISCAL As String = Nothing
            ConsultaCONFIGFISCAL = "SELECT *FROM CONFIGFISCAL"
            Dim daCONFIGFISCAL As New OleDbDataAdapter(ConsultaCONFIGFISCAL, CnOleDB)
            Me.dsVtaOrden.CONFIGFISCAL.Clear()
            daCONFIGFISCAL.Fill(Me.dsVtaOrden, "CONFIGFISCAL")


            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub SalirReporte()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Prepares a value for a quoted SQL literal. Nothing and DBNull become an empty string, and
    ''' each single quote is doubled, so O'Neil becomes O''Neil.
    ''' </summary>
    Private Function TextoSql(ByVal valor As Object) As String
        If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
        Return Replace(CStr(valor), "'", "''")
    End Function
    Public Sub bdTemporal()
        Dim Anno, Color, INFORME, KMH, SERIAL, MARCA, MODELO, COD_SEG, PLACA As String
        Try
            ' Fails without effect when the table already exists, and the DELETE below then clears
            ' any leftover rows.
            ConexionesBD.Cn.Execute("CREATE TABLE VEHICULO (NRO_ORDEN float null,COD_SEG VARCHAR(5) NULL,NOM_SEG VARCHAR(50)  NULL,BENEFICIARIO VARCHAR(100) NULL,POLIZA VARCHAR(50)  NULL,SINIESTRO VARCHAR(50)  NULL,PLACA VARCHAR(15)  NULL,SERIAL VARCHAR(50)  NULL,MODELO VARCHAR(50) NULL,MARCA VARCHAR(50)  NULL,COLOR VARCHAR(50)  NULL,KMH VARCHAR(30)  NULL,AÑO VARCHAR(5)  NULL,INFORME VARCHAR(MAX) NULL)")
        Catch ex As Exception
        End Try
        ' Every error in this block is swallowed, so a failed lookup just leaves VEHICULO without
        ' a row for this order.
        Try
            ConexionesBD.Cn.Execute("DELETE FROM VEHICULO")
            ' COD_SEG first holds the insurer code and is later overwritten with the insurer name.
            ' Unassigned locals stay Nothing, which TextoSql turns into empty strings.
            COD_SEG = Nothing : INFORME = Nothing
            Dim RsConexionBd As ADODB.Recordset = ConexionesBD.Rs
            RsConexionBd.Open("SELECT *FROM SUASEG WHERE NRO_ORDEN = '" & TextoSql(txtNroOrden.Text) & "'", ConexionesBD.Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            ' Only the first SUASEG row for the order is used.
            If Not RsConexionBd.EOF Then
                If Not IsDBNull(RsConexionBd.Fields("COD_SEG").Value) Then COD_SEG = RsConexionBd.Fields("COD_SEG").Value
                If Not IsDBNull(RsConexionBd.Fields("PLACA").Value) Then PLACA = RsConexionBd.Fields("PLACA").Value
                If Not IsDBNull(RsConexionBd.Fields("INFORME").Value) Then INFORME = RsConexionBd.Fields("INFORME").Value
                ConexionesBD.Rc.Open("SELECT *FROM SUSEG WHERE COD_SEG = '" & TextoSql(COD_SEG) & "'", ConexionesBD.Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Not ConexionesBD.Rc.EOF Then
                    ' From here COD_SEG holds the name. If SUSEG has no match it keeps the code,
                    ' which then also goes into NOM_SEG.
                    COD_SEG = ConexionesBD.Rc.Fields("NOM_SEG").Value
                End If
                ConexionesBD.Rc.Close()

                ConexionesBD.Rc.Open("SELECT *FROM SUVEHI WHERE PLACA = '" & TextoSql(PLACA) & "'", ConexionesBD.Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                ' A row is inserted only when the plate is found in SUVEHI. Otherwise VEHICULO
                ' stays empty and the report shows no vehicle.
                If Not ConexionesBD.Rc.EOF Then
                    If Not IsDBNull(ConexionesBD.Rc.Fields("SERIAL").Value) Then SERIAL = ConexionesBD.Rc.Fields("SERIAL").Value
                    If Not IsDBNull(ConexionesBD.Rc.Fields("MODELO").Value) Then MODELO = ConexionesBD.Rc.Fields("MODELO").Value
                    If Not IsDBNull(ConexionesBD.Rc.Fields("MARCA").Value) Then MARCA = ConexionesBD.Rc.Fields("MARCA").Value
                    If Not IsDBNull(ConexionesBD.Rc.Fields("COLOR").Value) Then Color = ConexionesBD.Rc.Fields("COLOR").Value
                    If Not IsDBNull(ConexionesBD.Rc.Fields("KMH").Value) Then KMH = ConexionesBD.Rc.Fields("KMH").Value
                    If Not IsDBNull(ConexionesBD.Rc.Fields("AÑO").Value) Then Anno = ConexionesBD.Rc.Fields("AÑO").Value

                    ' The code column is read again from RsConexionBd because the local COD_SEG
                    ' now holds the name.
                    ConexionesBD.Cn.Execute("Insert Into VEHICULO(NRO_ORDEN,COD_SEG,NOM_SEG,BENEFICIARIO,POLIZA,SINIESTRO,PLACA,SERIAL,MODELO,MARCA,COLOR,KMH,AÑO,INFORME) Values ('" & TextoSql(txtNroOrden.Text) & "','" & TextoSql(RsConexionBd.Fields("COD_SEG").Value) & "','" & TextoSql(COD_SEG) & "','" & TextoSql(RsConexionBd.Fields("BENEFICIARIO").Value) & "','" & TextoSql(RsConexionBd.Fields("POLIZA").Value) & "','" & TextoSql(RsConexionBd.Fields("SINIESTRO").Value) & "','" & TextoSql(PLACA) & "','" & TextoSql(SERIAL) & "','" & TextoSql(MODELO) & "','" & TextoSql(MARCA) & "','" & TextoSql(Color) & "','" & TextoSql(KMH) & "','" & TextoSql(Anno) & "','" & TextoSql(INFORME) & "')")
                End If
                ' Closed on both branches because Rc was opened either way.
                ConexionesBD.Rc.Close()
            End If
            RsConexionBd.Close()
            RsConexionBd = Nothing
        Catch ex As Exception
        End Try
    End Sub
End Class
