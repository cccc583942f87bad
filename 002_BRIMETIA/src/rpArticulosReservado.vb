Imports System.Data.OleDb
Public Class rpArticulosReservado
    Dim CnOleDB As OleDbConnection

    ''' <summary>
    ''' Closing the form drops the whole Articulo work table, not only this user's rows, so the next
    ''' load rebuilds it through bdTemporal; any error, such as the table not existing, is ignored.
    ''' </summary>
    Private Sub rpArticulosReservado_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Cn.Execute("DROP TABLE Articulo")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub rpArticulosReservado_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        ' Escape goes through SalirReporte, so the FormClosed handler above still drops the work
        ' table.
        If e.KeyCode = Keys.Escape Then SalirReporte()
    End Sub

  
    Private Sub rpArticulosReservado_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' CnOleDB is only for the report's data adapter, while the work table is built by the
        ' other calls; it is closed in Finally whether or not Mostrar succeeds.
        ConectADO()
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()
            Mostrar()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub
    ''' <summary>
    ''' bdTemporal must run first so that the work table holds this user's rows. The user's rows are
    ''' then loaded into the report dataset, which is cleared beforehand so that a reload never
    ''' doubles them.
    ''' </summary>
    Sub Mostrar()
        Call bdTemporal()
        Try
            Dim sTexto As String = Nothing
            sTexto = "SELECT *FROM Articulo WHERE Cod_Usu = '" & TextoSQL(innCod_Usu) & "'"
            Dim da As New OleDbDataAdapter(sTexto, CnOleDB)
            dsListadoArticulo.Articulo.Clear()
            da.Fill(dsListadoArticulo, "Articulo")
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub SalirReporte()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal; for example O'Neil
    ''' becomes O''Neil. Nothing and DBNull give an empty string.
    ''' </summary>
    Private Function TextoSQL(ByVal valor As Object) As String
        If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
        Return CStr(valor).Replace("'", "''")
    End Function
    Sub bdTemporal()
        Dim CodProducto, Nro_Orden As String
        Dim CantReserva As Integer
        Try
            ' If the table already exists, the error is ignored and the existing table is reused;
            ' the DELETE below then clears this user's rows left from an earlier run.
            Cn.Execute("CREATE TABLE Articulo (Cod_Suc NVARCHAR(05) ,Cod_Usu nVARCHAR(05) ,Rif_Suc VARCHAR(15) ,Nom_Suc VARCHAR(100) ,Tipo_Pro FLOAT ,Cod_arti VARCHAR(7) ,Des_Arti VARCHAR(250) ,Pvp_Arti FLOAT ,Iva_Arti FLOAT ,Can_Exis FLOAT ,Costo FLOAT ,Linea VARCHAR(30) ,SUBLI VARCHAR(30) ,PROVEEDOR VARCHAR(50) ,Nro_Doc VARCHAR(7) ,Nro_Fac VARCHAR(15) ,Fecha smalldatetime ,Mot VARCHAR(02) ,Obs varchar(50) ,Moneda varchar(3) ,Trans FLOAT ,Can_Rese float )")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("DELETE FROM Articulo WHERE Cod_Usu = '" & TextoSQL(innCod_Usu) & "'")
            ' Walks the orders with STATUS_VTAS 'A' in ascending order, then each order's lines.
            ' Every line writes its own row, so a product reserved in two orders appears twice,
            ' each time with its order number in Nro_Doc.
            Rs.Open("Select Nro_Orden, Status_Vtas From SUORD Where STATUS_VTAS = 'A' order by Nro_Orden asc", Cn)
            Do While Not Rs.EOF
                Nro_Orden = Rs!Nro_Orden
                Rc.Open("Select Tipo_Pro, Cod_Arti, Des_Arti, Can_Arti FROM SUORD_1 Where Nro_Orden = '" & TextoSQL(Nro_Orden) & "'", Cn)
                Do While Not Rc.EOF
                    CodProducto = Rc!COD_ARTI
                    ' CAN_ARTI is converted to Integer, so a fractional quantity is rounded, for
                    ' example 2.5 becomes 2.
                    CantReserva = Rc!CAN_ARTI
                    Rx.Open("select *from PRODUCTO WHERE COD_ARTI = '" & TextoSQL(CodProducto) & "'", Cn)
                    ' Lines whose product is missing from PRODUCTO, or whose INVENTARIO is not
                    ' "I", are skipped.
                    If Not Rx.EOF Then
                        If Rx!INVENTARIO = "I" Then
                            Cn.Execute("Insert Into Articulo (Cod_Usu,Nom_Suc,Rif_Suc,Tipo_Pro,Cod_Arti,Des_Arti,Can_Rese,Nro_Doc) Values ('" & TextoSQL(innCod_Usu) & "', '" & TextoSQL(innNom_Suc) & "', '" & TextoSQL(innRif_Suc) & "', '" & Rx!Tipo_Pro & "', '" & TextoSQL(CodProducto) & "', '" & TextoSQL(Rc!Des_Arti) & "', '" & CantReserva & "', '" & TextoSQL(Nro_Orden) & "')")
                        End If
                    End If
                    Rx.Close()
                    Rc.MoveNext()
                Loop
                Rc.Close()
                Rs.MoveNext()
            Loop
            Rs.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
