' Stand-in for the part of SQL Server's client connections that System.Data.OleDb's and SqlClient's share: a
' session on the SQL Server stand-in, opened from the connection string. OleDbConnection and SqlConnection
' (stubs/InProgram) inherit it.
Namespace SqlServerStandIn

    Public Class StandInConnection
        Implements IDisposable

        Public Session As SqlSession

        Public Property ConnectionString As String

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Session IsNot Nothing AndAlso Session.IsOpen, ConnectionState.Open, ConnectionState.Closed)
            End Get
        End Property

        Public Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Session = SqlEngine.Connect(ConnectionString)
        End Sub

        Public Sub Close()
            If Session IsNot Nothing Then Session.Dispose()
            Session = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

End Namespace
