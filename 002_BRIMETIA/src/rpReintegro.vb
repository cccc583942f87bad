' Fills the report viewer with the data for one note number. On load, a second OLE DB connection
' to the RALLELIA database is opened and Mostrar is called. Mostrar has bdTemporal create the work
' table NcDetalle and copies the note's lines from SUNOC_1 into it, adding each article's
' description from PRODUCTO. It then loads five tables of dsReintegro with parameterized queries,
' refreshes the report and drops the work table. The text boxes holding the keys must be filled
' before the form loads, and Escape closes the form.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Public Class rpReintegro
    ''' <summary>
    ''' Used only for the dataset fills in Mostrar; it is opened in Load and closed in Load's
    ''' Finally.
    ''' </summary>
    Dim CnOleDB As OleDbConnection
    Private Sub rpReintegro_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If (e.KeyCode = Keys.Escape) Then SalirReporte()
    End Sub
    Private Sub rpReintegro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConectADO()
        Try
            CnOleDB = New OleDbConnection
            ' Server and instance are joined with a backslash, so SRV and SQLEXPRESS give
            ' SRV\SQLEXPRESS.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";" & "uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' If Open threw, the state is not Open and Close is skipped; otherwise the connection
            ' is closed whether Mostrar succeeded or not.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub
    Sub Mostrar()
        ' The work table must exist before the DELETE and INSERTs. If CREATE fails because a
        ' previous run never reached the DROP, bdTemporal only shows the message, and the DELETE
        ' below empties the leftover rows.
        bdTemporal()
        Try
            Cn.Execute("DELETE FROM NcDetalle")
            ' Single quotes are doubled, so a note O'1 is sent as 'O''1'.
            Rs.Open("SELECT *FROM SUNOC_1 where Nro_Nota = '" & Replace(txtNota.Text, "'", "''") & "'", Cn)
            Dim v, nom
            Do While Not Rs.EOF
                v = Rs.Fields("COD_ARTI").Value
                nom = Nothing
                ' When PRODUCTO has no matching row, nom stays Nothing and Convert.ToString turns
                ' it into an empty DES_ARTI.
                Rx.Open("SELECT *FROM PRODUCTO Where COD_ARTI = '" & Replace(Convert.ToString(v), "'", "''") & "'", Cn)
                If Not Rx.EOF Then
                    nom = Rx.Fields("DES_ARTI").Value
                End If
                Rx.Close()

                Cn.Execute("INSERT INTO NcDetalle (NRO_NOTA" & "," & "COD_SUC" & "," & "NRO_FAC" & "," & "TIPODOC" & "," & "COD_ARTI" & "," & "DES_ARTI" & "," & "CAN_ARTI" & "," & "PRE_ARTI" & "," & "P_IMPUESTO" & "," & "B_IMPUESTO" & "," & "B_DESC" & "," & "P_DESC" & "," & "PVP_BRUTO" & "," & "PVP_NETO" & "," & "CONTROL" & "," & "TIPO_DIVI" & "," & "TASA_CAMB" & ") Values " & "(" & "'" & Rs.Fields("NRO_NOTA").Value & "', '" & Rs.Fields("COD_SUC").Value & "', '" & Rs.Fields("NRO_FAC").Value & "', '" & Rs.Fields("TIPODOC").Value & "', '" & Rs.Fields("COD_ARTI").Value & "', '" & Replace(Convert.ToString(nom), "'", "''") & "', '" & Rs.Fields("CAN_ARTI").Value & "', '" & Rs.Fields("PRE_ARTI").Value & "', '" & Rs.Fields("P_IMPUESTO").Value & "', '" & Rs.Fields("B_IMPUESTO").Value & "', '" & Rs.Fields("B_DESC").Value & "', '" & Rs.Fields("P_DESC").Value & "', '" & Rs.Fields("PVP_BRUTO").Value & "', '" & Rs.Fields("PVP_NETO").Value & "', '" & Rs.Fields("CONTROL").Value & "', '" & Rs.Fields("TIPO_DIVI").Value & "', '" & Rs.Fields("TASA_CAMB").Value & "')")

                Rs.MoveNext()
            Loop
            Rs.Close()
            'CONTROL
            Dim SqlCont As String = Nothing
            SqlCont = "SELECT *FROM CONTROL WHERE COD_SUC = ?"
            Dim DaCont As New OleDbDataAdapter(SqlCont, CnOleDB)
            DaCont.SelectCommand.Parameters.AddWithValue("@COD_SUC", txtCodSuc.Text)
            ' Each dataset table is cleared before Fill, so rows from an earlier run are not kept
            ' alongside the new ones.
            Me.dsReintegro.CONTROL.Clear()
            DaCont.Fill(dsReintegro, "CONTROL")
            'SUCONNOCBindingSource
            Dim SqlNot As String = Nothing
            SqlNot = "SELECT  *FROM dbo.SUCONNOC WHERE NRO_NOTA = ?"
            Dim DaNot As New OleDbDataAdapter(SqlNot, CnOleDB)
            DaNot.SelectCommand.Parameters.AddWithValue("@NRO_NOTA", txtNota.Text)
            Me.dsReintegro.SUCONNOC.Clear()
            DaNot.Fill(dsReintegro, "SUCONNOC")
            'NcDetalle
            Dim SqlDet As String = Nothing
            SqlDet = "SELECT *FROM NcDetalle WHERE NRO_NOTA = ?"
            Dim DaDet As New OleDbDataAdapter(SqlDet, CnOleDB)
            DaDet.SelectCommand.Parameters.AddWithValue("@NRO_NOTA", txtNota.Text)
            Me.dsReintegro.NcDetalle.Clear()
            DaDet.Fill(dsReintegro, "NcDetalle")
            'PAGOSBindingSource
            Dim SqlPag As String = Nothing
            ' OLE DB binds ? placeholders by position, so the four AddWithValue calls must stay in
            ' this order; the @ names play no part in matching.
            SqlPag = "SELECT *FROM PAGOS WHERE NRO_DOCU = ? AND TIPO_VENTA = ? AND NRO_PAGO = ? AND COD_PAGO = ?"
            Dim DaPag As New OleDbDataAdapter(SqlPag, CnOleDB)
            DaPag.SelectCommand.Parameters.AddWithValue("@NRO_DOCU", txtDocu.Text)
            DaPag.SelectCommand.Parameters.AddWithValue("@TIPO_VENTA", txtTpoVta.Text)
            DaPag.SelectCommand.Parameters.AddWithValue("@NRO_PAGO", txtNroPago.Text)
            DaPag.SelectCommand.Parameters.AddWithValue("@COD_PAGO", txtCodPago.Text)
            Me.dsReintegro.PAGOS.Clear()
            DaPag.Fill(dsReintegro, "PAGOS")
            'SUNOCBindingSource
            Dim SqlNC As String = Nothing
            SqlNC = "SELECT *FROM SUNOC WHERE NRO_NOTA = ?"
            Dim DaNc As New OleDbDataAdapter(SqlNC, CnOleDB)
            DaNc.SelectCommand.Parameters.AddWithValue("@NRO_NOTA", txtNota.Text)
            Me.dsReintegro.SUNOC.Clear()
            DaNc.Fill(dsReintegro, "SUNOC")
            ReportViewer1.RefreshReport()
            ' The NcDetalle rows already sit in dsReintegro, so dropping the table after the
            ' refresh leaves the report data in place. The DROP is skipped if any earlier step
            ' throws.
            Cn.Execute("DROP TABLE NcDetalle")
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub
    Sub SalirReporte()
        Me.Close()
    End Sub
    Sub bdTemporal()
        Try
            ' Every column allows NULL, and the types mirror the values copied from SUNOC_1; the
            ' INSERT in Mostrar lists the columns in this same order.
            Cn.Execute("CREATE TABLE NcDetalle " & _
   "(NRO_NOTA float null," & _
   "COD_SUC nvarchar(3) NULL," & _
   "NRO_FAC float   NULL," & _
    "TIPODOC nvarchar(2)  NULL," & _
    "COD_ARTI nvarchar(7)  NULL," & _
    "DES_ARTI nvarchar(250)  NULL," & _
    "CAN_ARTI float  NULL," & _
    "PRE_ARTI float  NULL," & _
    "P_IMPUESTO float  NULL," & _
    "B_IMPUESTO float  NULL," & _
    "B_DESC float  NULL," & _
    "P_DESC float  NULL," & _
    "PVP_BRUTO float  NULL," & _
    "PVP_NETO float  NULL," & _
    "CONTROL float  NULL," & _
    "TIPO_DIVI nvarchar(3)  NULL," & _
    "TASA_CAMB float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
