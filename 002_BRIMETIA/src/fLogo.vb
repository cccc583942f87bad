' Saves and reads a logo image through SQL Server stored procedures. ConectODBC owns a connection
' field that subclasses share. fLogo calls conectodbc before each command and desconectodbc in
' Finally, so the connection is closed whether the command succeeds or fails. vLogo carries the
' image bytes and branch code that become procedure parameters. Errors are shown in a message box
' and returned as False or Nothing rather than thrown.
Imports System.Data.SqlClient
Public Class ConectODBC
    Protected cConectado As New SqlConnection
    Protected Function conectodbc()
        Try
            ' The server name comes from Globalvariables.NomServer plus the SQLEXPRESS instance,
            ' and each call replaces the previous connection object.
            cConectado = New SqlConnection("data source= " & Globalvariables.NomServer & "\SQLEXPRESS;initial catalog=RALLELIA;User id=sa;password=<password>")
            cConectado.Open()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
    Protected Function desconectodbc()
        Try

            ' Checking the state first makes a repeated call, or a call after a failed open,
            ' return False instead of raising an error.
            If cConectado.State = ConnectionState.Open Then
                cConectado.Close()
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
End Class
Public Class fLogo
    Inherits ConectODBC
    Dim cmd As New SqlCommand
    Public Function Editar(ByVal dts As vLogo) As Boolean
        Try
            conectodbc()
            cmd = New SqlCommand("Modifica_Logo")
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection = cConectado
            cmd.Parameters.AddWithValue("@foto", dts.gFoto)
            ' The row count from ExecuteNonQuery is converted to Boolean, so zero affected rows
            ' gives False and any other count gives True.
            If cmd.ExecuteNonQuery Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            desconectodbc()
        End Try
    End Function
#Disable Warning IDE1006 ' Estilos de nombres
    Public Function mostrar(ByVal dts As vLogo) As DataTable
#Enable Warning IDE1006 ' Estilos de nombres
        Try
            Dim dt As New DataTable
            Dim da As SqlDataAdapter
            conectodbc()
            cmd = New SqlCommand("Mostrar_Logo")
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection = cConectado
            ' The branch code is sent as NVarChar with a length of 5.
            cmd.Parameters.Add("@COD_SUC", SqlDbType.NVarChar, 5).Value = dts.gCod_suc
            If cmd.ExecuteNonQuery Then
                ' The adapter reuses the same command and open connection, so Fill runs the
                ' procedure and loads its result set into dt.
                da = New SqlDataAdapter(cmd)
                da.Fill(dt)
                Return dt
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            desconectodbc()
        End Try
    End Function
End Class
Public Class vLogo
    Private Foto As Byte()
    Private Cod_Suc As String
    Public Property gFoto() As Object
        Get
            Return Foto
        End Get
        Set(ByVal value As Object)
            Foto = value
        End Set
    End Property
    Public Property gCod_suc() As Object
        Get
            Return Cod_Suc
        End Get
        Set(ByVal value As Object)
            Cod_Suc = value
        End Set
    End Property
    Public Sub New()

    End Sub
    Public Sub New(ByVal Foto As Byte())
        Me.gFoto = Foto
        Me.gCod_suc = Cod_Suc
    End Sub
End Class
