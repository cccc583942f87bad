' Defines a typed DataSet whose nested table classes wrap System.Data tables behind typed columns,
' rows and events. CONFIGFISCALDataTable builds its seven columns in InitClass when constructed,
' re-reads its column fields through InitVars after cloning or deserialization, and re-raises the
' base row events as typed CONFIGFISCAL events. TotalizaDataTable and CONFIGFISCALDataTable share
' the same GetTypedTableSchema logic: it describes the table as an XML complex type and adds the
' DataSet's schema to the caller's XmlSchemaSet unless a byte-identical schema for that namespace
' is already there. SUORD_1DataTable follows the same constructor pattern, copying table-level
' settings from an existing table when built from one.
Option Strict Off
Option Explicit On

Partial Public Class dsFacturaSerieOT
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TotalizaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TotalizaRow)
        
        ''' <summary>
        ''' Returns a complex type for this table made of two lax wildcards plus two fixed
        ''' attributes, and as a side effect registers the DataSet schema in xs unless an identical
        ''' copy is already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new empty DataSet instance is created only to read its Namespace and its
            ' serializable schema; no data from any live instance is involved.
            Dim ds As dsFacturaSerieOT = New dsFacturaSerieOT()
            ' First wildcard admits zero or more elements from the XML Schema namespace, which
            ' covers an inline schema written ahead of the data; Lax means unknown elements are
            ' not errors.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model expresses an unbounded MaxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard requires exactly one element from the diffgram namespace (MinOccurs
            ' 1, MaxOccurs left at its default of 1), which carries the row data and change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes pin the DataSet namespace and the table class name, so a
            ' reader of the schema can tell which typed table the type stands for.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TotalizaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison only happens when the set already holds schemas for this target
            ' namespace; otherwise control falls straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and then compared against each
                    ' existing candidate serialized into s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused across candidates, so it is truncated first; leftover bytes
                        ' from a longer earlier schema would otherwise corrupt the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap rejection: a 1200-byte and a
                        ' 1180-byte serialization are never scanned byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both ReadByte calls advance their streams together. Example: two
                            ' 1200-byte serializations that agree throughout run 1200 iterations
                            ' and leave s1.Position at 1200, which the next test takes as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A match means the same schema is already registered, so the type is
                            ' returned without adding a duplicate to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop and any exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no existing schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CONFIGFISCALDataTable
        Inherits Global.System.Data.TypedTableBase(Of CONFIGFISCALRow)
        
        ''' <summary>
        ''' Cached column references. InitClass fills them for a new table and InitVars fills them
        ''' after Clone or deserialization; until one of those runs the column properties return
        ''' Nothing.
        ''' </summary>
        Private columnLINEA1 As Global.System.Data.DataColumn
        
        Private columnLINEA2 As Global.System.Data.DataColumn
        
        Private columnLINEA3 As Global.System.Data.DataColumn
        
        Private columnLINEA4 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' FOTO is the only column that is not a String; it is typed as a Byte array.
        ''' </summary>
        Private columnFOTO As Global.System.Data.DataColumn
        
        Private columnLINEA5 As Global.System.Data.DataColumn
        
        Private columnLINEA6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName before InitClass so the columns are added to a table already named
        ''' CONFIGFISCAL; BeginInit and EndInit bracket the column setup as initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CONFIGFISCAL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the name, Prefix and MinimumCapacity, and copies CaseSensitive, Locale and
        ''' Namespace only when they differ from the source's DataSet, so settings that were
        ''' inherited from a DataSet stay inherited. Columns and rows are not copied. table.DataSet
        ''' is dereferenced, so the source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns from the serialized data; InitVars then binds the
        ''' cached fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field rather than looking the column up by name on every access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LINEA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINEA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LINEA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINEA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LINEA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINEA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LINEA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINEA4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LINEA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINEA5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LINEA6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINEA6
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count; Browsable(false) keeps it out of design-time property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row of this table a
        ''' CONFIGFISCALRow; an index outside 0 to Count-1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CONFIGFISCALRow
            Get
                Return CType(Me.Rows(index),CONFIGFISCALRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the On* overrides below, after the base handling,
        ''' and only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONFIGFISCALRowChanging As CONFIGFISCALRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONFIGFISCALRowChanged As CONFIGFISCALRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONFIGFISCALRowDeleting As CONFIGFISCALRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONFIGFISCALRowDeleted As CONFIGFISCALRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewCONFIGFISCALRow; Rows.Add rejects rows that
        ''' belong to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCONFIGFISCALRow(ByVal row As CONFIGFISCALRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCONFIGFISCALRow(ByVal LINEA1 As String, ByVal LINEA2 As String, ByVal LINEA3 As String, ByVal LINEA4 As String, ByVal FOTO() As Byte, ByVal LINEA5 As String, ByVal LINEA6 As String) As CONFIGFISCALRow
            Dim rowCONFIGFISCALRow As CONFIGFISCALRow = CType(Me.NewRow,CONFIGFISCALRow)
            ' Array order must follow the column order built in InitClass: LINEA1 to LINEA4, then
            ' FOTO, then LINEA5 and LINEA6. Moving FOTO would put a Byte array into a String
            ' column.
            Dim columnValuesArray() As Object = New Object() {LINEA1, LINEA2, LINEA3, LINEA4, FOTO, LINEA5, LINEA6}
            rowCONFIGFISCALRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCONFIGFISCALRow)
            Return rowCONFIGFISCALRow
        End Function
        
        ''' <summary>
        ''' Base Clone builds the copy through CreateInstance, so the cast to this class holds;
        ''' InitVars then re-reads the column fields by name from the clone's own Columns so they do
        ''' not point at this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CONFIGFISCALDataTable = CType(MyBase.Clone,CONFIGFISCALDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base copy operations call this to obtain an instance, which keeps copies typed as
        ''' CONFIGFISCALDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CONFIGFISCALDataTable()
        End Function
        
        ''' <summary>
        ''' Lookups are by column name; the DataColumnCollection indexer returns Nothing for an
        ''' absent name, leaving that field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLINEA1 = MyBase.Columns("LINEA1")
            Me.columnLINEA2 = MyBase.Columns("LINEA2")
            Me.columnLINEA3 = MyBase.Columns("LINEA3")
            Me.columnLINEA4 = MyBase.Columns("LINEA4")
            Me.columnFOTO = MyBase.Columns("FOTO")
            Me.columnLINEA5 = MyBase.Columns("LINEA5")
            Me.columnLINEA6 = MyBase.Columns("LINEA6")
        End Sub
        
        ''' <summary>
        ''' Adds the seven columns with no default value, each mapped as an XML element; the order
        ''' of the Add calls fixes the ItemArray order that AddCONFIGFISCALRow depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLINEA1 = New Global.System.Data.DataColumn("LINEA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA1)
            Me.columnLINEA2 = New Global.System.Data.DataColumn("LINEA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA2)
            Me.columnLINEA3 = New Global.System.Data.DataColumn("LINEA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA3)
            Me.columnLINEA4 = New Global.System.Data.DataColumn("LINEA4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA4)
            Me.columnFOTO = New Global.System.Data.DataColumn("FOTO", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOTO)
            Me.columnLINEA5 = New Global.System.Data.DataColumn("LINEA5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA5)
            Me.columnLINEA6 = New Global.System.Data.DataColumn("LINEA6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINEA6)
        End Sub
        
        ''' <summary>
        ''' The new row is detached: it carries the table's schema but is not in Rows until passed
        ''' to AddCONFIGFISCALRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCONFIGFISCALRow() As CONFIGFISCALRow
            Return CType(Me.NewRow,CONFIGFISCALRow)
        End Function
        
        ''' <summary>
        ''' NewRow routes through this override, which is why the casts to CONFIGFISCALRow in Item,
        ''' AddCONFIGFISCALRow and NewCONFIGFISCALRow succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CONFIGFISCALRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table the row class to use, matching the instances built by
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CONFIGFISCALRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first, and the typed event argument is allocated only when a handler
        ''' is attached to CONFIGFISCALRowChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CONFIGFISCALRowChangedEvent) Is Nothing) Then
                RaiseEvent CONFIGFISCALRowChanged(Me, New CONFIGFISCALRowChangeEvent(CType(e.Row,CONFIGFISCALRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is committed, with the same base-first order and handler check
        ''' as OnRowChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CONFIGFISCALRowChangingEvent) Is Nothing) Then
                RaiseEvent CONFIGFISCALRowChanging(Me, New CONFIGFISCALRowChangeEvent(CType(e.Row,CONFIGFISCALRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this fires the row is in the deleted state, so handlers cannot read its
        ''' current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CONFIGFISCALRowDeletedEvent) Is Nothing) Then
                RaiseEvent CONFIGFISCALRowDeleted(Me, New CONFIGFISCALRowChangeEvent(CType(e.Row,CONFIGFISCALRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CONFIGFISCALRowDeletingEvent) Is Nothing) Then
                RaiseEvent CONFIGFISCALRowDeleting(Me, New CONFIGFISCALRowChangeEvent(CType(e.Row,CONFIGFISCALRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove deletes the row and accepts the change at once, so unlike
        ''' Delete it leaves no deleted row behind for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCONFIGFISCALRow(ByVal row As CONFIGFISCALRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProviderAttribute on this class; builds the same wildcard sequence
        ''' and attributes as the Totaliza version and uses the same byte comparison to avoid
        ''' registering the DataSet schema twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The throwaway DataSet supplies only its Namespace and schema; none of its tables or
            ' rows are used.
            Dim ds As dsFacturaSerieOT = New dsFacturaSerieOT()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Unbounded occurrences of the XML Schema namespace, so an inline schema may or may
            ' not precede the data.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required in the serialized table.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This fixed value must match the class name so the described type refers to
            ' CONFIGFISCALDataTable.
            attribute2.FixedValue = "CONFIGFISCALDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Without any schema for this namespace in xs there is nothing to compare, and the
            ' schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each candidate keeps its length equal to that
                        ' candidate's serialization alone.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' A full pass over equal bytes ends with s1.Position equal to
                            ' s1.Length, the condition tested next.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An identical schema is already registered, so returning here keeps
                            ' xs free of a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the method returns from inside the loop,
                    ' finishes normally or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Registers the DataSet schema when the namespace was absent or no existing schema
            ' matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SUORD_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of SUORD_1Row)
        
        ''' <summary>
        ''' Names the table SUORD_1 before InitClass runs, with BeginInit and EndInit around the
        ''' column setup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SUORD_1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same copy rules as the CONFIGFISCAL constructor: only settings that differ from the
        ''' source's DataSet are copied, columns and rows are not, and the source table must belong
        ''' to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores the serialized columns and InitVars rebinds the cached
        ''' column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached COD_SUC column reference kept by this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COD_SUCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_SUC
            End Get
        End Property
        
    End Class
    
End Class
