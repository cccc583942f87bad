' Stand-in for Microsoft SQL Server (part 1 of 3): how SQL Server types its values. The engine keeps each
' database in a SQLite file; this file turns the text the programs send (dates in the client's short date
' format, numbers in quotes, '' for empty) into what SQL Server would store, and the stored values back into
' the .NET types ADO and ADO.NET hand out for each declared column type.
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace SqlServerStandIn

    ''' <summary>An error raised by the SQL Server stand-in, with SQL Server's message text.</summary>
    Public Class SqlServerError
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>The few SQL Server type families the programs declare.</summary>
    Public Enum SqlKind
        None
        Text
        Float
        Int
        DateTime
        DateOnly
        TimeOnly
        Binary
    End Enum

    Public NotInheritable Class SqlValues
        Private Sub New()
        End Sub

        Public Const IsoFormat As String = "yyyy-MM-dd HH:mm:ss"
        Public Shared ReadOnly BaseDate As New Date(1900, 1, 1)

        ''' <summary>Type family of a declared column type (nvarchar(5), float, smalldatetime, image ...).</summary>
        Public Shared Function KindOf(declType As String) As SqlKind
            If String.IsNullOrEmpty(declType) Then Return SqlKind.None
            Dim t = declType.ToLowerInvariant()
            If t.Contains("char") OrElse t.Contains("text") OrElse t = "sysname" Then Return SqlKind.Text
            If t.StartsWith("float") OrElse t.StartsWith("real") OrElse t.StartsWith("double") OrElse t.StartsWith("decimal") OrElse t.StartsWith("numeric") OrElse t.Contains("money") Then Return SqlKind.Float
            If t.Contains("datetime") Then Return SqlKind.DateTime
            If t.StartsWith("date") Then Return SqlKind.DateOnly
            If t.StartsWith("time") Then Return SqlKind.TimeOnly
            If t.Contains("int") OrElse t = "bit" Then Return SqlKind.Int
            If t.Contains("image") OrElse t.Contains("binary") OrElse t.Contains("blob") Then Return SqlKind.Binary
            Return SqlKind.None
        End Function

        ' ---- text → date, as SQL Server reads the client's date strings ----

        Private Shared ReadOnly IsoFormats As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyyMMdd", "yyyy-MM-dd HH:mm", "yyyy/MM/dd", "yyyy/MM/dd HH:mm:ss"}
        Private Shared ReadOnly DmyFormats As String() = {"d/M/yyyy", "d/M/yyyy H:mm:ss", "d/M/yyyy H:mm", "d/M/yyyy h:mm:ss tt", "d-M-yyyy", "d.M.yyyy", "d/M/yy"}

        ''' <summary>Reads a date sent as text: ISO first, then a time alone (on 1900-01-01, as on SQL Server, not
        ''' today), then the client's current culture (what CStr(Date) wrote), then day/month/year. '' is
        ''' 1900-01-01, as on SQL Server.</summary>
        Public Shared Function TryParseDate(text As String, ByRef result As Date) As Boolean
            Dim s = If(text, "").Trim()
            If s = "" Then result = BaseDate : Return True
            If Date.TryParseExact(s, IsoFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, result) Then Return True
            Dim t As TimeSpan
            If TimeSpan.TryParse(s, CultureInfo.InvariantCulture, t) AndAlso t >= TimeSpan.Zero AndAlso t < TimeSpan.FromDays(1) Then result = BaseDate.Add(t) : Return True
            ' "p.m."/"a.m." as some Spanish cultures write them
            Dim s2 = s.Replace("a. m.", "AM").Replace("p. m.", "PM").Replace("a.m.", "AM").Replace("p.m.", "PM")
            If Date.TryParse(s2, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, result) Then Return True
            If Date.TryParseExact(s2, DmyFormats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, result) Then Return True
            Return False
        End Function

        Public Shared Function TryParseNumber(text As String, ByRef result As Double) As Boolean
            Dim s = If(text, "").Trim()
            If s = "" Then result = 0 : Return True
            Return Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, result)
        End Function

        ''' <summary>Stored form of a date for a column of the given kind (text that SQLite sorts in date order).</summary>
        Public Shared Function DateToStore(d As Date, kind As SqlKind, Optional smallDateTime As Boolean = True) As String
            Select Case kind
                Case SqlKind.DateOnly
                    Return d.Date.ToString(IsoFormat, CultureInfo.InvariantCulture)
                Case SqlKind.TimeOnly
                    Return d.ToString("HH:mm:ss", CultureInfo.InvariantCulture)
                Case Else
                    If smallDateTime Then
                        ' smalldatetime keeps minutes: 29.998 s and more round up
                        Dim m = New Date(d.Year, d.Month, d.Day, d.Hour, d.Minute, 0)
                        If d.Second >= 30 Then m = m.AddMinutes(1)
                        Return m.ToString(IsoFormat, CultureInfo.InvariantCulture)
                    End If
                    Return d.ToString(IsoFormat, CultureInfo.InvariantCulture)
            End Select
        End Function

        ''' <summary>
        ''' Converts a value the program sends (literal text or a parameter value) into the value stored for a
        ''' column of the given declared type. Throws SQL Server's conversion error when SQL Server would.
        ''' </summary>
        Public Shared Function ToStore(value As Object, declType As String) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            Dim kind = KindOf(declType)
            Dim small = declType IsNot Nothing AndAlso declType.ToLowerInvariant().Contains("small")
            Select Case kind
                Case SqlKind.Float, SqlKind.Int
                    If TypeOf value Is String Then
                        Dim d As Double
                        If Not TryParseNumber(DirectCast(value, String), d) Then
                            If kind = SqlKind.Int Then Throw New SqlServerError("Conversion failed when converting the varchar value '" & CStr(value) & "' to data type int.")
                            Throw New SqlServerError("Error converting data type varchar to float.")
                        End If
                        If kind = SqlKind.Int Then Return CLng(Math.Round(d))
                        Return d
                    ElseIf TypeOf value Is Boolean Then
                        Return If(CBool(value), 1, 0)
                    ElseIf TypeOf value Is Date Then
                        Return CDate(value).ToOADate() - 2
                    ElseIf kind = SqlKind.Int Then
                        Return Convert.ToInt64(value, CultureInfo.InvariantCulture)
                    Else
                        Return Convert.ToDouble(value, CultureInfo.InvariantCulture)
                    End If
                Case SqlKind.DateTime, SqlKind.DateOnly, SqlKind.TimeOnly
                    Dim d As Date
                    If TypeOf value Is Date Then
                        d = CDate(value)
                    ElseIf TypeOf value Is TimeSpan Then
                        d = BaseDate.Add(DirectCast(value, TimeSpan))
                    ElseIf TypeOf value Is String Then
                        If Not TryParseDate(DirectCast(value, String), d) Then Throw New SqlServerError("Conversion failed when converting date and/or time from character string.")
                    ElseIf TypeOf value Is Double OrElse TypeOf value Is Integer OrElse TypeOf value Is Long OrElse TypeOf value Is Decimal Then
                        d = BaseDate.AddDays(Convert.ToDouble(value))
                    Else
                        Return value
                    End If
                    Return DateToStore(d, kind, small)
                Case SqlKind.Text
                    If TypeOf value Is Date Then Return CStr(value)
                    If TypeOf value Is Double OrElse TypeOf value Is Single Then Return Convert.ToString(value, CultureInfo.InvariantCulture)
                    Return value
                Case Else
                    If TypeOf value Is Date Then Return CDate(value).ToString(IsoFormat, CultureInfo.InvariantCulture)
                    Return value
            End Select
        End Function

        ''' <summary>Same as ToStore, but never throws: an unconvertible value is kept as it is.</summary>
        Public Shared Function ToStoreLoose(value As Object, declType As String) As Object
            Try
                Return ToStore(value, declType)
            Catch ex As Exception
                Return value
            End Try
        End Function

        ''' <summary>SQL text of a literal of the stored value.</summary>
        Public Shared Function SqlLiteral(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return "NULL"
            If TypeOf value Is String Then Return "'" & DirectCast(value, String).Replace("'", "''") & "'"
            If TypeOf value Is Double Then Return DirectCast(value, Double).ToString("R", CultureInfo.InvariantCulture)
            If TypeOf value Is Long OrElse TypeOf value Is Integer Then Return Convert.ToString(value, CultureInfo.InvariantCulture)
            If TypeOf value Is Byte() Then Return "X'" & BitConverter.ToString(DirectCast(value, Byte())).Replace("-", "") & "'"
            Return "'" & Convert.ToString(value, CultureInfo.InvariantCulture).Replace("'", "''") & "'"
        End Function

        ''' <summary>
        ''' The value as SQL Server hands it back for the declared column type: nvarchar → String, float → Double,
        ''' int → Integer, smalldatetime → Date, date/time → text (as the legacy providers give them), image → Byte(), NULL → DBNull.
        ''' An expression (no declared type) keeps its value; whole numbers come back as Integer (COUNT(*)).
        ''' </summary>
        Public Shared Function FromStore(value As Object, declType As String) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            Dim kind = KindOf(declType)
            Try
                Select Case kind
                    Case SqlKind.Text
                        If TypeOf value Is Byte() Then Return System.Text.Encoding.UTF8.GetString(DirectCast(value, Byte()))
                        If TypeOf value Is String Then Return value
                        If TypeOf value Is Double Then Return DirectCast(value, Double).ToString("R", CultureInfo.InvariantCulture)
                        Return Convert.ToString(value, CultureInfo.InvariantCulture)
                    Case SqlKind.Float
                        If TypeOf value Is String Then
                            Dim d As Double
                            If TryParseNumber(DirectCast(value, String), d) Then Return d
                            Return value
                        End If
                        Return Convert.ToDouble(value, CultureInfo.InvariantCulture)
                    Case SqlKind.Int
                        If declType.ToLowerInvariant() = "bit" Then Return Convert.ToInt64(value) <> 0
                        If declType.ToLowerInvariant().StartsWith("bigint") Then Return Convert.ToInt64(value, CultureInfo.InvariantCulture)
                        If TypeOf value Is String Then
                            Dim d As Double
                            If TryParseNumber(DirectCast(value, String), d) Then Return CInt(d)
                            Return value
                        End If
                        Return Convert.ToInt32(value, CultureInfo.InvariantCulture)
                    Case SqlKind.DateTime, SqlKind.DateOnly, SqlKind.TimeOnly
                        Dim d As Date
                        If TypeOf value Is Date Then
                            d = CDate(value)
                        ElseIf TypeOf value Is String Then
                            If Not TryParseDate(DirectCast(value, String), d) Then Return value
                        ElseIf TypeOf value Is Double OrElse TypeOf value Is Long Then
                            d = BaseDate.AddDays(Convert.ToDouble(value))
                        Else
                            Return value
                        End If
                        ' date and time (SQL Server 2008 types) reach the legacy ODBC/OLE DB providers the
                        ' programs use as text
                        If kind = SqlKind.DateOnly Then Return d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
                        If kind = SqlKind.TimeOnly Then Return d.ToString("HH:mm:ss", CultureInfo.InvariantCulture) & ".0000000"
                        Return d
                    Case SqlKind.Binary
                        If TypeOf value Is String Then Return System.Text.Encoding.UTF8.GetBytes(DirectCast(value, String))
                        Return value
                    Case Else
                        If TypeOf value Is Long Then
                            Dim l = DirectCast(value, Long)
                            If l >= Integer.MinValue AndAlso l <= Integer.MaxValue Then Return CInt(l)
                        End If
                        Return value
                End Select
            Catch ex As Exception
                Return value
            End Try
        End Function

        ''' <summary>.NET type of a column of the given declared type (for DataTables).</summary>
        Public Shared Function ClrType(declType As String, sample As Object) As Type
            Select Case KindOf(declType)
                Case SqlKind.Text : Return GetType(String)
                Case SqlKind.Float : Return GetType(Double)
                Case SqlKind.Int
                    If declType.ToLowerInvariant() = "bit" Then Return GetType(Boolean)
                    If declType.ToLowerInvariant().StartsWith("bigint") Then Return GetType(Long)
                    Return GetType(Integer)
                Case SqlKind.DateTime : Return GetType(Date)
                Case SqlKind.DateOnly, SqlKind.TimeOnly : Return GetType(String)
                Case SqlKind.Binary : Return GetType(Byte())
            End Select
            If sample IsNot Nothing AndAlso Not TypeOf sample Is DBNull Then Return sample.GetType()
            Return GetType(Object)
        End Function

        ''' <summary>SQL Server's comparison of text under a case-insensitive collation: case and trailing
        ''' blanks do not count.</summary>
        Public Shared Function CompareText(a As String, b As String) As Integer
            Return String.Compare(If(a, "").TrimEnd(" "c), If(b, "").TrimEnd(" "c), TextCulture, CompareOptions.IgnoreCase)
        End Function

        Private Shared _textCulture As CultureInfo
        Private Shared ReadOnly Property TextCulture As CultureInfo
            Get
                If _textCulture Is Nothing Then
                    Try
                        _textCulture = CultureInfo.GetCultureInfo("es-ES")
                    Catch ex As Exception
                        _textCulture = CultureInfo.InvariantCulture
                    End Try
                End If
                Return _textCulture
            End Get
        End Property

        ''' <summary>SQL Server's LIKE: % and _ wildcards, [..] sets, case-insensitive.</summary>
        Public Shared Function SqlLike(value As String, pattern As String, Optional escapeChar As String = Nothing) As Boolean
            If value Is Nothing OrElse pattern Is Nothing Then Return False
            Dim rx As Text.RegularExpressions.Regex = Nothing
            Dim key = pattern & ChrW(0) & escapeChar
            SyncLock LikeCache
                If Not LikeCache.TryGetValue(key, rx) Then
                    Dim sb As New Text.StringBuilder("^")
                    Dim i = 0
                    While i < pattern.Length
                        Dim c = pattern(i)
                        If escapeChar IsNot Nothing AndAlso escapeChar.Length > 0 AndAlso c = escapeChar(0) AndAlso i + 1 < pattern.Length Then
                            sb.Append(Text.RegularExpressions.Regex.Escape(pattern(i + 1).ToString())) : i += 2 : Continue While
                        End If
                        Select Case c
                            Case "%"c : sb.Append(".*")
                            Case "_"c : sb.Append(".")
                            Case "["c
                                Dim j = pattern.IndexOf("]"c, i + 1)
                                If j > i Then
                                    Dim body = pattern.Substring(i + 1, j - i - 1)
                                    If body.StartsWith("^") Then body = "^" & body.Substring(1).Replace("\", "\\") Else body = body.Replace("\", "\\")
                                    sb.Append("[" & body & "]") : i = j
                                Else
                                    sb.Append("\[")
                                End If
                            Case Else : sb.Append(Text.RegularExpressions.Regex.Escape(c.ToString()))
                        End Select
                        i += 1
                    End While
                    sb.Append(" *$")
                    rx = New Text.RegularExpressions.Regex(sb.ToString(), Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline Or Text.RegularExpressions.RegexOptions.CultureInvariant)
                    LikeCache(key) = rx
                End If
            End SyncLock
            Return rx.IsMatch(value)
        End Function
        Private Shared ReadOnly LikeCache As New Dictionary(Of String, Text.RegularExpressions.Regex)
    End Class

    ' ---- functions and collations the rewritten SQL uses inside SQLite (callbacks must never throw) ----

    ''' <summary>Text columns compare as SQL Server's case-insensitive collation does.</summary>
    <SqliteFunction(Name:="SSTEXT", Arguments:=2, FuncType:=FunctionType.Collation)>
    Public Class SsTextCollation
        Inherits SqliteFunction
        Public Overrides Function Compare(param1 As String, param2 As String) As Integer
            Try
                Return SqlValues.CompareText(param1, param2)
            Catch ex As Exception
                Return String.CompareOrdinal(param1, param2)
            End Try
        End Function
    End Class

    ''' <summary>Date columns compare as dates, whatever text form the other side has.</summary>
    <SqliteFunction(Name:="SSDATE", Arguments:=2, FuncType:=FunctionType.Collation)>
    Public Class SsDateCollation
        Inherits SqliteFunction
        Public Overrides Function Compare(param1 As String, param2 As String) As Integer
            Try
                Dim a, b As Date
                If SqlValues.TryParseDate(param1, a) AndAlso SqlValues.TryParseDate(param2, b) Then Return a.CompareTo(b)
                Return String.CompareOrdinal(param1, param2)
            Catch ex As Exception
                Return String.CompareOrdinal(param1, param2)
            End Try
        End Function
    End Class

    ''' <summary>ss_store(declared type, value): a computed value stored as a column of that type stores it.</summary>
    <SqliteFunction(Name:="ss_store", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class SsStoreFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Try
                Return SqlValues.ToStoreLoose(args(1), CStr(args(0)))
            Catch ex As Exception
                Return args(1)
            End Try
        End Function
    End Class

    ''' <summary>GETDATE().</summary>
    <SqliteFunction(Name:="ss_getdate", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Public Class SsGetDateFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return Date.Now.ToString(SqlValues.IsoFormat, CultureInfo.InvariantCulture)
        End Function
    End Class

    ''' <summary>DATEPART(part, value) for year, month, day, hour, minute, second, weekday, dayofyear.</summary>
    <SqliteFunction(Name:="ss_datepart", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class SsDatePartFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Try
                If args(1) Is Nothing OrElse TypeOf args(1) Is DBNull Then Return DBNull.Value
                Dim d As Date
                If Not SqlValues.TryParseDate(Convert.ToString(args(1), CultureInfo.InvariantCulture), d) Then Return DBNull.Value
                Select Case CStr(args(0)).ToLowerInvariant()
                    Case "year", "yy", "yyyy" : Return CLng(d.Year)
                    Case "month", "mm", "m" : Return CLng(d.Month)
                    Case "day", "dd", "d" : Return CLng(d.Day)
                    Case "hour", "hh" : Return CLng(d.Hour)
                    Case "minute", "mi", "n" : Return CLng(d.Minute)
                    Case "second", "ss", "s" : Return CLng(d.Second)
                    Case "weekday", "dw" : Return CLng(d.DayOfWeek) + 1
                    Case "dayofyear", "dy", "y" : Return CLng(d.DayOfYear)
                    Case "quarter", "qq", "q" : Return CLng((d.Month - 1) \ 3 + 1)
                End Select
                Return DBNull.Value
            Catch ex As Exception
                Return DBNull.Value
            End Try
        End Function
    End Class

    ''' <summary>LIKE as SQL Server does it (case-insensitive beyond ASCII, [..] sets).</summary>
    <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class SsLikeFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Try
                If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull OrElse args(1) Is Nothing OrElse TypeOf args(1) Is DBNull Then Return DBNull.Value
                Return If(SqlValues.SqlLike(Convert.ToString(args(1), CultureInfo.InvariantCulture), Convert.ToString(args(0), CultureInfo.InvariantCulture)), 1L, 0L)
            Catch ex As Exception
                Return 0L
            End Try
        End Function
    End Class

End Namespace
