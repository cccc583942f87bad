Option Strict Off
Option Explicit On

Partial Public Class dsExamen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DAT_OPTORow
        Inherits Global.System.Data.DataRow
        
        Private tableDAT_OPTO As DAT_OPTODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDAT_OPTO = CType(Me.Table,DAT_OPTODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COD_SUC As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.COD_SUCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COD_SUC' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.COD_SUCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRO_EXAMEN As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.NRO_EXAMENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NRO_EXAMEN' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.NRO_EXAMENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CED_CLIE As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.CED_CLIEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CED_CLIE' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.CED_CLIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_LENTE As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.TIPO_LENTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_LENTE' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.TIPO_LENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FEC_EXAMEN As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.FEC_EXAMENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FEC_EXAMEN' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.FEC_EXAMENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COD_OPTO As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.COD_OPTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COD_OPTO' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.COD_OPTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REALI_POR As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.REALI_PORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REALI_POR' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.REALI_PORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REALIZADO As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.REALIZADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'REALIZADO' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.REALIZADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_MONT As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.TIPO_MONTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MONT' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.TIPO_MONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_LCONT As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.TIPO_LCONTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_LCONT' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.TIPO_LCONTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_VISI As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.TIPO_VISIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_VISI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.TIPO_VISIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLOR As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.COLORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COLOR' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.COLORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_TRABA As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.TIPO_TRABAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_TRABA' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.TIPO_TRABAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ESF_OD As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.ESF_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESF_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.ESF_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ESF_OI As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.ESF_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESF_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.ESF_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CIL_OD As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.CIL_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIL_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.CIL_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CIL_OI As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.CIL_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIL_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.CIL_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EJE_OD As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.EJE_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EJE_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.EJE_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EJE_OI As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.EJE_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EJE_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.EJE_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADD_OD As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.ADD_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ADD_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.ADD_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADD_OI As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.ADD_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ADD_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.ADD_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DPL_OD As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.DPL_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DPL_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.DPL_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DPL_OI As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.DPL_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DPL_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.DPL_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DPC_OD As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.DPC_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DPC_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.DPC_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DPC_OI As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.DPC_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DPC_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.DPC_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT_BIF_OD As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.ALT_BIF_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALT_BIF_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.ALT_BIF_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT_BIF_OI As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.ALT_BIF_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALT_BIF_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.ALT_BIF_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AV_SC_OD As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.AV_SC_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AV_SC_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.AV_SC_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AV_SC_OI As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.AV_SC_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AV_SC_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.AV_SC_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AV_CC_OD As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.AV_CC_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AV_CC_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.AV_CC_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AV_CC_OI As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.AV_CC_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AV_CC_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.AV_CC_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QUERA_ODH As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.QUERA_ODHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'QUERA_ODH' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.QUERA_ODHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QUERA_OIH As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.QUERA_OIHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'QUERA_OIH' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.QUERA_OIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QUERA_GROD As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.QUERA_GRODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'QUERA_GROD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.QUERA_GRODColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CARG_FAMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNRO_CARGANull()
            Me(Me.tableCARG_FAM.NRO_CARGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSEXONull() As Boolean
            Return Me.IsNull(Me.tableCARG_FAM.SEXOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSEXONull()
            Me(Me.tableCARG_FAM.SEXOColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
