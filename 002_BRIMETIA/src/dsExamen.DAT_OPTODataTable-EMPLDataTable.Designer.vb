Option Strict Off
Option Explicit On

Partial Public Class dsExamen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DAT_OPTODataTable
        Inherits Global.System.Data.TypedTableBase(Of DAT_OPTORow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOD_SUC = MyBase.Columns("COD_SUC")
            Me.columnNRO_EXAMEN = MyBase.Columns("NRO_EXAMEN")
            Me.columnCED_CLIE = MyBase.Columns("CED_CLIE")
            Me.columnTIPO_LENTE = MyBase.Columns("TIPO_LENTE")
            Me.columnFEC_EXAMEN = MyBase.Columns("FEC_EXAMEN")
            Me.columnCOD_OPTO = MyBase.Columns("COD_OPTO")
            Me.columnREALI_POR = MyBase.Columns("REALI_POR")
            Me.columnREALIZADO = MyBase.Columns("REALIZADO")
            Me.columnTIPO_MONT = MyBase.Columns("TIPO_MONT")
            Me.columnTIPO_LCONT = MyBase.Columns("TIPO_LCONT")
            Me.columnTIPO_VISI = MyBase.Columns("TIPO_VISI")
            Me.columnCOLOR = MyBase.Columns("COLOR")
            Me.columnTIPO_TRABA = MyBase.Columns("TIPO_TRABA")
            Me.columnESF_OD = MyBase.Columns("ESF_OD")
            Me.columnESF_OI = MyBase.Columns("ESF_OI")
            Me.columnCIL_OD = MyBase.Columns("CIL_OD")
            Me.columnCIL_OI = MyBase.Columns("CIL_OI")
            Me.columnEJE_OD = MyBase.Columns("EJE_OD")
            Me.columnEJE_OI = MyBase.Columns("EJE_OI")
            Me.columnADD_OD = MyBase.Columns("ADD_OD")
            Me.columnADD_OI = MyBase.Columns("ADD_OI")
            Me.columnDPL_OD = MyBase.Columns("DPL_OD")
            Me.columnDPL_OI = MyBase.Columns("DPL_OI")
            Me.columnDPC_OD = MyBase.Columns("DPC_OD")
            Me.columnDPC_OI = MyBase.Columns("DPC_OI")
            Me.columnALT_BIF_OD = MyBase.Columns("ALT_BIF_OD")
            Me.columnALT_BIF_OI = MyBase.Columns("ALT_BIF_OI")
            Me.columnAV_SC_OD = MyBase.Columns("AV_SC_OD")
            Me.columnAV_SC_OI = MyBase.Columns("AV_SC_OI")
            Me.columnAV_CC_OD = MyBase.Columns("AV_CC_OD")
            Me.columnAV_CC_OI = MyBase.Columns("AV_CC_OI")
            Me.columnQUERA_ODH = MyBase.Columns("QUERA_ODH")
            Me.columnQUERA_OIH = MyBase.Columns("QUERA_OIH")
            Me.columnQUERA_GROD = MyBase.Columns("QUERA_GROD")
            Me.columnQUERA_GROI = MyBase.Columns("QUERA_GROI")
            Me.columnCURB_OD = MyBase.Columns("CURB_OD")
            Me.columnCURB_OI = MyBase.Columns("CURB_OI")
            Me.columnDIAM_OD = MyBase.Columns("DIAM_OD")
            Me.columnDIAM_OI = MyBase.Columns("DIAM_OI")
            Me.columnCPP_OD = MyBase.Columns("CPP_OD")
            Me.columnCPP_OI = MyBase.Columns("CPP_OI")
            Me.columnESP_OD = MyBase.Columns("ESP_OD")
            Me.columnESP_OI = MyBase.Columns("ESP_OI")
            Me.columnZO_OD = MyBase.Columns("ZO_OD")
            Me.columnZO_OI = MyBase.Columns("ZO_OI")
            Me.columnOBSERVACIO = MyBase.Columns("OBSERVACIO")
            Me.columnNRO_CARGA = MyBase.Columns("NRO_CARGA")
            Me.columnTIPO_MATE = MyBase.Columns("TIPO_MATE")
            Me.columnHORIZONTAL = MyBase.Columns("HORIZONTAL")
            Me.columnVERTICAL = MyBase.Columns("VERTICAL")
            Me.columnDIAGONAL = MyBase.Columns("DIAGONAL")
            Me.columnPUENTE = MyBase.Columns("PUENTE")
            Me.columnTENSION_OD = MyBase.Columns("TENSION_OD")
            Me.columnTENSION_OI = MyBase.Columns("TENSION_OI")
            Me.columnDV_OD = MyBase.Columns("DV_OD")
            Me.columnDV_OI = MyBase.Columns("DV_OI")
            Me.columnAP_OD = MyBase.Columns("AP_OD")
            Me.columnAP_OI = MyBase.Columns("AP_OI")
            Me.columnAF_OD = MyBase.Columns("AF_OD")
            Me.columnAF_OI = MyBase.Columns("AF_OI")
            Me.columnTIPO_TECNO = MyBase.Columns("TIPO_TECNO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOD_SUC = New Global.System.Data.DataColumn("COD_SUC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_SUC)
            Me.columnNRO_EXAMEN = New Global.System.Data.DataColumn("NRO_EXAMEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNRO_EXAMEN)
            Me.columnCED_CLIE = New Global.System.Data.DataColumn("CED_CLIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCED_CLIE)
            Me.columnTIPO_LENTE = New Global.System.Data.DataColumn("TIPO_LENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_LENTE)
            Me.columnFEC_EXAMEN = New Global.System.Data.DataColumn("FEC_EXAMEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEC_EXAMEN)
            Me.columnCOD_OPTO = New Global.System.Data.DataColumn("COD_OPTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_OPTO)
            Me.columnREALI_POR = New Global.System.Data.DataColumn("REALI_POR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREALI_POR)
            Me.columnREALIZADO = New Global.System.Data.DataColumn("REALIZADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREALIZADO)
            Me.columnTIPO_MONT = New Global.System.Data.DataColumn("TIPO_MONT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_MONT)
            Me.columnTIPO_LCONT = New Global.System.Data.DataColumn("TIPO_LCONT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_LCONT)
            Me.columnTIPO_VISI = New Global.System.Data.DataColumn("TIPO_VISI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_VISI)
            Me.columnCOLOR = New Global.System.Data.DataColumn("COLOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLOR)
            Me.columnTIPO_TRABA = New Global.System.Data.DataColumn("TIPO_TRABA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_TRABA)
            Me.columnESF_OD = New Global.System.Data.DataColumn("ESF_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESF_OD)
            Me.columnESF_OI = New Global.System.Data.DataColumn("ESF_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESF_OI)
            Me.columnCIL_OD = New Global.System.Data.DataColumn("CIL_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIL_OD)
            Me.columnCIL_OI = New Global.System.Data.DataColumn("CIL_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIL_OI)
            Me.columnEJE_OD = New Global.System.Data.DataColumn("EJE_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEJE_OD)
            Me.columnEJE_OI = New Global.System.Data.DataColumn("EJE_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEJE_OI)
            Me.columnADD_OD = New Global.System.Data.DataColumn("ADD_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADD_OD)
            Me.columnADD_OI = New Global.System.Data.DataColumn("ADD_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADD_OI)
            Me.columnDPL_OD = New Global.System.Data.DataColumn("DPL_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPL_OD)
            Me.columnDPL_OI = New Global.System.Data.DataColumn("DPL_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPL_OI)
            Me.columnDPC_OD = New Global.System.Data.DataColumn("DPC_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPC_OD)
            Me.columnDPC_OI = New Global.System.Data.DataColumn("DPC_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPC_OI)
            Me.columnALT_BIF_OD = New Global.System.Data.DataColumn("ALT_BIF_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT_BIF_OD)
            Me.columnALT_BIF_OI = New Global.System.Data.DataColumn("ALT_BIF_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT_BIF_OI)
            Me.columnAV_SC_OD = New Global.System.Data.DataColumn("AV_SC_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAV_SC_OD)
            Me.columnAV_SC_OI = New Global.System.Data.DataColumn("AV_SC_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAV_SC_OI)
            Me.columnAV_CC_OD = New Global.System.Data.DataColumn("AV_CC_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAV_CC_OD)
            Me.columnAV_CC_OI = New Global.System.Data.DataColumn("AV_CC_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAV_CC_OI)
            Me.columnQUERA_ODH = New Global.System.Data.DataColumn("QUERA_ODH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUERA_ODH)
            Me.columnQUERA_OIH = New Global.System.Data.DataColumn("QUERA_OIH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUERA_OIH)
            Me.columnQUERA_GROD = New Global.System.Data.DataColumn("QUERA_GROD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUERA_GROD)
            Me.columnQUERA_GROI = New Global.System.Data.DataColumn("QUERA_GROI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUERA_GROI)
            Me.columnCURB_OD = New Global.System.Data.DataColumn("CURB_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURB_OD)
            Me.columnCURB_OI = New Global.System.Data.DataColumn("CURB_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURB_OI)
            Me.columnDIAM_OD = New Global.System.Data.DataColumn("DIAM_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIAM_OD)
            Me.columnDIAM_OI = New Global.System.Data.DataColumn("DIAM_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIAM_OI)
            Me.columnCPP_OD = New Global.System.Data.DataColumn("CPP_OD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPP_OD)
            Me.columnCPP_OI = New Global.System.Data.DataColumn("CPP_OI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPP_OI)
            Me.columnESP_OD = New Global.System.Data.DataColumn("ESP_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESP_OD)
            Me.columnESP_OI = New Global.System.Data.DataColumn("ESP_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESP_OI)
            Me.columnZO_OD = New Global.System.Data.DataColumn("ZO_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZO_OD)
            Me.columnZO_OI = New Global.System.Data.DataColumn("ZO_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZO_OI)
            Me.columnOBSERVACIO = New Global.System.Data.DataColumn("OBSERVACIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBSERVACIO)
            Me.columnNRO_CARGA = New Global.System.Data.DataColumn("NRO_CARGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNRO_CARGA)
            Me.columnTIPO_MATE = New Global.System.Data.DataColumn("TIPO_MATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_MATE)
            Me.columnHORIZONTAL = New Global.System.Data.DataColumn("HORIZONTAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHORIZONTAL)
            Me.columnVERTICAL = New Global.System.Data.DataColumn("VERTICAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVERTICAL)
            Me.columnDIAGONAL = New Global.System.Data.DataColumn("DIAGONAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIAGONAL)
            Me.columnPUENTE = New Global.System.Data.DataColumn("PUENTE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUENTE)
            Me.columnTENSION_OD = New Global.System.Data.DataColumn("TENSION_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTENSION_OD)
            Me.columnTENSION_OI = New Global.System.Data.DataColumn("TENSION_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTENSION_OI)
            Me.columnDV_OD = New Global.System.Data.DataColumn("DV_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDV_OD)
            Me.columnDV_OI = New Global.System.Data.DataColumn("DV_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDV_OI)
            Me.columnAP_OD = New Global.System.Data.DataColumn("AP_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP_OD)
            Me.columnAP_OI = New Global.System.Data.DataColumn("AP_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAP_OI)
            Me.columnAF_OD = New Global.System.Data.DataColumn("AF_OD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAF_OD)
            Me.columnAF_OI = New Global.System.Data.DataColumn("AF_OI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAF_OI)
            Me.columnTIPO_TECNO = New Global.System.Data.DataColumn("TIPO_TECNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_TECNO)
            Me.Locale = New Global.System.Globalization.CultureInfo("es-MX")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDAT_OPTORow() As DAT_OPTORow
            Return CType(Me.NewRow,DAT_OPTORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DAT_OPTORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DAT_OPTORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DAT_OPTORowChangedEvent) Is Nothing) Then
                RaiseEvent DAT_OPTORowChanged(Me, New DAT_OPTORowChangeEvent(CType(e.Row,DAT_OPTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DAT_OPTORowChangingEvent) Is Nothing) Then
                RaiseEvent DAT_OPTORowChanging(Me, New DAT_OPTORowChangeEvent(CType(e.Row,DAT_OPTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DAT_OPTORowDeletedEvent) Is Nothing) Then
                RaiseEvent DAT_OPTORowDeleted(Me, New DAT_OPTORowChangeEvent(CType(e.Row,DAT_OPTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DAT_OPTORowDeletingEvent) Is Nothing) Then
                RaiseEvent DAT_OPTORowDeleting(Me, New DAT_OPTORowChangeEvent(CType(e.Row,DAT_OPTORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDAT_OPTORow(ByVal row As DAT_OPTORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsExamen = New dsExamen()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DAT_OPTODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EMPLDataTable
        Inherits Global.System.Data.TypedTableBase(Of EMPLRow)
        
        Private columnCOD_EMP As Global.System.Data.DataColumn
        
        Private columnNOMBRE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EMPL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COD_EMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_EMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EMPLRow
            Get
                Return CType(Me.Rows(index),EMPLRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EMPLRowChanging As EMPLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EMPLRowChanged As EMPLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EMPLRowDeleting As EMPLRowChangeEventHandler
        
    End Class
    
End Class
