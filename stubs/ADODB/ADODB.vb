' Stand-in for ADODB (ActiveX Data Objects, reached through COM on Windows). There is no COM here:
' these classes hand every statement to the SQL Server stand-in in stubs/SqlServer.
' Only the members the two programs call.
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
        adVarWChar = 202
    End Enum

    Public Enum ParameterDirectionEnum
        adParamInput = 1
    End Enum

    Public Class Connection
        Public Property ConnectionString As String
        Public Property CommandTimeout As Integer = 30
        Public Property ConnectionTimeout As Integer = 15
        Public Property CursorLocation As CursorLocationEnum = CursorLocationEnum.adUseServer

        Public ReadOnly Property State As Integer
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub Open()
            Throw New NotImplementedException()
        End Sub

        Public Sub Close()
            Throw New NotImplementedException()
        End Sub

        Public Function Execute(CommandText As String, Optional ByRef RecordsAffected As Object = Nothing, Optional Options As Integer = -1) As Recordset
            Throw New NotImplementedException()
        End Function
    End Class

    Public Class Field
        Public ReadOnly Property Value As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class

    Public Class Fields
        Default Public ReadOnly Property Item(Index As Object) As Field
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class

    Public Class Recordset
        Public Property ActiveConnection As Object

        Public ReadOnly Property State As Integer
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        ' Rs!X and Rs("X"): Object, so that both Rs!X.Value and Text = Rs!X compile late-bound.
        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub Open(Optional Source As Object = Nothing, Optional ActiveConnection As Object = Nothing, Optional CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified, Optional LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified, Optional Options As Integer = -1)
            Throw New NotImplementedException()
        End Sub

        Public Sub MoveNext()
            Throw New NotImplementedException()
        End Sub

        Public Sub Close()
            Throw New NotImplementedException()
        End Sub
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
        Public Property CommandType As CommandTypeEnum = CommandTypeEnum.adCmdUnspecified
        Public ReadOnly Property Parameters As New Parameters

        Public Function CreateParameter(Optional Name As String = "", Optional Type As DataTypeEnum = DataTypeEnum.adVarWChar, Optional Direction As ParameterDirectionEnum = ParameterDirectionEnum.adParamInput, Optional Size As Integer = 0, Optional Value As Object = Nothing) As Parameter
            Return New Parameter With {.Name = Name, .Type = Type, .Direction = Direction, .Size = Size, .Value = Value}
        End Function

        Public Function Execute(Optional ByRef RecordsAffected As Object = Nothing, Optional Parameters As Object = Nothing, Optional Options As Integer = -1) As Recordset
            Throw New NotImplementedException()
        End Function
    End Class

End Namespace
