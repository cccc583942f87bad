' Stand-in for System.Data.OleDb (OleDbConnection, OleDbDataAdapter) with the SQLOLEDB provider. Mono has no
' OLE DB, so every statement goes to the SQL Server stand-in in stubs/SqlServer: same database files, same T-SQL
' rewrite, same typed values; ? parameters are bound in order. Compiled as source into the program so that these
' types win over System.Data's. Only the members the programs call.
Imports SqlServerStandIn

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits StandInConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.Generic.List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ''' <summary>Runs the command: ? markers take the parameters in order (their names do not count).
        ''' A closed connection is opened for the call and closed again, as Fill does.</summary>
        Friend Function Run() As SqlResult
            If Connection Is Nothing Then Throw New InvalidOperationException("Fill: SelectCommand.Connection property has not been initialized.")
            Dim opened = Connection.State <> ConnectionState.Open
            If opened Then Connection.Open()
            Try
                Return Connection.Session.Run(CommandText, Parameters.ConvertAll(Function(p) p.Value))
            Finally
                If opened Then Connection.Close()
            End Try
        End Function
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Public Property SelectCommand As OleDbCommand

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Dim table = dataSet.Tables(srcTable)
            If table Is Nothing Then table = dataSet.Tables.Add(srcTable)
            Return SelectCommand.Run().FillTable(table)
        End Function

        Public Function Fill(dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Return SelectCommand.Run().FillTable(dataTable)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
