' Prepares the form on load: opens an OleDb connection to the RALLELIA database, moves four
' frames, resets fields through Limpiar and, when Text1 already has text, runs BusFactura while
' the connection is open, then closes the connection.
Imports System.Data.OleDb

Partial Public Class frmOrdenPago
    Inherits System.Windows.Forms.Form

    Private Sub frmOrdenPago_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO() 'Conexion a la bd

        Try

            'ABRIMOS CONEXION PARA AGREGAR
            CnOleDB = New OleDbConnection()
            ' Server and instance are joined with a backslash, so SRV and SQLEXPRESS give
            ' SRV\SQLEXPRESS.
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()

            With Frame3
                .Top = 80
                .Left = 118
            End With

            With Frame4
                .Top = 85
                .Left = 23
            End With

            With Frame5
                .Top = 49
                .Left = 385
            End With

            With Frame6
                .Top = 86
                .Left = 204
            End With

            Limpiar()

            ' VB compares a string with Nothing as with an empty string, so an empty Text1 skips
            ' BusFactura.
            If Text1.Text <> Nothing Then
                BusFactura()
            End If


        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' The State check keeps Close from running when Open failed.
            If CnOleDB.State = ConnectionState.Open Then
                CnOleDB.Close()
            End If
        End Try

    End Sub

End Class
