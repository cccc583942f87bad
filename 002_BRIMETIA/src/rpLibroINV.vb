' Loads the header table and the inventory book table into the dsLibros dataset and refreshes
' ReportViewer1 so the report renders them. On load it builds one OLE DB connection to the
' RALLELIA database from the server, instance and login held in Globalvariables, runs Mostrar
' through it, and closes it in Finally. Pressing Escape closes the form.
Imports System.Data.OleDb
Public Class rpLibroINV

    Dim CnOleDB As OleDbConnection

    Private Sub rpLibroINV_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpLibroINV_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try

            'Abrimos conexion
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=" & "SQLOLEDB.1;driver={SQL Server};server=" & Globalvariables.NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()


            'Mostramos los reportes
            Mostrar()


        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally

            ' The connection lives only for the load, so Mostrar has to be called before this
            ' close because it reads through CnOleDB.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If

        End Try

    End Sub

    Sub Mostrar()
        Try

            Dim cSql As String = Nothing


            'Parte uno la inicializamos en el load
            cSql = "SELECT *FROM Cabecera"
            Dim AdpDatos1 As New OleDbDataAdapter(cSql, CnOleDB)

            ' Clearing before Fill keeps rows from stacking up if Mostrar runs again on the same
            ' dataset.
            dsLibros.Cabecera.Clear()
            AdpDatos1.Fill(dsLibros, "Cabecera")

            'Segunda parte, detalles
            Dim cSql2 As String = Nothing
            cSql2 = "SELECT *FROM LibrInv"
            Dim AdpDatos2 As New OleDbDataAdapter(cSql2, CnOleDB)

            dsLibros.LibrInv.Clear()
            AdpDatos2.Fill(dsLibros, "LibrInv")


            ' Refreshing after both fills lets the report bind to the header and detail rows
            ' together.
            ReportViewer1.RefreshReport()


        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try


    End Sub

    Private Sub SalirReporte()
        Me.Close()
    End Sub

End Class
