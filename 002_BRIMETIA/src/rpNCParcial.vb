' Loads the form by opening an OLE DB connection to SQL Server built from Globalvariables
' settings, then Mostrar fills dsNCParcial's CONTROL table with rows matching txtCodSuc and its
' SUNOC table with rows matching txtOrden, and refreshes ReportViewer1. Mostrar needs the
' connection open, and Load closes it afterwards. Escape closes the form.
Imports System.Data.OleDb

Public Class rpNCParcial

    Private CnOleDB As OleDbConnection

    Private Sub rpNCParcial_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            SalirReporte()
        End If
    End Sub

    Private Sub rpNCParcial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & Globalvariables.NomServer & "\" & Globalvariables.cInstanciaSQL & ";uid=" & Globalvariables.cUserConexion & ";pwd=" & Globalvariables.cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Runs even when Open or Mostrar throws, and the State check skips Close when the
            ' connection never opened.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()

        End Try
    End Sub

    Sub Mostrar()
        Try
            Dim Sql As String = Nothing
            ' OLE DB binds "?" placeholders by position, so the "@COD_SUC" name is ignored and
            ' only the order in which parameters are added matters.
            Sql = "SELECT *FROM CONTROL WHERE COD_SUC = ?"

            Dim da As New OleDbDataAdapter(Sql, CnOleDB)
            da.SelectCommand.Parameters.AddWithValue("@COD_SUC", Me.txtCodSuc.Text)
            ' Clearing first stops rows from an earlier fill from being merged with the new
            ' result.
            Me.dsNCParcial.CONTROL.Clear()
            da.Fill(Me.dsNCParcial, "CONTROL")

            Dim Sql2 As String = Nothing
            Sql2 = "SELECT  *FROM SUNOC WHERE NRO_DOC = ?"

            Dim da2 As New OleDbDataAdapter(Sql2, CnOleDB)
            da2.SelectCommand.Parameters.AddWithValue("@NRO_DOC", Me.txtOrden.Text)
            Me.dsNCParcial.SUNOC.Clear()
            da2.Fill(Me.dsNCParcial, "SUNOC")

            ' Redraws the report from the freshly filled tables.
            Me.ReportViewer1.RefreshReport()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Sub SalirReporte()
        Me.Close()
    End Sub
End Class
