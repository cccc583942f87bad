' Builds an Articulo table through the connection Cn, with columns for branch, user, article,
' price, tax, stock, cost, supplier, document, currency and reserved quantity; any error, such as
' the table already existing, is silently ignored.
Option Strict Off
Imports ADODB
Partial Public Class frmListaArticulo
    Inherits System.Windows.Forms.Form

    Public Sub ArchTemporal()
        ' The empty Catch swallows every exception, so callers cannot tell whether the table was
        ' created or already had another layout.
        Try
            Cn.Execute("CREATE TABLE Articulo (Cod_Suc NVARCHAR(05) ," _
            & "Cod_Usu nVARCHAR(05) ," _
            & "Rif_Suc VARCHAR(15) ," _
            & "Nom_Suc VARCHAR(100) ," _
            & "Tipo_Pro FLOAT ," _
            & "Cod_arti VARCHAR(7) ," _
            & "Des_Arti VARCHAR(250) ," _
            & "Pvp_Arti FLOAT ," _
            & "Iva_Arti FLOAT ," _
            & "Can_Exis FLOAT ," _
            & "Costo FLOAT ," _
            & "Linea VARCHAR(30) ," _
            & "SUBLI VARCHAR(30) ," _
            & "PROVEEDOR VARCHAR(50) ," _
            & "Nro_Doc VARCHAR(7) ," _
            & "Nro_Fac VARCHAR(15) ," _
            & "Fecha smalldatetime ," _
            & "Mot VARCHAR(02) ," _
            & "Obs varchar(50) ," _
            & "Moneda varchar(3) ," _
            & "Trans FLOAT ," _
            & "Ubicacion nvarchar(50) ," _
            & "Can_Rese float )")

        Catch ex As Exception
        End Try
    End Sub
End Class
