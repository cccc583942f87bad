' Shows a report built from two SQL Server tables: Load opens an OLE DB connection from shared
' global settings, Mostrar copies the Cabecera and SIPTEMP tables into the form's dataset and
' refreshes the report viewer, and the connection is closed again; pressing Escape closes the
' form.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class rpLibroCOM

    Dim CnOleDB As OleDbConnection
    Private Sub rpLibroCOM_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.KeyCode = Keys.Escape Then

            Call SalirReporte()

        End If

    End Sub

    Private Sub rpLibroCOM_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            CnOleDB = New OleDbConnection
            ' The server part is machine\instance taken from two global values, while the database
            ' name is fixed.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & Globalvariables.NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Call Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If

        End Try

    End Sub
#Region "Manos a la obra"

    ''' <summary>
    ''' A data adapter opens a closed connection for Fill and closes it afterwards, so Mostrar can
    ''' also be called after Load has closed CnOleDB.
    ''' </summary>
    Public Sub Mostrar()
        Try
            Dim str As String = Nothing
            str = "SELECT *FROM Cabecera"
            Dim datCabecera As OleDbDataAdapter = New OleDbDataAdapter(str, CnOleDB)
            dsLibros.Cabecera.Clear()
            datCabecera.Fill(dsLibros, "Cabecera")


            Dim str1 As String = Nothing
            str1 = "SELECT *FROM SIPTEMP"
            Dim datSIPTEMP As OleDbDataAdapter = New OleDbDataAdapter(str1, CnOleDB)
            dsLibros.SIPTEMP.Clear()
            datSIPTEMP.Fill(dsLibros, "SIPTEMP")
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub SalirReporte()

        Me.Close()

    End Sub

#End Region

End Class
