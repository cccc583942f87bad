Partial Public Class dsExamen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DAT_OPTORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QUERA_GROI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.QUERA_GROIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'QUERA_GROI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.QUERA_GROIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CURB_OD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.CURB_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURB_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.CURB_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CURB_OI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.CURB_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURB_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.CURB_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIAM_OD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.DIAM_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DIAM_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.DIAM_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIAM_OI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.DIAM_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DIAM_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.DIAM_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPP_OD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.CPP_ODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CPP_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.CPP_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPP_OI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.CPP_OIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CPP_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.CPP_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ESP_OD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.ESP_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESP_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.ESP_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ESP_OI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.ESP_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESP_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.ESP_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZO_OD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.ZO_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ZO_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.ZO_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZO_OI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.ZO_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ZO_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.ZO_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OBSERVACIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.OBSERVACIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OBSERVACIO' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.OBSERVACIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRO_CARGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.NRO_CARGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NRO_CARGA' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.NRO_CARGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_MATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.TIPO_MATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_MATE' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.TIPO_MATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HORIZONTAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.HORIZONTALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HORIZONTAL' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.HORIZONTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VERTICAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.VERTICALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VERTICAL' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.VERTICALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIAGONAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.DIAGONALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DIAGONAL' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.DIAGONALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PUENTE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.PUENTEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PUENTE' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.PUENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TENSION_OD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.TENSION_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TENSION_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.TENSION_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TENSION_OI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.TENSION_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TENSION_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.TENSION_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DV_OD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.DV_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DV_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.DV_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DV_OI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.DV_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DV_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.DV_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AP_OD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.AP_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AP_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.AP_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AP_OI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.AP_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AP_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.AP_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AF_OD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.AF_ODColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AF_OD' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.AF_ODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AF_OI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.AF_OIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AF_OI' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.AF_OIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIPO_TECNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDAT_OPTO.TIPO_TECNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TIPO_TECNO' de la tabla 'DAT_OPTO' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDAT_OPTO.TIPO_TECNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOD_SUCNull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.COD_SUCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOD_SUCNull()
            Me(Me.tableDAT_OPTO.COD_SUCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNRO_EXAMENNull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.NRO_EXAMENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNRO_EXAMENNull()
            Me(Me.tableDAT_OPTO.NRO_EXAMENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCED_CLIENull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.CED_CLIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCED_CLIENull()
            Me(Me.tableDAT_OPTO.CED_CLIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIPO_LENTENull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.TIPO_LENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIPO_LENTENull()
            Me(Me.tableDAT_OPTO.TIPO_LENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFEC_EXAMENNull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.FEC_EXAMENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFEC_EXAMENNull()
            Me(Me.tableDAT_OPTO.FEC_EXAMENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOD_OPTONull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.COD_OPTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOD_OPTONull()
            Me(Me.tableDAT_OPTO.COD_OPTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsREALI_PORNull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.REALI_PORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetREALI_PORNull()
            Me(Me.tableDAT_OPTO.REALI_PORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsREALIZADONull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.REALIZADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetREALIZADONull()
            Me(Me.tableDAT_OPTO.REALIZADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIPO_MONTNull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.TIPO_MONTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIPO_MONTNull()
            Me(Me.tableDAT_OPTO.TIPO_MONTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIPO_LCONTNull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.TIPO_LCONTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIPO_LCONTNull()
            Me(Me.tableDAT_OPTO.TIPO_LCONTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIPO_VISINull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.TIPO_VISIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIPO_VISINull()
            Me(Me.tableDAT_OPTO.TIPO_VISIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOLORNull() As Boolean
            Return Me.IsNull(Me.tableDAT_OPTO.COLORColumn)
        End Function
        
    End Class
    
End Class
