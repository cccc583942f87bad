' Stand-in for Microsoft SQL Server (part 3 of 3): the server. Each database is one SQLite file
' (Mono.Data.Sqlite) named <database>.sqlite in the folder given by the environment variable SQLSERVER_DATA
' (default: a "sqlserver" folder beside the executables). master always exists; CREATE DATABASE makes a new
' file; opening a database that does not exist fails as SQL Server does. Host, instance and credentials in
' the connection string are taken as given: no sign-in service is rebuilt.
Imports System.IO
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace SqlServerStandIn

    ''' <summary>The parts of an ODBC, OLE DB or SqlClient connection string the stand-in uses.</summary>
    Public Class ConnectionInfo
        Public Server As String = ""
        Public Database As String = "master"
        Public User As String = ""
        Public Password As String = ""
        Public Provider As String = ""
        Public Driver As String = ""

        Public Shared Function Parse(connectionString As String) As ConnectionInfo
            Dim ci As New ConnectionInfo()
            For Each part In SplitPairs(If(connectionString, ""))
                Dim eq = part.IndexOf("="c)
                If eq <= 0 Then Continue For
                Dim key = part.Substring(0, eq).Trim().ToLowerInvariant()
                Dim value = part.Substring(eq + 1).Trim()
                ' Only outer braces are stripped, so ODBC's escaped }} stays doubled. A value
                ' wrapped in the single or double quotes SqlClient accepts keeps its quotes here,
                ' and only braces, not quotes, stop SplitPairs from ending a pair at a semicolon.
                If value.StartsWith("{") AndAlso value.EndsWith("}") Then value = value.Substring(1, value.Length - 2)
                Select Case key
                    Case "database", "initial catalog" : ci.Database = value
                    Case "server", "data source", "address", "addr", "network address" : ci.Server = value
                    Case "uid", "user id", "user" : ci.User = value
                    Case "pwd", "password" : ci.Password = value
                    Case "provider" : ci.Provider = value
                    Case "driver" : ci.Driver = value
                End Select
            Next
            If String.IsNullOrEmpty(ci.Database) Then ci.Database = "master"
            Return ci
        End Function

        Private Shared Function SplitPairs(s As String) As List(Of String)
            Dim r As New List(Of String)
            Dim sb As New Text.StringBuilder()
            Dim inBrace = False
            For Each c In s
                If c = "{"c Then inBrace = True
                If c = "}"c Then inBrace = False
                If c = ";"c AndAlso Not inBrace Then r.Add(sb.ToString()) : sb.Clear() Else sb.Append(c)
            Next
            r.Add(sb.ToString())
            Return r
        End Function
    End Class

    ''' <summary>Rows and columns a statement returns, values already in SQL Server's types.</summary>
    Public Class SqlResult
        Public Columns As New List(Of String)
        Public DeclTypes As New List(Of String)
        Public Rows As New List(Of Object())
        Public RecordsAffected As Integer = -1

        ''' <summary>True when the statement returns rows (a SELECT), even none.</summary>
        Public ReadOnly Property HasColumns As Boolean
            Get
                Return Columns.Count > 0
            End Get
        End Property

        ''' <summary>The rows as a DataTable (columns typed from the declared types).</summary>
        Public Function ToDataTable(Optional name As String = "Table") As DataTable
            Dim dt As New DataTable(name)
            For c = 0 To Columns.Count - 1
                Dim sample As Object = Nothing
                If Rows.Count > 0 Then sample = Rows(0)(c)
                Dim colName = Columns(c)
                Dim n = 1
                While dt.Columns.Contains(colName) : colName = Columns(c) & n : n += 1 : End While
                dt.Columns.Add(colName, SqlValues.ClrType(DeclTypes(c), sample))
            Next
            For Each r In Rows
                dt.Rows.Add(r)
            Next
            dt.AcceptChanges()
            Return dt
        End Function

        ''' <summary>
        ''' Loads the rows into a (typed or plain) DataTable as DbDataAdapter.Fill does: result columns go to the
        ''' table's columns of the same name (case-insensitive), missing columns are added, the table's column
        ''' types convert the values. Returns the number of rows.
        ''' </summary>
        Public Function FillTable(table As DataTable) As Integer
            Dim map(Columns.Count - 1) As Integer
            For c = 0 To Columns.Count - 1
                ' Two result columns with the same name both map to one table column, so the later
                ' value wins, whereas DbDataAdapter.Fill adds the second one under a new name with
                ' a number appended (name1).
                Dim col = table.Columns(Columns(c))
                If col Is Nothing Then
                    Dim sample As Object = Nothing
                    If Rows.Count > 0 Then sample = Rows(0)(c)
                    col = table.Columns.Add(Columns(c), SqlValues.ClrType(DeclTypes(c), sample))
                End If
                map(c) = col.Ordinal
            Next
            table.BeginLoadData()
            Try
                For Each r In Rows
                    Dim values(table.Columns.Count - 1) As Object
                    For c = 0 To Columns.Count - 1
                        values(map(c)) = r(c)
                    Next
                    table.LoadDataRow(values, True)
                Next
            Finally
                table.EndLoadData()
            End Try
            Return Rows.Count
        End Function
    End Class

    ''' <summary>The SQL Server stand-in: databases, connections, and a small API the tests can read rows with.</summary>
    Public NotInheritable Class SqlEngine
        Private Sub New()
        End Sub

        Private Shared _registered As Boolean
        Private Shared ReadOnly Gate As New Object()

        ''' <summary>Folder holding one &lt;database&gt;.sqlite file per database.</summary>
        Public Shared ReadOnly Property DataFolder As String
            Get
                Dim f = Environment.GetEnvironmentVariable("SQLSERVER_DATA")
                If String.IsNullOrEmpty(f) Then
                    Dim entry = Reflection.Assembly.GetEntryAssembly()
                    Dim baseDir = If(entry IsNot Nothing, Path.GetDirectoryName(entry.Location), AppDomain.CurrentDomain.BaseDirectory)
                    f = Path.Combine(baseDir, "sqlserver")
                End If
                If Not Directory.Exists(f) Then Directory.CreateDirectory(f)
                Return f
            End Get
        End Property

        ''' <summary>File of a database, found case-insensitively (SQL Server's names are); Nothing if none.</summary>
        Public Shared Function DatabaseFile(name As String) As String
            Dim folder = DataFolder
            For Each f In Directory.GetFiles(folder, "*.sqlite")
                If String.Equals(Path.GetFileNameWithoutExtension(f), SafeName(name), StringComparison.OrdinalIgnoreCase) Then Return f
            Next
            If String.Equals(name, "master", StringComparison.OrdinalIgnoreCase) Then
                ' master here is an empty SQLite file with none of the system tables and views
                ' that SQL Server's master database holds.
                Dim m = Path.Combine(folder, "master.sqlite")
                CreateFile(m)
                Return m
            End If
            Return Nothing
        End Function

        Public Shared Function DatabaseExists(name As String) As Boolean
            Return DatabaseFile(name) IsNot Nothing
        End Function

        Private Shared Function SafeName(name As String) As String
            Dim s = If(name, "").Trim()
            For Each c In Path.GetInvalidFileNameChars()
                s = s.Replace(c, "_"c)
            Next
            Return s
        End Function

        Private Shared Sub CreateFile(file As String)
            If IO.File.Exists(file) Then Return
            Using c As New SqliteConnection("Data Source=" & file)
                c.Open()
                Using cmd = c.CreateCommand()
                    cmd.CommandText = "PRAGMA user_version = 1"
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        ''' <summary>CREATE DATABASE.</summary>
        Public Shared Sub CreateDatabase(name As String)
            SyncLock Gate
                If String.IsNullOrWhiteSpace(name) Then Throw New SqlServerError("Incorrect syntax near 'DATABASE'.")
                If DatabaseExists(name) Then Throw New SqlServerError("Database '" & name & "' already exists. Choose a different database name.")
                CreateFile(Path.Combine(DataFolder, SafeName(name) & ".sqlite"))
            End SyncLock
        End Sub

        Friend Shared Sub RegisterFunctions()
            SyncLock Gate
                If _registered Then Return
                SqliteFunction.RegisterFunction(GetType(SsTextCollation))
                SqliteFunction.RegisterFunction(GetType(SsDateCollation))
                SqliteFunction.RegisterFunction(GetType(SsStoreFunction))
                SqliteFunction.RegisterFunction(GetType(SsGetDateFunction))
                SqliteFunction.RegisterFunction(GetType(SsDatePartFunction))
                SqliteFunction.RegisterFunction(GetType(SsLikeFunction))
                _registered = True
            End SyncLock
        End Sub

        ''' <summary>Opens a connection as the connection string asks. Fails as SQL Server does when the
        ''' database does not exist.</summary>
        Public Shared Function Connect(connectionString As String) As SqlSession
            Return OpenDatabase(ConnectionInfo.Parse(connectionString).Database)
        End Function

        Public Shared Function OpenDatabase(database As String) As SqlSession
            Dim f = DatabaseFile(database)
            If f Is Nothing Then Throw New SqlServerError("Cannot open database """ & database & """ requested by the login. The login failed.")
            Return New SqlSession(database, f)
        End Function

        ''' <summary>Runs a statement on a database and returns its rows (for tests and tools).
        ''' ? markers take the values in order.</summary>
        Public Shared Function Query(database As String, sql As String, ParamArray values() As Object) As DataTable
            Using s = OpenDatabase(database)
                Return s.Run(sql, values).ToDataTable()
            End Using
        End Function

        ''' <summary>Runs a statement on a database; returns the rows affected.</summary>
        Public Shared Function Execute(database As String, sql As String, ParamArray values() As Object) As Integer
            Using s = OpenDatabase(database)
                Return s.Run(sql, values).RecordsAffected
            End Using
        End Function
    End Class

    ''' <summary>One open connection to one database.</summary>
    Public Class SqlSession
        Implements IDisposable, ISchema

        Private ReadOnly _cn As SqliteConnection
        Private ReadOnly _schema As New Dictionary(Of String, List(Of ColumnInfo))(StringComparer.OrdinalIgnoreCase)
        Private _schemaVersion As Long = -1
        Public ReadOnly Property Database As String
        Public ReadOnly Property FileName As String

        Friend Sub New(database As String, file As String)
            SqlEngine.RegisterFunctions()
            Me.Database = database
            Me.FileName = file
            _cn = New SqliteConnection("Data Source=" & file & ";Pooling=False")
            _cn.Open()
            Using cmd = _cn.CreateCommand()
                ' SQLite locks the whole database file, not rows as SQL Server does. While another
                ' connection is writing, a statement waits up to 10 seconds and then fails instead
                ' of running alongside it.
                cmd.CommandText = "PRAGMA busy_timeout = 10000"
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Private _tx As SqliteTransaction

        ''' <summary>The client's own transaction (ADO's BeginTrans): the statements that follow run in it until
        ''' EndTransaction commits or rolls it back. A statement's own transaction nests inside it.</summary>
        Public Sub BeginTransaction()
            _tx = _cn.BeginTransaction()
        End Sub

        Public Sub EndTransaction(commit As Boolean)
            If _tx Is Nothing Then Throw New SqlServerError("No transaction is active.")
            If commit Then _tx.Commit() Else _tx.Rollback()
            _tx = Nothing
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return _cn.State = ConnectionState.Open
            End Get
        End Property

        Public Sub Close()
            If _cn.State <> ConnectionState.Closed Then _cn.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
            _cn.Dispose()
        End Sub

        ' ---- schema ----

        Private Sub CheckSchema()
            Using cmd = _cn.CreateCommand()
                cmd.CommandText = "PRAGMA schema_version"
                Dim v = Convert.ToInt64(cmd.ExecuteScalar())
                If v <> _schemaVersion Then _schema.Clear() : _schemaVersion = v
            End Using
        End Sub

        Friend Function Columns(table As String) As List(Of ColumnInfo) Implements ISchema.Columns
            If String.IsNullOrEmpty(table) Then Return Nothing
            Dim r As List(Of ColumnInfo) = Nothing
            If _schema.TryGetValue(table, r) Then Return r
            r = New List(Of ColumnInfo)
            Using cmd = _cn.CreateCommand()
                cmd.CommandText = "PRAGMA table_info(" & SqlValues.SqlLiteral(table) & ")"
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        Dim decl = Convert.ToString(rd.GetValue(2))
                        r.Add(New ColumnInfo With {.Name = Convert.ToString(rd.GetValue(1)), .DeclType = decl,
                              .IsIdentity = Convert.ToInt64(rd.GetValue(5)) = 1 AndAlso decl.Equals("INTEGER", StringComparison.OrdinalIgnoreCase)})
                    End While
                End Using
            End Using
            If r.Count = 0 Then r = Nothing
            _schema(table) = r
            Return r
        End Function

        Private Function ObjectExists(name As String) As Boolean
            Using cmd = _cn.CreateCommand()
                cmd.CommandText = "SELECT COUNT(*) FROM sqlite_master WHERE name = ? COLLATE NOCASE"
                cmd.Parameters.Add(New SqliteParameter() With {.Value = name})
                If Convert.ToInt64(cmd.ExecuteScalar()) > 0 Then Return True
            End Using
            Return FindProc(name) IsNot Nothing
        End Function

        ' ---- running T-SQL ----

        ''' <summary>Runs one T-SQL statement. ? markers take positional values in order; @names take named values.</summary>
        Public Function Run(sql As String, Optional positional As IList(Of Object) = Nothing, Optional named As IDictionary(Of String, Object) = Nothing) As SqlResult
            If Not IsOpen Then Throw New SqlServerError("The connection is closed.")
            CheckSchema()
            Dim p = SqlRewriter.Plan(sql, Me)
            Select Case p.Kind
                Case PlanKind.Noop
                    Return New SqlResult()
                Case PlanKind.CreateDatabase
                    SqlEngine.CreateDatabase(p.DbName)
                    Return New SqlResult()
                Case PlanKind.CreateProc
                    CreateProc(p)
                    Return New SqlResult()
            End Select
            Return RunPlan(p, positional, named)
        End Function

        Private Function RunPlan(p As SqlPlan, positional As IList(Of Object), named As IDictionary(Of String, Object)) As SqlResult
            ' SQL Server's checks that SQLite makes differently
            If p.Verb = "CREATE TABLE" OrElse p.Verb = "CREATE TRIGGER" Then
                If ObjectExists(p.Target) Then Throw New SqlServerError("There is already an object named '" & p.Target & "' in the database.")
            End If
            If p.Verb = "ALTER ADD" OrElse p.Verb = "ALTER DROP" Then
                Dim cols = Columns(p.Target)
                If cols Is Nothing Then Throw New SqlServerError("Cannot find the object """ & p.Target & """ because it does not exist or you do not have permissions.")
                For Each c In p.AddColumns
                    If SqlRewriter.FindCol(cols, c) IsNot Nothing Then Throw New SqlServerError("Column names in each table must be unique. Column name '" & c & "' in table '" & p.Target & "' is specified more than once.")
                Next
                For Each c In p.DropColumns
                    If SqlRewriter.FindCol(cols, c) Is Nothing Then Throw New SqlServerError("ALTER TABLE DROP COLUMN failed because column '" & c & "' does not exist in table '" & p.Target & "'.")
                Next
            End If

            Dim attached = False
            If p.AttachDb IsNot Nothing Then
                Dim f = SqlEngine.DatabaseFile(p.AttachDb)
                If f Is Nothing Then Throw New SqlServerError("Database '" & p.AttachDb & "' does not exist. Make sure that the name is entered correctly.")
                Exec("ATTACH DATABASE " & SqlValues.SqlLiteral(f) & " AS " & SqlRewriter.AttachAlias)
                attached = True
            End If
            Dim tx As SqliteTransaction = Nothing
            If p.Steps.Count > 1 Then tx = _cn.BeginTransaction()
            Dim result As New SqlResult()
            Dim posIndex = 0
            Try
                Dim total = 0
                For Each st In p.Steps
                    Using cmd = _cn.CreateCommand()
                        cmd.CommandText = st.Sql
                        If tx IsNot Nothing Then cmd.Transaction = tx
                        For Each prm In st.Params
                            Dim v As Object = Nothing
                            If prm.Kind = TK.NamedParam Then
                                v = NamedValue(named, prm.Name)
                            Else
                                If positional Is Nothing OrElse posIndex >= positional.Count Then Throw New SqlServerError("No value given for one or more required parameters.")
                                v = positional(posIndex) : posIndex += 1
                            End If
                            cmd.Parameters.Add(New SqliteParameter() With {.Value = BindValue(v, prm.Conv)})
                        Next
                        Using rd = cmd.ExecuteReader()
                            If rd.FieldCount > 0 Then
                                result = New SqlResult()
                                For c = 0 To rd.FieldCount - 1
                                    result.Columns.Add(rd.GetName(c))
                                    result.DeclTypes.Add(rd.GetDataTypeName(c))
                                Next
                                While rd.Read()
                                    Dim row(rd.FieldCount - 1) As Object
                                    For c = 0 To rd.FieldCount - 1
                                        Dim raw As Object
                                        Try
                                            raw = rd.GetValue(c)
                                        Catch ex As Exception
                                            raw = rd.GetString(c)
                                        End Try
                                        row(c) = SqlValues.FromStore(raw, result.DeclTypes(c))
                                    Next
                                    result.Rows.Add(row)
                                End While
                            End If
                            rd.Close()
                            If rd.RecordsAffected > 0 Then total += rd.RecordsAffected
                        End Using
                    End Using
                Next
                If Not result.HasColumns Then result.RecordsAffected = total
                If tx IsNot Nothing Then tx.Commit()
            Catch ex As SqliteException
                If tx IsNot Nothing Then tx.Rollback()
                Throw New SqlServerError(MapError(ex, p))
            Catch ex As Exception
                If tx IsNot Nothing Then tx.Rollback()
                Throw
            Finally
                If attached Then Exec("DETACH DATABASE " & SqlRewriter.AttachAlias)
            End Try
            If p.Verb = "CREATE TRIGGER" Then RememberTrigger(p)
            If p.Verb = "CREATE TABLE" OrElse p.Verb = "ALTER ADD" OrElse p.Verb = "ALTER DROP" Then RefreshTriggers(p.Target)
            If p.ResetIdentity IsNot Nothing Then
                Try
                    Exec("DELETE FROM sqlite_sequence WHERE name = " & SqlValues.SqlLiteral(p.ResetIdentity) & " COLLATE NOCASE")
                Catch ex As Exception
                End Try
            End If
            Return result
        End Function

        Private Shared Function NamedValue(named As IDictionary(Of String, Object), name As String) As Object
            If named IsNot Nothing Then
                For Each kv In named
                    If String.Equals(kv.Key.TrimStart("@"c), name.TrimStart("@"c), StringComparison.OrdinalIgnoreCase) Then Return kv.Value
                Next
            End If
            Throw New SqlServerError("Must declare the scalar variable """ & name & """.")
        End Function

        ''' <summary>A parameter value as SQL Server would take it for the column it meets.</summary>
        Private Shared Function BindValue(v As Object, conv As String) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If conv IsNot Nothing Then Return SqlValues.ToStore(v, conv)
            If TypeOf v Is Date Then Return CDate(v).ToString(SqlValues.IsoFormat, CultureInfo.InvariantCulture)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            ' Without a conversion for the column, a Decimal value becomes a Double, so digits
            ' past roughly fifteen significant ones are rounded, whereas SQL Server stores a
            ' decimal value exactly.
            If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
            Return v
        End Function

        Private Sub Exec(sql As String)
            Using cmd = _cn.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>SQLite's error in SQL Server's words.</summary>
        Private Function MapError(ex As SqliteException, p As SqlPlan) As String
            Dim msg = ex.Message
            Dim nl = msg.IndexOf(ChrW(10))
            If nl >= 0 Then msg = msg.Substring(nl + 1).Trim()
            Dim m As Text.RegularExpressions.Match
            m = Text.RegularExpressions.Regex.Match(msg, "^no such table: (?:\w+\.)?(.+)$")
            If m.Success Then
                If p.Verb = "DROP TABLE" Then Return "Cannot drop the table '" & m.Groups(1).Value & "', because it does not exist or you do not have permission."
                Return "Invalid object name '" & m.Groups(1).Value & "'."
            End If
            m = Text.RegularExpressions.Regex.Match(msg, "^no such column: (?:\w+\.)?(.+)$")
            If m.Success Then Return "Invalid column name '" & m.Groups(1).Value & "'."
            m = Text.RegularExpressions.Regex.Match(msg, "^table \S+ has no column named (.+)$")
            If m.Success Then Return "Invalid column name '" & m.Groups(1).Value & "'."
            m = Text.RegularExpressions.Regex.Match(msg, "^NOT NULL constraint failed: (\w+)\.(\w+)")
            ' The message always ends "INSERT fails", even when an UPDATE set the NULL, whereas
            ' SQL Server names the statement that actually failed.
            If m.Success Then Return "Cannot insert the value NULL into column '" & m.Groups(2).Value & "', table '" & Database & ".dbo." & m.Groups(1).Value & "'; column does not allow nulls. INSERT fails."
            m = Text.RegularExpressions.Regex.Match(msg, "^(?:table|trigger|index|view) ""?([^""]+)""? already exists")
            If m.Success Then Return "There is already an object named '" & m.Groups(1).Value & "' in the database."
            m = Text.RegularExpressions.Regex.Match(msg, "^no such trigger: (?:\w+\.)?(.+)$")
            If m.Success Then Return "Cannot drop the trigger '" & m.Groups(1).Value & "', because it does not exist or you do not have permission."
            If msg.Contains("values were supplied") OrElse msg.Contains("values for") Then Return "Column name or number of supplied values does not match table definition."
            m = Text.RegularExpressions.Regex.Match(msg, "^near ""(.*)"": syntax error")
            If m.Success Then Return "Incorrect syntax near '" & m.Groups(1).Value & "'."
            If msg.Contains("incomplete input") Then Return "Incorrect syntax near the end of the statement."
            ' An error that none of the patterns above match keeps SQLite's own wording rather
            ' than SQL Server's.
            Return msg
        End Function

        ' ---- triggers ----
        ' SQL Server resolves the names in a trigger body when it fires; the SQLite trigger is written with the
        ' column types known when it is created. The T-SQL is kept, and the trigger written again when a table
        ' it names is created or altered.

        Private Sub RememberTrigger(p As SqlPlan)
            Exec("CREATE TABLE IF NOT EXISTS __ss_triggers (name TEXT PRIMARY KEY COLLATE NOCASE, tsql TEXT)")
            Using cmd = _cn.CreateCommand()
                cmd.CommandText = "INSERT OR REPLACE INTO __ss_triggers (name, tsql) VALUES (?, ?)"
                cmd.Parameters.Add(New SqliteParameter() With {.Value = p.Target})
                cmd.Parameters.Add(New SqliteParameter() With {.Value = p.Source})
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Private Sub RefreshTriggers(table As String)
            Dim kept As New List(Of String())
            Using cmd = _cn.CreateCommand()
                cmd.CommandText = "SELECT name, tsql FROM __ss_triggers"
                Try
                    Using rd = cmd.ExecuteReader()
                        While rd.Read()
                            kept.Add({rd.GetString(0), rd.GetString(1)})
                        End While
                    End Using
                Catch ex As SqliteException
                    Return
                End Try
            End Using
            For Each tr In kept
                If Not Text.RegularExpressions.Regex.IsMatch(tr(1), "\b" & Text.RegularExpressions.Regex.Escape(table) & "\b", Text.RegularExpressions.RegexOptions.IgnoreCase) Then Continue For
                Dim existing As New List(Of String)
                Using cmd = _cn.CreateCommand()
                    cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'trigger' AND (name = ? COLLATE NOCASE OR name LIKE ? ESCAPE '!')"
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = tr(0)})
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = tr(0).Replace("!", "!!").Replace("_", "!_").Replace("%", "!%") & "!_%"})
                    Using rd = cmd.ExecuteReader()
                        While rd.Read()
                            existing.Add(rd.GetString(0))
                        End While
                    End Using
                End Using
                If existing.Count = 0 Then
                    Using cmd = _cn.CreateCommand()
                        cmd.CommandText = "DELETE FROM __ss_triggers WHERE name = ?"
                        cmd.Parameters.Add(New SqliteParameter() With {.Value = tr(0)})
                        cmd.ExecuteNonQuery()
                    End Using
                    Continue For
                End If
                CheckSchema()
                Dim p = SqlRewriter.Plan(tr(1), Me)
                Using tx = _cn.BeginTransaction()
                    Try
                        For Each n In existing
                            Exec("DROP TRIGGER """ & n.Replace("""", """""") & """")
                        Next
                        For Each st In p.Steps
                            Exec(st.Sql)
                        Next
                        tx.Commit()
                    Catch ex As SqliteException
                        tx.Rollback()
                    End Try
                End Using
            Next
        End Sub

        ' ---- stored procedures ----

        Private Sub EnsureProcTable()
            Exec("CREATE TABLE IF NOT EXISTS __ss_procs (name TEXT PRIMARY KEY COLLATE NOCASE, params TEXT, body TEXT)")
        End Sub

        Private Function FindProc(name As String) As String()
            Using cmd = _cn.CreateCommand()
                cmd.CommandText = "SELECT name, params, body FROM __ss_procs WHERE name = ? COLLATE NOCASE"
                cmd.Parameters.Add(New SqliteParameter() With {.Value = name})
                Try
                    Using rd = cmd.ExecuteReader()
                        If rd.Read() Then Return {rd.GetString(0), rd.GetString(1), rd.GetString(2)}
                    End Using
                Catch ex As SqliteException
                End Try
            End Using
            Return Nothing
        End Function

        Private Sub CreateProc(p As SqlPlan)
            If ObjectExists(p.ProcName) Then Throw New SqlServerError("There is already an object named '" & p.ProcName & "' in the database.")
            EnsureProcTable()
            Dim prm = String.Join(",", p.ProcParams.ConvertAll(Function(kv) kv.Key & " " & kv.Value))
            Using cmd = _cn.CreateCommand()
                cmd.CommandText = "INSERT INTO __ss_procs (name, params, body) VALUES (?, ?, ?)"
                cmd.Parameters.Add(New SqliteParameter() With {.Value = p.ProcName})
                cmd.Parameters.Add(New SqliteParameter() With {.Value = prm})
                cmd.Parameters.Add(New SqliteParameter() With {.Value = p.ProcBody})
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>Runs a stored procedure by name with named parameters (@name → value).</summary>
        Public Function RunProcedure(name As String, parameters As IDictionary(Of String, Object)) As SqlResult
            If Not IsOpen Then Throw New SqlServerError("The connection is closed.")
            Dim proc = FindProc(name)
            If proc Is Nothing Then Throw New SqlServerError("Could not find stored procedure '" & name & "'.")
            Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each decl In proc(1).Split(","c)
                Dim d = decl.Trim()
                If d = "" Then Continue For
                Dim pn = d.Split(" "c)(0)
                Dim found = False
                If parameters IsNot Nothing Then
                    For Each kv In parameters
                        If String.Equals(kv.Key.TrimStart("@"c), pn.TrimStart("@"c), StringComparison.OrdinalIgnoreCase) Then values(pn) = kv.Value : found = True
                    Next
                End If
                ' Every parameter in the stored list must be passed, whatever the declaration
                ' carries after its name, whereas SQL Server lets a caller leave out a parameter
                ' that has a default value.
                If Not found Then Throw New SqlServerError("Procedure or function '" & proc(0) & "' expects parameter '" & pn & "', which was not supplied.")
            Next
            If parameters IsNot Nothing Then
                For Each kv In parameters
                    Dim k = "@" & kv.Key.TrimStart("@"c)
                    Dim known = False
                    For Each v In values.Keys
                        If String.Equals(v, k, StringComparison.OrdinalIgnoreCase) Then known = True
                    Next
                    If Not known Then Throw New SqlServerError(k & " is not a parameter for procedure " & proc(0) & ".")
                Next
            End If
            ' Only Run's rows or rows-affected count come back, with no output parameter values or
            ' return code, which SQL Server would also hand back from a procedure.
            Return Run(proc(2), Nothing, values)
        End Function
    End Class

End Namespace
