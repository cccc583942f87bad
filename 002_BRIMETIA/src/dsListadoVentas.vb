' Defines a DataSet with two typed tables: Cab_ArtiDataTable has sixteen columns of strings,
' doubles and one integer, and CostoVe1DataTable has twenty columns. Each table caches its
' DataColumn objects in fields, so the typed accessors skip name lookups. Those fields must be
' rebound with InitVars whenever the column collection is rebuilt, as after Clone or
' deserialization. NewRow goes through NewRowFromBuilder, which makes the casts to the typed row
' classes valid, and the base row events are raised again as typed events once the base handlers
' have run. GetTypedTableSchema adds the dataset schema to a schema set, but first compares it
' byte for byte with any schema already there for the same target namespace, so an identical copy
' is not added twice.
Partial Class dsListadoVentas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Cab_ArtiDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cab_ArtiRow)
        
        ''' <summary>
        ''' Like the other column accessors, this returns the cached field set by InitClass or
        ''' InitVars, and is Nothing if neither has run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comp_ReteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComp_Rete
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached Can_Exis column, which InitClass creates with type Double, so raw
        ''' values read through it are Double or DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Can_ExisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCan_Exis
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached Can_Rese column, also typed Double by InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Can_ReseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCan_Rese
            End Get
        End Property
        
        ''' <summary>
        ''' Orden is the only Integer column in this table. Every other column is String or Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrdenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrden
            End Get
        End Property
        
        ''' <summary>
        ''' Rif_Suc is the last column added by InitClass, so it sits at ordinal 15 and is the last
        ''' entry in any ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rif_SucColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRif_Suc
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this from designer property grids. The value is the raw row
        ''' collection size, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count counts detached rows only after they have been added. Rows from
                ' NewCab_ArtiRow do not appear here until AddCab_ArtiRow is called.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The default indexer lets callers write table(i) and get a typed row. An index outside 0
        ''' to Count - 1 throws from the underlying row collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Cab_ArtiRow
            Get
                ' The cast cannot fail for rows in this table, because NewRowFromBuilder creates
                ' every row as Cab_ArtiRow.
                Return CType(Me.Rows(index),Cab_ArtiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row that was already built, normally one from NewCab_ArtiRow. A row that belongs
        ''' to another table or is already in this one makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCab_ArtiRow(ByVal row As Cab_ArtiRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call. The Double and Integer parameters cannot
        ''' carry Nothing, so this overload never stores DBNull in the numeric columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCab_ArtiRow( _
                    ByVal Cod_Suc As String,  _
                    ByVal Cod_Usu As String,  _
                    ByVal Nom_Suc As String,  _
                    ByVal Desde As String,  _
                    ByVal HASTA As String,  _
                    ByVal Des_Arti As String,  _
                    ByVal Cod_Arti As String,  _
                    ByVal Comp_Exen As Double,  _
                    ByVal Comp_Adic As Double,  _
                    ByVal Comp_Redu As Double,  _
                    ByVal Comp_Gene As Double,  _
                    ByVal Comp_Rete As Double,  _
                    ByVal Can_Exis As Double,  _
                    ByVal Can_Rese As Double,  _
                    ByVal Orden As Integer,  _
                    ByVal Rif_Suc As String) As Cab_ArtiRow
            Dim rowCab_ArtiRow As Cab_ArtiRow = CType(Me.NewRow,Cab_ArtiRow)
            ' The array order must match the column order set by InitClass, because ItemArray
            ' assigns by position. For example, Orden is the fifteenth value and lands in ordinal
            ' 14. Swapping two same-typed parameters here would silently put the values in the
            ' wrong columns.
            Dim columnValuesArray() As Object = New Object() {Cod_Suc, Cod_Usu, Nom_Suc, Desde, HASTA, Des_Arti, Cod_Arti, Comp_Exen, Comp_Adic, Comp_Redu, Comp_Gene, Comp_Rete, Can_Exis, Can_Rese, Orden, Rif_Suc}
            ' Assigning ItemArray converts and checks each value against its column type. A length
            ' or type mismatch throws before the row is added.
            rowCab_ArtiRow.ItemArray = columnValuesArray
            ' The row only becomes part of the table, and fires the RowChanging and RowChanged
            ' overrides, at this Add.
            Me.Rows.Add(rowCab_ArtiRow)
            Return rowCab_ArtiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into an instance made by CreateInstance. The
            ' clone's cached column fields still need to point at the clone's own columns.
            Dim cln As Cab_ArtiDataTable = CType(MyBase.Clone,Cab_ArtiDataTable)
            ' Without this call, the clone's accessor properties would return Nothing or stale
            ' columns instead of the columns in its own collection.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base Clone and copy logic so that copies are of this typed class
            ' rather than a plain DataTable.
            Return New Cab_ArtiDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by name against the current column collection. A name
        ''' that is not present leaves its field as Nothing, so these strings must match the names
        ''' used in InitClass exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCod_Suc = MyBase.Columns("Cod_Suc")
            Me.columnCod_Usu = MyBase.Columns("Cod_Usu")
            Me.columnNom_Suc = MyBase.Columns("Nom_Suc")
            Me.columnDesde = MyBase.Columns("Desde")
            Me.columnHASTA = MyBase.Columns("HASTA")
            Me.columnDes_Arti = MyBase.Columns("Des_Arti")
            Me.columnCod_Arti = MyBase.Columns("Cod_Arti")
            Me.columnComp_Exen = MyBase.Columns("Comp_Exen")
            Me.columnComp_Adic = MyBase.Columns("Comp_Adic")
            Me.columnComp_Redu = MyBase.Columns("Comp_Redu")
            Me.columnComp_Gene = MyBase.Columns("Comp_Gene")
            Me.columnComp_Rete = MyBase.Columns("Comp_Rete")
            Me.columnCan_Exis = MyBase.Columns("Can_Exis")
            Me.columnCan_Rese = MyBase.Columns("Can_Rese")
            Me.columnOrden = MyBase.Columns("Orden")
            Me.columnRif_Suc = MyBase.Columns("Rif_Suc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the columns and fixes their ordinals by the order of the Add calls, which
            ' the positional ItemArray in AddCab_ArtiRow relies on. MappingType.Element makes each
            ' column serialize as a child element in XML.
            Me.columnCod_Suc = New Global.System.Data.DataColumn("Cod_Suc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Suc)
            Me.columnCod_Usu = New Global.System.Data.DataColumn("Cod_Usu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Usu)
            Me.columnNom_Suc = New Global.System.Data.DataColumn("Nom_Suc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom_Suc)
            ' Desde and HASTA are stored as String, not as dates, so callers must format these
            ' values themselves, and no date ordering or validation happens in the table.
            Me.columnDesde = New Global.System.Data.DataColumn("Desde", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesde)
            Me.columnHASTA = New Global.System.Data.DataColumn("HASTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHASTA)
            Me.columnDes_Arti = New Global.System.Data.DataColumn("Des_Arti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDes_Arti)
            Me.columnCod_Arti = New Global.System.Data.DataColumn("Cod_Arti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Arti)
            ' The Comp_ columns, Can_Exis and Can_Rese are all Double, so fractional quantities
            ' and amounts are kept without rounding by the table.
            Me.columnComp_Exen = New Global.System.Data.DataColumn("Comp_Exen", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComp_Exen)
            Me.columnComp_Adic = New Global.System.Data.DataColumn("Comp_Adic", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComp_Adic)
            Me.columnComp_Redu = New Global.System.Data.DataColumn("Comp_Redu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComp_Redu)
            Me.columnComp_Gene = New Global.System.Data.DataColumn("Comp_Gene", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComp_Gene)
            Me.columnComp_Rete = New Global.System.Data.DataColumn("Comp_Rete", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComp_Rete)
            Me.columnCan_Exis = New Global.System.Data.DataColumn("Can_Exis", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCan_Exis)
            Me.columnCan_Rese = New Global.System.Data.DataColumn("Can_Rese", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCan_Rese)
            ' Orden is Integer. Values passed as Double through ItemArray would be converted and
            ' could throw if they do not fit.
            Me.columnOrden = New Global.System.Data.DataColumn("Orden", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrden)
            Me.columnRif_Suc = New Global.System.Data.DataColumn("Rif_Suc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRif_Suc)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCab_ArtiRow() As Cab_ArtiRow
            Return CType(Me.NewRow,Cab_ArtiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cab_ArtiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cab_ArtiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers are notified before
            ' the typed event below.
            MyBase.OnRowChanged(e)
            ' The hidden backing delegate of the event is checked so that no wrapper object is
            ' allocated when nobody is subscribed.
            If (Not (Me.Cab_ArtiRowChangedEvent) Is Nothing) Then
                ' The wrapper carries the typed row and the same DataRowAction that the base event
                ' reported, such as Add or Change.
                RaiseEvent Cab_ArtiRowChanged(Me, New Cab_ArtiRowChangeEvent(CType(e.Row,Cab_ArtiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed. An exception thrown by a subscriber cancels
            ' the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.Cab_ArtiRowChangingEvent) Is Nothing) Then
                RaiseEvent Cab_ArtiRowChanging(Me, New Cab_ArtiRowChangeEvent(CType(e.Row,Cab_ArtiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers that read its current
            ' values get an exception. Only original-version values remain readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.Cab_ArtiRowDeletedEvent) Is Nothing) Then
                RaiseEvent Cab_ArtiRowDeleted(Me, New Cab_ArtiRowChangeEvent(CType(e.Row,Cab_ArtiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, while its values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.Cab_ArtiRowDeletingEvent) Is Nothing) Then
                RaiseEvent Cab_ArtiRowDeleting(Me, New Cab_ArtiRowChangeEvent(CType(e.Row,Cab_ArtiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCab_ArtiRow(ByVal row As Cab_ArtiRow)
            ' Remove takes the row out of the collection entirely instead of marking it Deleted,
            ' so no deletion record is left for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type that describes this table for XmlSerializer, through the
            ' XmlSchemaProvider pattern, and makes sure the dataset schema is in the set xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsListadoVentas = New dsListadoVentas()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' meaning an inline schema. Lax processing validates them only if a definition is
            ' known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' holds the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes let a reader match the serialized
            ' element to this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Cab_ArtiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already has schemas for this target namespace, each one is compared with
            ' the dataset schema before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each candidate is written into
                    ' s2 for a raw byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes, so each comparison
                        ' starts from an empty stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so only equal-length
                        ' candidates are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together and stop at the end or just after the
                            ' first differing byte. For example, with 100 bytes and a difference
                            ' at byte 40, the loop ends with Position at 41.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position only reaches Length when every byte matched. In that case
                            ' the identical schema is already in xs and the method returns without
                            ' adding it.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return as well, so both streams are
                    ' closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no existing schema matched byte for byte.
            ' In both cases the dataset schema is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CostoVe1DataTable
        Inherits Global.System.Data.TypedTableBase(Of CostoVe1Row)
        
        ''' <summary>
        ''' Each of these fields backs one ...Column property below. A field read before it is
        ''' assigned gives Nothing.
        ''' </summary>
        Private columnCod_Suc As Global.System.Data.DataColumn
        
        Private columnCod_Usu As Global.System.Data.DataColumn
        
        Private columnEmpleado As Global.System.Data.DataColumn
        
        Private columnRef_Nro As Global.System.Data.DataColumn
        
        Private columnFac_Nro As Global.System.Data.DataColumn
        
        Private columnCon_Nro As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name is spelled with a lowercase a, unlike Cod_Arti in Cab_ArtiDataTable. XML
        ''' element names are case-sensitive, so keep the spelling when mapping data between the
        ''' tables or to XML.
        ''' </summary>
        Private columnCod_arti As Global.System.Data.DataColumn
        
        Private columnDes_Arti As Global.System.Data.DataColumn
        
        Private columnCan_Arti As Global.System.Data.DataColumn
        
        Private columnBru_Arti As Global.System.Data.DataColumn
        
        Private columnDec_Arti As Global.System.Data.DataColumn
        
        Private columnNet_Arti As Global.System.Data.DataColumn
        
        Private columnImp_Arti As Global.System.Data.DataColumn
        
        Private columnCos_Arti As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnHora As Global.System.Data.DataColumn
        
        Private columnIMPU_IGTF As Global.System.Data.DataColumn
        
        Private columnIGTF As Global.System.Data.DataColumn
        
        Private columnTpo_Prod As Global.System.Data.DataColumn
        
        Private columnTrans As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The table name must be CostoVe1, because the dataset and its XML mapping find the
            ' table by this name.
            MyBase.New
            Me.TableName = "CostoVe1"
            ' BeginInit and EndInit wrap InitClass so that the columns are added as a single
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Makes a typed table from an untyped one by copying table-level settings only. No
            ' columns or rows are copied here.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' source's dataset, so the new table otherwise keeps inheriting those settings. This
            ' requires table.DataSet to be non-Nothing.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names, so two culture objects with the
            ' same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they are not inherited
            ' from a dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base deserialization constructor rebuilds the columns from the stream. InitClass
            ' is not called here, because it would add duplicate columns.
            MyBase.New(info, context)
            ' Rebinds the cached fields to the deserialized columns by name. Without it, every
            ' accessor would return Nothing.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each accessor returns its cached field as is. After a Clone or deserialization that is
        ''' not followed by InitVars, these can be Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cod_SucColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Suc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cod_UsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Usu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ref_NroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef_Nro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fac_NroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFac_Nro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Con_NroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_Nro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cod_artiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_arti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Des_ArtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDes_Arti
            End Get
        End Property
        
        ''' <summary>
        ''' The Can_, Bru_, Dec_, Net_, Imp_ and Cos_ article columns are reached only through these
        ''' accessors or by name. Their data types are set where InitClass creates them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Can_ArtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCan_Arti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Bru_ArtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBru_Arti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dec_ArtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDec_Arti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Net_ArtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Arti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Imp_ArtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Arti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cos_ArtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCos_Arti
            End Get
        End Property
        
        ''' <summary>
        ''' Fecha and Hora are separate columns, so any code that needs a single point in time has
        ''' to combine them itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property
        
        ''' <summary>
        ''' IMPU_IGTF and IGTF are two distinct columns with similar names. Pick the accessor
        ''' carefully when reading or writing either one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IMPU_IGTFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMPU_IGTF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IGTFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGTF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tpo_ProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpo_Prod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrans
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designers. Like the other table's Count, this includes rows marked Deleted
        ''' that have not yet been accepted, and it excludes detached rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This is the size of the row collection, not a count of rows in any particular
                ' state.
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
