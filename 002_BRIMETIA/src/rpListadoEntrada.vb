' Fills this report form's dataset from a SQL Server database over OLE DB and redraws its report
' viewer, and pressing Escape closes the form. On load the form builds and opens CnOleDB and calls
' Mostrar. It closes the connection whether or not that succeeded. Mostrar loads Cab_Ord rows
' matching innCod_Usu and SIPTEMP rows matching innCod_Suc, emptying each table before it is
' filled.
Imports System.Data.OleDb

Public Class rpListadoEntrada

    ''' <summary>
    ''' Used by both Load and Mostrar; it is created anew on each load and left closed afterwards.
    ''' </summary>
    Dim CnOleDB As OleDbConnection

    '----------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------
    '---------------------------------[PROCEDIMIENTOS]-------------------------------------------
    '----------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------
    Private Sub rpListadoEntrada_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpListadoEntrada_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            ' Server, instance and credentials come from globals, with the instance joined to the
            ' server by a backslash; the database name is fixed.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};" + _
                                        "server=" & NomServer & "\" & cInstanciaSQL & ";" + _
                                        "uid=" & cUserConexion & ";" & _
                                        "pwd=" & cUserPassword & ";" & _
                                        "database=RALLELIA"
            CnOleDB.Open()
            Me.Mostrar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Runs on success and failure; if Open threw, State is still Closed and nothing is
            ' closed.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    '----------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------
    '---------------------------[FUNCIONES | SUBRUTINAS |  ]--------------------------
    '----------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------

    Public Sub Mostrar()
        Try
            Dim SQL As String = Nothing
            ' OLE DB binds each ? by position, so the name given to the parameter is ignored and
            ' the order of AddWithValue calls must follow the placeholders.
            SQL = "SELECT *FROM Cab_Ord WHERE COD_USU = ?"
            Dim da As New OleDbDataAdapter(SQL, CnOleDB)
            ' Concatenating an empty string turns the value into a String, so a Nothing global is
            ' sent as an empty string.
            da.SelectCommand.Parameters.AddWithValue("@COD_USU", innCod_Usu & "")
            ' Fill adds to rows already held, so without this a second call would show duplicated
            ' rows.
            dsEntradas.Cab_Ord.Clear()
            da.Fill(Me.dsEntradas, "Cab_Ord")

            Dim SQL2 As String = Nothing
            SQL2 = "SELECT *FROM SIPTEMP WHERE COD_SUC = ?"
            Dim da2 As New OleDbDataAdapter(SQL2, CnOleDB)
            da2.SelectCommand.Parameters.AddWithValue("@COD_SUC", innCod_Suc & "")
            dsEntradas.SIPTEMP.Clear()
            da2.Fill(Me.dsEntradas, "SIPTEMP")

            ReportViewer1.RefreshReport()

        Catch ex As Exception
            ' A failure stops the remaining steps, so SIPTEMP may keep old or cleared rows and the
            ' viewer is not refreshed.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

End Class
