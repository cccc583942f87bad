' Stand-in for System.Data.SqlClient (SqlConnection, SqlCommand, SqlDataAdapter). There is no SQL Server here:
' every statement and stored procedure goes to the SQL Server stand-in in stubs/SqlServer (same database files).
' Compiled as source into the program so that these types win over System.Data's. Only the members the programs call.
Imports SqlServerStandIn

Namespace Global.System.Data.SqlClient

    Public Class SqlConnection
        Inherits StandInConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub
    End Class

    Public Class SqlParameter
        Public Property ParameterName As String
        Public Property SqlDbType As SqlDbType
        Public Property Size As Integer
        Public Property Value As Object
    End Class

    Public Class SqlParameterCollection
        Inherits Collections.Generic.List(Of SqlParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As SqlParameter
            Dim p As New SqlParameter With {.ParameterName = parameterName, .Value = value}
            Add(p)
            Return p
        End Function

        Public Overloads Function Add(parameterName As String, sqlDbType As SqlDbType, size As Integer) As SqlParameter
            Dim p As New SqlParameter With {.ParameterName = parameterName, .SqlDbType = sqlDbType, .Size = size}
            Add(p)
            Return p
        End Function
    End Class

    Public Class SqlCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As SqlConnection
        Public ReadOnly Property Parameters As New SqlParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As SqlConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Friend Function Run(Optional openIfClosed As Boolean = False) As SqlResult
            If Connection Is Nothing Then Throw New InvalidOperationException("ExecuteNonQuery: Connection property has not been initialized.")
            If Connection.State <> ConnectionState.Open Then
                If Not openIfClosed Then Throw New InvalidOperationException("ExecuteNonQuery requires an open and available Connection. The connection's current state is closed.")
                Connection.Open()
                Try
                    Return Run()
                Finally
                    Connection.Close()
                End Try
            End If
            Dim named As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each p In Parameters
                ' Only each parameter's Value reaches the engine. The SqlDbType and Size set
                ' through Add are never applied here, whereas SqlClient sends the value as that
                ' SqlDbType and cuts a variable-length value to Size.
                named(p.ParameterName) = p.Value
            Next
            If CommandType = CommandType.StoredProcedure Then Return Connection.Session.RunProcedure(CommandText, named)
            Return Connection.Session.Run(CommandText, Nothing, named)
        End Function

        ''' <summary>Rows affected (-1 for a statement that returns rows), as SqlClient reports them.</summary>
        Public Function ExecuteNonQuery() As Integer
            Return Run().RecordsAffected
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SqlDataAdapter
        Implements IDisposable

        Public Property SelectCommand As SqlCommand

        Public Sub New(selectCommand As SqlCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Return SelectCommand.Run(openIfClosed:=True).FillTable(dataTable)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
