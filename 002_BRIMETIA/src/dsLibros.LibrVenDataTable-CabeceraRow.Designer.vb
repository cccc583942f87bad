Option Strict Off
Option Explicit On

Partial Public Class dsLibros
    Inherits Global.System.Data.DataSet

    Partial Public Class LibrVenDataTable
        Inherits Global.System.Data.TypedTableBase(Of LibrVenRow)

        Private columnCOD_Suc As Global.System.Data.DataColumn

        Private columnCod_Usu As Global.System.Data.DataColumn

        Private columnNROZ As Global.System.Data.DataColumn

        Private columnGrupo As Global.System.Data.DataColumn

        Private columnCod_Emp As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnNro_Fac As Global.System.Data.DataColumn

        Private columnNro_Doc As Global.System.Data.DataColumn

        Private columnControl As Global.System.Data.DataColumn

        Private columnCliente As Global.System.Data.DataColumn

        Private columnCedula As Global.System.Data.DataColumn

        Private columnTransac As Global.System.Data.DataColumn

        Private columnCod_Arti As Global.System.Data.DataColumn

        Private columnDes_Arti As Global.System.Data.DataColumn

        Private columnCan_Arti As Global.System.Data.DataColumn

        Private columnBru_Arti As Global.System.Data.DataColumn

        Private columnPde_ArtiJ As Global.System.Data.DataColumn

        Private columnBde_Arti As Global.System.Data.DataColumn

        Private columnPIm_Arti As Global.System.Data.DataColumn

        Private columnBIm_ArtiJ As Global.System.Data.DataColumn

        Private columnP_Rete As Global.System.Data.DataColumn

        Private columnN_Rete As Global.System.Data.DataColumn

        Private columnNet_Arti As Global.System.Data.DataColumn

        Private columnPde_ArtiN As Global.System.Data.DataColumn

        Private columnBIm_ArtiN As Global.System.Data.DataColumn

        Private columnigtf As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event LibrVenRowDeleting As LibrVenRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event LibrVenRowDeleted As LibrVenRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddLibrVenRow(ByVal row As LibrVenRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddLibrVenRow( _
                    ByVal COD_Suc As String, _
                    ByVal Cod_Usu As String, _
                    ByVal NROZ As String, _
                    ByVal Grupo As String, _
                    ByVal Cod_Emp As String, _
                    ByVal Fecha As String, _
                    ByVal Nro_Fac As String, _
                    ByVal Nro_Doc As String, _
                    ByVal Control As String, _
                    ByVal Cliente As String, _
                    ByVal Cedula As String, _
                    ByVal Transac As Integer, _
                    ByVal Cod_Arti As String, _
                    ByVal Des_Arti As String, _
                    ByVal Can_Arti As Double, _
                    ByVal Bru_Arti As Double, _
                    ByVal Pde_ArtiJ As Double, _
                    ByVal Bde_Arti As Double, _
                    ByVal PIm_Arti As Double, _
                    ByVal BIm_ArtiJ As Double, _
                    ByVal P_Rete As Double, _
                    ByVal N_Rete As String, _
                    ByVal Net_Arti As Double, _
                    ByVal Pde_ArtiN As Double, _
                    ByVal BIm_ArtiN As Double, _
                    ByVal igtf As Double) As LibrVenRow
            Dim rowLibrVenRow As LibrVenRow = CType(Me.NewRow, LibrVenRow)
            Dim columnValuesArray() As Object = New Object() {COD_Suc, Cod_Usu, NROZ, Grupo, Cod_Emp, Fecha, Nro_Fac, Nro_Doc, Control, Cliente, Cedula, Transac, Cod_Arti, Des_Arti, Can_Arti, Bru_Arti, Pde_ArtiJ, Bde_Arti, PIm_Arti, BIm_ArtiJ, P_Rete, N_Rete, Net_Arti, Pde_ArtiN, BIm_ArtiN, igtf}
            rowLibrVenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLibrVenRow)
            Return rowLibrVenRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LibrVenDataTable = CType(MyBase.Clone, LibrVenDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LibrVenDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnCOD_Suc = MyBase.Columns("COD_Suc")
            Me.columnCod_Usu = MyBase.Columns("Cod_Usu")
            Me.columnNROZ = MyBase.Columns("NROZ")
            Me.columnGrupo = MyBase.Columns("Grupo")
            Me.columnCod_Emp = MyBase.Columns("Cod_Emp")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNro_Fac = MyBase.Columns("Nro_Fac")
            Me.columnNro_Doc = MyBase.Columns("Nro_Doc")
            Me.columnControl = MyBase.Columns("Control")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnCedula = MyBase.Columns("Cedula")
            Me.columnTransac = MyBase.Columns("Transac")
            Me.columnCod_Arti = MyBase.Columns("Cod_Arti")
            Me.columnDes_Arti = MyBase.Columns("Des_Arti")
            Me.columnCan_Arti = MyBase.Columns("Can_Arti")
            Me.columnBru_Arti = MyBase.Columns("Bru_Arti")
            Me.columnPde_ArtiJ = MyBase.Columns("Pde_ArtiJ")
            Me.columnBde_Arti = MyBase.Columns("Bde_Arti")
            Me.columnPIm_Arti = MyBase.Columns("PIm_Arti")
            Me.columnBIm_ArtiJ = MyBase.Columns("BIm_ArtiJ")
            Me.columnP_Rete = MyBase.Columns("P_Rete")
            Me.columnN_Rete = MyBase.Columns("N_Rete")
            Me.columnNet_Arti = MyBase.Columns("Net_Arti")
            Me.columnPde_ArtiN = MyBase.Columns("Pde_ArtiN")
            Me.columnBIm_ArtiN = MyBase.Columns("BIm_ArtiN")
            Me.columnigtf = MyBase.Columns("igtf")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnCOD_Suc = New Global.System.Data.DataColumn("COD_Suc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_Suc)
            Me.columnCod_Usu = New Global.System.Data.DataColumn("Cod_Usu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Usu)
            Me.columnNROZ = New Global.System.Data.DataColumn("NROZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNROZ)
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.columnCod_Emp = New Global.System.Data.DataColumn("Cod_Emp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Emp)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNro_Fac = New Global.System.Data.DataColumn("Nro_Fac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNro_Fac)
            Me.columnNro_Doc = New Global.System.Data.DataColumn("Nro_Doc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNro_Doc)
            Me.columnControl = New Global.System.Data.DataColumn("Control", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnCedula = New Global.System.Data.DataColumn("Cedula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCedula)
            Me.columnTransac = New Global.System.Data.DataColumn("Transac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransac)
            Me.columnCod_Arti = New Global.System.Data.DataColumn("Cod_Arti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Arti)
            Me.columnDes_Arti = New Global.System.Data.DataColumn("Des_Arti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDes_Arti)
            Me.columnCan_Arti = New Global.System.Data.DataColumn("Can_Arti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCan_Arti)
            Me.columnBru_Arti = New Global.System.Data.DataColumn("Bru_Arti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBru_Arti)
            Me.columnPde_ArtiJ = New Global.System.Data.DataColumn("Pde_ArtiJ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPde_ArtiJ)
            Me.columnBde_Arti = New Global.System.Data.DataColumn("Bde_Arti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBde_Arti)
            Me.columnPIm_Arti = New Global.System.Data.DataColumn("PIm_Arti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIm_Arti)
            Me.columnBIm_ArtiJ = New Global.System.Data.DataColumn("BIm_ArtiJ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIm_ArtiJ)
            Me.columnP_Rete = New Global.System.Data.DataColumn("P_Rete", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Rete)
            Me.columnN_Rete = New Global.System.Data.DataColumn("N_Rete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Rete)
            Me.columnNet_Arti = New Global.System.Data.DataColumn("Net_Arti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Arti)
            Me.columnPde_ArtiN = New Global.System.Data.DataColumn("Pde_ArtiN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPde_ArtiN)
            Me.columnBIm_ArtiN = New Global.System.Data.DataColumn("BIm_ArtiN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIm_ArtiN)
            Me.columnigtf = New Global.System.Data.DataColumn("igtf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnigtf)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewLibrVenRow() As LibrVenRow
            Return CType(Me.NewRow, LibrVenRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LibrVenRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LibrVenRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LibrVenRowChangedEvent) Is Nothing) Then
                RaiseEvent LibrVenRowChanged(Me, New LibrVenRowChangeEvent(CType(e.Row, LibrVenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LibrVenRowChangingEvent) Is Nothing) Then
                RaiseEvent LibrVenRowChanging(Me, New LibrVenRowChangeEvent(CType(e.Row, LibrVenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LibrVenRowDeletedEvent) Is Nothing) Then
                RaiseEvent LibrVenRowDeleted(Me, New LibrVenRowChangeEvent(CType(e.Row, LibrVenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LibrVenRowDeletingEvent) Is Nothing) Then
                RaiseEvent LibrVenRowDeleting(Me, New LibrVenRowChangeEvent(CType(e.Row, LibrVenRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveLibrVenRow(ByVal row As LibrVenRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsLibros = New dsLibros()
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
            attribute2.FixedValue = "LibrVenDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    Partial Public Class CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableCabecera As CabeceraDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCabecera = CType(Me.Table, CabeceraDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Cod_Suc() As String
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Cod_SucColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Suc' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCabecera.Cod_SucColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Rif_Suc() As String
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Rif_SucColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Rif_Suc' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCabecera.Rif_SucColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Cod_Usu() As String
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Cod_UsuColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Usu' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCabecera.Cod_UsuColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Nom_Suc() As String
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Nom_SucColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nom_Suc' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCabecera.Nom_SucColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Desde() As String
            Get
                Try
                    Return CType(Me(Me.tableCabecera.DesdeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Desde' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCabecera.DesdeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property HASTA() As String
            Get
                Try
                    Return CType(Me(Me.tableCabecera.HASTAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HASTA' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCabecera.HASTAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Des_Arti() As String
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Des_ArtiColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Des_Arti' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCabecera.Des_ArtiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Cod_Arti() As String
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Cod_ArtiColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cod_Arti' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCabecera.Cod_ArtiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Comp_Exen() As Double
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Comp_ExenColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Comp_Exen' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableCabecera.Comp_ExenColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Comp_Adic() As Double
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Comp_AdicColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Comp_Adic' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableCabecera.Comp_AdicColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Comp_Redu() As Double
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Comp_ReduColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Comp_Redu' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableCabecera.Comp_ReduColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Comp_Gene() As Double
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Comp_GeneColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Comp_Gene' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableCabecera.Comp_GeneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Comp_Rete() As Double
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Comp_ReteColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Comp_Rete' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableCabecera.Comp_ReteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Can_Exis() As Integer
            Get
                Try
                    Return CType(Me(Me.tableCabecera.Can_ExisColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Can_Exis' de la tabla 'Cabecera' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableCabecera.Can_ExisColumn) = value
            End Set
        End Property

    End Class

End Class
