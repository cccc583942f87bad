' Stand-in for ADODB (ActiveX Data Objects, reached through COM on Windows). There is no COM here:
' these classes hand every statement to the SQL Server stand-in in stubs/SqlServer.
' Only the members the two programs call.
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports SqlServerStandIn

Namespace ADODB

    Public Enum CursorTypeEnum
        adOpenUnspecified = -1
        adOpenForwardOnly = 0
    End Enum

    Public Enum LockTypeEnum
        adLockUnspecified = -1
        adLockReadOnly = 1
    End Enum

    Public Enum CommandTypeEnum
        adCmdUnspecified = -1
        adCmdText = 1
    End Enum

    Public Enum CursorLocationEnum
        adUseServer = 2
        adUseClient = 3
    End Enum

    Public Enum DataTypeEnum
        adVarChar = 200
        adDBTimeStamp = 135
        adVarWChar = 202
    End Enum

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Enum ParameterDirectionEnum
        adParamInput = 1
    End Enum

    ''' <summary>ADO's own errors and the provider's, as COM raised them.</summary>
    Friend NotInheritable Class AdoError
        Private Sub New()
        End Sub
        Public Shared Function Closed() As Exception
            Return New COMException("Operation is not allowed when the object is closed.", &H800A0E78)
        End Function
        Public Shared Function AlreadyOpen() As Exception
            Return New COMException("Operation is not allowed when the object is open.", &H800A0E79)
        End Function
        Public Shared Function NoConnection() As Exception
            Return New COMException("The connection cannot be used to perform this operation. It is either closed or invalid in this context.", &H800A0E7D)
        End Function
        Public Shared Function NoCurrentRecord() As Exception
            Return New COMException("Either BOF or EOF is True, or the current record has been deleted. Requested operation requires a current record.", &H800A0BCD)
        End Function
        Public Shared Function NoItem() As Exception
            Return New COMException("Item cannot be found in the collection corresponding to the requested name or ordinal.", &H800A0CC1)
        End Function
        ''' <summary>
        ''' Every server error, including one raised while connecting, leaves here with the same
        ''' HRESULT, whereas ADO passes on the code the provider gives for that particular error.
        ''' </summary>
        Public Shared Function Provider(ex As SqlServerError, prefix As String) As Exception
            Return New COMException(prefix & ex.Message, &H80040E14)
        End Function
    End Class

    Public Class Connection
        Public Property ConnectionString As String
        ''' <summary>
        ''' CommandTimeout, ConnectionTimeout and CursorLocation are only stored in this stub: no
        ''' statement or connection attempt reads them, while ADO applies both timeouts and builds a
        ''' client-side cursor for adUseClient.
        ''' </summary>
        Public Property CommandTimeout As Integer = 30
        Public Property ConnectionTimeout As Integer = 15
        Public Property CursorLocation As CursorLocationEnum = CursorLocationEnum.adUseServer

        Private _session As SqlSession

        ''' <summary>0 = adStateClosed, 1 = adStateOpen.</summary>
        Public ReadOnly Property State As Integer
            Get
                Return If(_session IsNot Nothing AndAlso _session.IsOpen, ObjectStateEnum.adStateOpen, ObjectStateEnum.adStateClosed)
            End Get
        End Property

        ''' <summary>Text the ODBC driver puts before the server's messages.</summary>
        Friend ReadOnly Property ErrorPrefix As String
            Get
                Dim ci = ConnectionInfo.Parse(ConnectionString)
                ' The same bracketed prefix is used whatever driver the connection string names,
                ' while ADO's ODBC path puts the named driver's own text there.
                If ci.Driver <> "" AndAlso ci.Provider = "" Then Return "[Microsoft][ODBC SQL Server Driver][SQL Server]"
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' Open takes no arguments in this stub, while ADO's Open also accepts a connection string,
        ''' a user name, a password and options.
        ''' </summary>
        Public Sub Open()
            If State = ObjectStateEnum.adStateOpen Then Throw AdoError.AlreadyOpen()
            Try
                _session = SqlEngine.Connect(ConnectionString)
            Catch ex As SqlServerError
                Throw AdoError.Provider(ex, ErrorPrefix)
            End Try
        End Sub

        Public Sub Close()
            If State = ObjectStateEnum.adStateClosed Then Throw AdoError.Closed()
            _session.Dispose()
            _session = Nothing
        End Sub

        ''' <summary>
        ''' Options is ignored here and the text always runs as a plain statement, while ADO reads
        ''' Options for the command type and for flags such as adExecuteNoRecords.
        ''' </summary>
        Public Function Execute(CommandText As String, Optional ByRef RecordsAffected As Object = Nothing, Optional Options As Integer = -1) As Recordset
            Dim result = Run(CommandText, Nothing)
            RecordsAffected = result.RecordsAffected
            Dim rs As New Recordset()
            rs.Load(result, Me)
            Return rs
        End Function

        ''' <summary>
        ''' BeginTrans is a Sub in this stub, while ADO's BeginTrans can also be called as a
        ''' function that returns the nesting level of the new transaction.
        ''' </summary>
        Public Sub BeginTrans()
            If State = ObjectStateEnum.adStateClosed Then Throw AdoError.NoConnection()
            _session.BeginTransaction()
        End Sub

        Public Sub CommitTrans()
            EndTrans(True)
        End Sub

        Public Sub RollbackTrans()
            EndTrans(False)
        End Sub

        Private Sub EndTrans(commit As Boolean)
            If State = ObjectStateEnum.adStateClosed Then Throw AdoError.NoConnection()
            Try
                _session.EndTransaction(commit)
            Catch ex As SqlServerError
                Throw AdoError.Provider(ex, ErrorPrefix)
            End Try
        End Sub

        Friend Function Run(sql As String, values As IList(Of Object)) As SqlResult
            If State = ObjectStateEnum.adStateClosed Then Throw AdoError.NoConnection()
            Try
                Return _session.Run(sql, values)
            Catch ex As SqlServerError
                Throw AdoError.Provider(ex, ErrorPrefix)
            End Try
        End Function
    End Class

    ''' <summary>
    ''' A column of the row that was current when the Field was taken (Rs!X, Rs.Fields("X")); it keeps that
    ''' value after MoveNext or Close, so a Field put in a list (Items.Add(Rs!X)) still shows its text.
    ''' Used as a value (Text = Rs!X, Tot + Rs!X, Rs!X = "R") it behaves as its Value, as ADO's default member
    ''' does, through IConvertible. Rs!X itself is never DBNull, so IsDBNull(Rs!X) is False as with ADO's Field
    ''' object; IsDBNull(Rs!X.Value) tells a NULL.
    ''' </summary>
    Public Class Field
        Implements IConvertible, IFormattable

        Private ReadOnly _row As Object()
        Private ReadOnly _ordinal As Integer
        Private ReadOnly _name As String

        Friend Sub New(rs As Recordset, ordinal As Integer)
            _ordinal = ordinal
            _name = rs.ColumnName(ordinal)
            _row = rs.CurrentRow()
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property Value As Object
            Get
                If _row Is Nothing Then Throw AdoError.NoCurrentRecord()
                Return _row(_ordinal)
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return Convert.ToString(Value)
        End Function

        Public Overloads Function ToString(format As String, formatProvider As IFormatProvider) As String Implements IFormattable.ToString
            Dim v = Value
            If TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(format, formatProvider)
            Return Convert.ToString(v, formatProvider)
        End Function

        ' Late-bound operators (Tot + Rs!X, Rs!X = "F") reach a Field through its operators: each works on Value.
        Private Shared Function V(o As Object) As Object
            If TypeOf o Is Field Then Return DirectCast(o, Field).Value
            Return o
        End Function
        Public Shared Operator +(a As Field, b As Object) As Object
            Return V(a) + V(b)
        End Operator
        Public Shared Operator +(a As Object, b As Field) As Object
            Return V(a) + V(b)
        End Operator
        Public Shared Operator +(a As Field, b As Field) As Object
            Return V(a) + V(b)
        End Operator
        Public Shared Operator -(a As Field, b As Object) As Object
            Return V(a) - V(b)
        End Operator
        Public Shared Operator -(a As Object, b As Field) As Object
            Return V(a) - V(b)
        End Operator
        Public Shared Operator -(a As Field, b As Field) As Object
            Return V(a) - V(b)
        End Operator
        Public Shared Operator *(a As Field, b As Object) As Object
            Return V(a) * V(b)
        End Operator
        Public Shared Operator *(a As Object, b As Field) As Object
            Return V(a) * V(b)
        End Operator
        Public Shared Operator *(a As Field, b As Field) As Object
            Return V(a) * V(b)
        End Operator
        Public Shared Operator /(a As Field, b As Object) As Object
            Return V(a) / V(b)
        End Operator
        Public Shared Operator /(a As Object, b As Field) As Object
            Return V(a) / V(b)
        End Operator
        Public Shared Operator /(a As Field, b As Field) As Object
            Return V(a) / V(b)
        End Operator
        Public Shared Operator \(a As Field, b As Object) As Object
            Return V(a) \ V(b)
        End Operator
        Public Shared Operator \(a As Object, b As Field) As Object
            Return V(a) \ V(b)
        End Operator
        Public Shared Operator \(a As Field, b As Field) As Object
            Return V(a) \ V(b)
        End Operator
        Public Shared Operator ^(a As Field, b As Object) As Object
            Return V(a) ^ V(b)
        End Operator
        Public Shared Operator ^(a As Object, b As Field) As Object
            Return V(a) ^ V(b)
        End Operator
        Public Shared Operator ^(a As Field, b As Field) As Object
            Return V(a) ^ V(b)
        End Operator
        Public Shared Operator &(a As Field, b As Object) As Object
            Return V(a) & V(b)
        End Operator
        Public Shared Operator &(a As Object, b As Field) As Object
            Return V(a) & V(b)
        End Operator
        Public Shared Operator &(a As Field, b As Field) As Object
            Return V(a) & V(b)
        End Operator
        Public Shared Operator Mod(a As Field, b As Object) As Object
            Return V(a) Mod V(b)
        End Operator
        Public Shared Operator Mod(a As Object, b As Field) As Object
            Return V(a) Mod V(b)
        End Operator
        Public Shared Operator Mod(a As Field, b As Field) As Object
            Return V(a) Mod V(b)
        End Operator
        Public Shared Operator =(a As Field, b As Object) As Object
            Return V(a) = V(b)
        End Operator
        Public Shared Operator =(a As Object, b As Field) As Object
            Return V(a) = V(b)
        End Operator
        Public Shared Operator =(a As Field, b As Field) As Object
            Return V(a) = V(b)
        End Operator
        Public Shared Operator <>(a As Field, b As Object) As Object
            Return V(a) <> V(b)
        End Operator
        Public Shared Operator <>(a As Object, b As Field) As Object
            Return V(a) <> V(b)
        End Operator
        Public Shared Operator <>(a As Field, b As Field) As Object
            Return V(a) <> V(b)
        End Operator
        Public Shared Operator <(a As Field, b As Object) As Object
            Return V(a) < V(b)
        End Operator
        Public Shared Operator <(a As Object, b As Field) As Object
            Return V(a) < V(b)
        End Operator
        Public Shared Operator <(a As Field, b As Field) As Object
            Return V(a) < V(b)
        End Operator
        Public Shared Operator >(a As Field, b As Object) As Object
            Return V(a) > V(b)
        End Operator
        Public Shared Operator >(a As Object, b As Field) As Object
            Return V(a) > V(b)
        End Operator
        Public Shared Operator >(a As Field, b As Field) As Object
            Return V(a) > V(b)
        End Operator
        Public Shared Operator <=(a As Field, b As Object) As Object
            Return V(a) <= V(b)
        End Operator
        Public Shared Operator <=(a As Object, b As Field) As Object
            Return V(a) <= V(b)
        End Operator
        Public Shared Operator <=(a As Field, b As Field) As Object
            Return V(a) <= V(b)
        End Operator
        Public Shared Operator >=(a As Field, b As Object) As Object
            Return V(a) >= V(b)
        End Operator
        Public Shared Operator >=(a As Object, b As Field) As Object
            Return V(a) >= V(b)
        End Operator
        Public Shared Operator >=(a As Field, b As Field) As Object
            Return V(a) >= V(b)
        End Operator
        Public Shared Operator And(a As Field, b As Object) As Object
            Return V(a) And V(b)
        End Operator
        Public Shared Operator And(a As Object, b As Field) As Object
            Return V(a) And V(b)
        End Operator
        Public Shared Operator And(a As Field, b As Field) As Object
            Return V(a) And V(b)
        End Operator
        Public Shared Operator Or(a As Field, b As Object) As Object
            Return V(a) Or V(b)
        End Operator
        Public Shared Operator Or(a As Object, b As Field) As Object
            Return V(a) Or V(b)
        End Operator
        Public Shared Operator Or(a As Field, b As Field) As Object
            Return V(a) Or V(b)
        End Operator
        Public Shared Operator Xor(a As Field, b As Object) As Object
            Return V(a) Xor V(b)
        End Operator
        Public Shared Operator Xor(a As Object, b As Field) As Object
            Return V(a) Xor V(b)
        End Operator
        Public Shared Operator Xor(a As Field, b As Field) As Object
            Return V(a) Xor V(b)
        End Operator
        Public Shared Operator -(a As Field) As Object
            Return -V(a)
        End Operator
        Public Shared Operator Not(a As Field) As Object
            Return Not V(a)
        End Operator

        Private ReadOnly Property Conv As IConvertible
            Get
                Return DirectCast(Value, IConvertible)
            End Get
        End Property

        Public Function GetTypeCode() As TypeCode Implements IConvertible.GetTypeCode
            Dim v = Value
            If TypeOf v Is IConvertible Then Return DirectCast(v, IConvertible).GetTypeCode()
            Return TypeCode.Object
        End Function
        Public Function ToBoolean(provider As IFormatProvider) As Boolean Implements IConvertible.ToBoolean
            Return Conv.ToBoolean(provider)
        End Function
        Public Function ToChar(provider As IFormatProvider) As Char Implements IConvertible.ToChar
            Return Conv.ToChar(provider)
        End Function
        Public Function ToSByte(provider As IFormatProvider) As SByte Implements IConvertible.ToSByte
            Return Conv.ToSByte(provider)
        End Function
        Public Function ToByte(provider As IFormatProvider) As Byte Implements IConvertible.ToByte
            Return Conv.ToByte(provider)
        End Function
        Public Function ToInt16(provider As IFormatProvider) As Short Implements IConvertible.ToInt16
            Return Conv.ToInt16(provider)
        End Function
        Public Function ToUInt16(provider As IFormatProvider) As UShort Implements IConvertible.ToUInt16
            Return Conv.ToUInt16(provider)
        End Function
        Public Function ToInt32(provider As IFormatProvider) As Integer Implements IConvertible.ToInt32
            Return Conv.ToInt32(provider)
        End Function
        Public Function ToUInt32(provider As IFormatProvider) As UInteger Implements IConvertible.ToUInt32
            Return Conv.ToUInt32(provider)
        End Function
        Public Function ToInt64(provider As IFormatProvider) As Long Implements IConvertible.ToInt64
            Return Conv.ToInt64(provider)
        End Function
        Public Function ToUInt64(provider As IFormatProvider) As ULong Implements IConvertible.ToUInt64
            Return Conv.ToUInt64(provider)
        End Function
        Public Function ToSingle(provider As IFormatProvider) As Single Implements IConvertible.ToSingle
            Return Conv.ToSingle(provider)
        End Function
        Public Function ToDouble(provider As IFormatProvider) As Double Implements IConvertible.ToDouble
            Return Conv.ToDouble(provider)
        End Function
        Public Function ToDecimal(provider As IFormatProvider) As Decimal Implements IConvertible.ToDecimal
            Return Conv.ToDecimal(provider)
        End Function
        Public Function ToDateTime(provider As IFormatProvider) As Date Implements IConvertible.ToDateTime
            Return Conv.ToDateTime(provider)
        End Function
        Public Function ToString1(provider As IFormatProvider) As String Implements IConvertible.ToString
            Return Conv.ToString(provider)
        End Function
        Public Function ToType(conversionType As Type, provider As IFormatProvider) As Object Implements IConvertible.ToType
            Return Conv.ToType(conversionType, provider)
        End Function
    End Class

    Public Class Fields
        Private ReadOnly _rs As Recordset

        Friend Sub New(rs As Recordset)
            _rs = rs
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As Field
            Get
                Return New Field(_rs, _rs.Ordinal(Index))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _rs.ColumnCount
            End Get
        End Property
    End Class

    Public Class Recordset
        Private _result As SqlResult
        Private _pos As Integer
        Private _open As Boolean
        Private _connection As Connection

        ''' <summary>The connection of the last Open; kept after Close, as ADO does.</summary>
        Public Property ActiveConnection As Object
            Get
                Return _connection
            End Get
            Set(value As Object)
                ' A connection string assigned here becomes Nothing through TryCast, and Open
                ' below rejects a string too, while ADO accepts a connection string in both places
                ' and opens a connection of its own.
                _connection = TryCast(value, Connection)
            End Set
        End Property

        Public ReadOnly Property State As Integer
            Get
                Return If(_open, ObjectStateEnum.adStateOpen, ObjectStateEnum.adStateClosed)
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                If Not _open Then Throw AdoError.Closed()
                Return _pos >= _result.Rows.Count
            End Get
        End Property

        Public ReadOnly Property BOF As Boolean
            Get
                If Not _open Then Throw AdoError.Closed()
                Return _result.Rows.Count = 0
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                If Not _open Then Throw AdoError.Closed()
                Return New Fields(Me)
            End Get
        End Property

        ' Rs!X and Rs("X"): Object, so that both Rs!X.Value and Text = Rs!X compile late-bound.
        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                Return Fields(Index)
            End Get
        End Property

        ''' <summary>
        ''' CursorType, LockType and Options are ignored in this stub. Every recordset reads forward
        ''' through rows the engine has already returned, whatever cursor or lock ADO would have
        ''' been asked for.
        ''' </summary>
        Public Sub Open(Optional Source As Object = Nothing, Optional ActiveConnection As Object = Nothing, Optional CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified, Optional LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified, Optional Options As Integer = -1)
            If _open Then Throw AdoError.AlreadyOpen()
            Dim values As IList(Of Object) = Nothing
            Dim sql As String
            Dim cmd = TryCast(Source, Command)
            If cmd IsNot Nothing Then
                sql = cmd.CommandText
                values = cmd.ParameterValues()
                If cmd.ActiveConnection IsNot Nothing Then _connection = cmd.ActiveConnection
            Else
                sql = CStr(Source)
            End If
            If ActiveConnection IsNot Nothing AndAlso Not TypeOf ActiveConnection Is Reflection.Missing Then
                Dim cn = TryCast(ActiveConnection, Connection)
                If cn Is Nothing Then Throw AdoError.NoConnection()
                _connection = cn
            End If
            If _connection Is Nothing OrElse _connection.State = ObjectStateEnum.adStateClosed Then Throw AdoError.NoConnection()
            Load(_connection.Run(sql, values), _connection)
        End Sub

        ''' <summary>A statement that returns no rows leaves the recordset closed, as in ADO.</summary>
        Friend Sub Load(result As SqlResult, cn As Connection)
            _connection = cn
            _result = result
            _pos = 0
            _open = result.HasColumns
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw AdoError.NoCurrentRecord()
            _pos += 1
        End Sub

        Public Sub Close()
            If Not _open Then Throw AdoError.Closed()
            _open = False
            _result = Nothing
        End Sub

        Friend ReadOnly Property ColumnCount As Integer
            Get
                Return _result.Columns.Count
            End Get
        End Property

        Friend Function ColumnName(ordinal As Integer) As String
            If Not _open Then Throw AdoError.Closed()
            Return _result.Columns(ordinal)
        End Function

        Friend Function Ordinal(index As Object) As Integer
            If Not _open Then Throw AdoError.Closed()
            If TypeOf index Is Field Then index = DirectCast(index, Field).Value
            If TypeOf index Is String Then
                Dim name = DirectCast(index, String)
                For i = 0 To _result.Columns.Count - 1
                    If String.Equals(_result.Columns(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
                Next
                Throw AdoError.NoItem()
            End If
            Dim n As Integer
            Try
                n = Convert.ToInt32(index, CultureInfo.InvariantCulture)
            Catch ex As Exception
                Throw AdoError.NoItem()
            End Try
            If n < 0 OrElse n >= _result.Columns.Count Then Throw AdoError.NoItem()
            Return n
        End Function

        ''' <summary>Values of the current row; Nothing at EOF.</summary>
        Friend Function CurrentRow() As Object()
            If Not _open Then Throw AdoError.Closed()
            If _pos >= _result.Rows.Count Then Return Nothing
            Return _result.Rows(_pos)
        End Function
    End Class

    Public Class Parameter
        Public Property Name As String
        Public Property Type As DataTypeEnum
        Public Property Direction As ParameterDirectionEnum
        Public Property Size As Integer
        Public Property Value As Object
    End Class

    Public Class Parameters
        Inherits System.Collections.Generic.List(Of Parameter)

        Public Sub Append(Param As Parameter)
            Add(Param)
        End Sub
    End Class

    Public Class Command
        Public Property ActiveConnection As Connection
        Public Property CommandText As String
        ''' <summary>
        ''' CommandType is stored but never read: CommandText always reaches the engine as a
        ''' statement, while ADO uses this value to run stored procedures and table names as well.
        ''' </summary>
        Public Property CommandType As CommandTypeEnum = CommandTypeEnum.adCmdUnspecified
        Public ReadOnly Property Parameters As New Parameters

        Public Function CreateParameter(Optional Name As String = "", Optional Type As DataTypeEnum = DataTypeEnum.adVarWChar, Optional Direction As ParameterDirectionEnum = ParameterDirectionEnum.adParamInput, Optional Size As Integer = 0, Optional Value As Object = Nothing) As Parameter
            Return New Parameter With {.Name = Name, .Type = Type, .Direction = Direction, .Size = Size, .Value = Value}
        End Function

        ''' <summary>Values of the ? markers, in order. adVarChar/adVarWChar parameters carry text.</summary>
        Friend Function ParameterValues() As IList(Of Object)
            Dim r As New List(Of Object)
            For Each p In Parameters
                Dim v = p.Value
                If TypeOf v Is Field Then v = DirectCast(v, Field).Value
                ' Only the two text types are coerced. A value given for adDBTimeStamp or any
                ' other type reaches the engine unchanged, where ADO converts it to the
                ' parameter's declared type.
                If v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso Not TypeOf v Is String AndAlso (p.Type = DataTypeEnum.adVarChar OrElse p.Type = DataTypeEnum.adVarWChar) Then v = CStr(v)
                r.Add(v)
            Next
            Return r
        End Function

        ''' <summary>
        ''' The Parameters and Options arguments are ignored here, while in ADO an array passed as
        ''' Parameters supplies the marker values in place of the appended parameters.
        ''' </summary>
        Public Function Execute(Optional ByRef RecordsAffected As Object = Nothing, Optional Parameters As Object = Nothing, Optional Options As Integer = -1) As Recordset
            If ActiveConnection Is Nothing OrElse ActiveConnection.State = ObjectStateEnum.adStateClosed Then Throw AdoError.NoConnection()
            Dim result = ActiveConnection.Run(CommandText, ParameterValues())
            RecordsAffected = result.RecordsAffected
            Dim rs As New Recordset()
            rs.Load(result, ActiveConnection)
            Return rs
        End Function
    End Class

End Namespace
