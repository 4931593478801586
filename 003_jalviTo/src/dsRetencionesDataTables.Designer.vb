'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRetencionesDataTables"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsRetencionesDataTables
    Inherits Global.System.Data.DataSet
    
    Private tabledtComplementoDividendos As dtComplementoDividendosDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("dtComplementoDividendos")) Is Nothing) Then
                MyBase.Tables.Add(New dtComplementoDividendosDataTable(ds.Tables("dtComplementoDividendos")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtComplementoDividendos() As dtComplementoDividendosDataTable
        Get
            Return Me.tabledtComplementoDividendos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsRetencionesDataTables = CType(MyBase.Clone,dsRetencionesDataTables)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("dtComplementoDividendos")) Is Nothing) Then
                MyBase.Tables.Add(New dtComplementoDividendosDataTable(ds.Tables("dtComplementoDividendos")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtComplementoDividendos = CType(MyBase.Tables("dtComplementoDividendos"),dtComplementoDividendosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtComplementoDividendos) Is Nothing) Then
                Me.tabledtComplementoDividendos.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsRetencionesDataTables"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRetencionesDataTables.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtComplementoDividendos = New dtComplementoDividendosDataTable()
        MyBase.Tables.Add(Me.tabledtComplementoDividendos)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtComplementoDividendos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsRetencionesDataTables = New dsRetencionesDataTables()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub dtComplementoDividendosRowChangeEventHandler(ByVal sender As Object, ByVal e As dtComplementoDividendosRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class dtComplementoDividendosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidRetComplemento As Global.System.Data.DataColumn
        
        Private columnidCFDIRetencion As Global.System.Data.DataColumn
        
        Private columnCveTipDivOUtil As Global.System.Data.DataColumn
        
        Private columnMontISRAcredRetMexico As Global.System.Data.DataColumn
        
        Private columnMontISRAcredRetExtranjero As Global.System.Data.DataColumn
        
        Private columnMontRetExtDivExt As Global.System.Data.DataColumn
        
        Private columnTipoSocDistrDiv As Global.System.Data.DataColumn
        
        Private columnMontISRAcredNal As Global.System.Data.DataColumn
        
        Private columnMontDivAcumNal As Global.System.Data.DataColumn
        
        Private columnMontDivAcumExt As Global.System.Data.DataColumn
        
        Private columnProporcionRem As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtComplementoDividendos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idRetComplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidRetComplemento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idCFDIRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCFDIRetencion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CveTipDivOUtilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCveTipDivOUtil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontISRAcredRetMexicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontISRAcredRetMexico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontISRAcredRetExtranjeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontISRAcredRetExtranjero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontRetExtDivExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontRetExtDivExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoSocDistrDivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoSocDistrDiv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontISRAcredNalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontISRAcredNal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontDivAcumNalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontDivAcumNal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontDivAcumExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontDivAcumExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProporcionRemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProporcionRem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtComplementoDividendosRow
            Get
                Return CType(Me.Rows(index),dtComplementoDividendosRow)
            End Get
        End Property
        
        Public Event dtComplementoDividendosRowChanging As dtComplementoDividendosRowChangeEventHandler
        
        Public Event dtComplementoDividendosRowChanged As dtComplementoDividendosRowChangeEventHandler
        
        Public Event dtComplementoDividendosRowDeleting As dtComplementoDividendosRowChangeEventHandler
        
        Public Event dtComplementoDividendosRowDeleted As dtComplementoDividendosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtComplementoDividendosRow(ByVal row As dtComplementoDividendosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtComplementoDividendosRow(ByVal idCFDIRetencion As Integer, ByVal CveTipDivOUtil As String, ByVal MontISRAcredRetMexico As Decimal, ByVal MontISRAcredRetExtranjero As Decimal, ByVal MontRetExtDivExt As Decimal, ByVal TipoSocDistrDiv As String, ByVal MontISRAcredNal As Decimal, ByVal MontDivAcumNal As Decimal, ByVal MontDivAcumExt As Decimal, ByVal ProporcionRem As Decimal) As dtComplementoDividendosRow
            Dim rowdtComplementoDividendosRow As dtComplementoDividendosRow = CType(Me.NewRow,dtComplementoDividendosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idCFDIRetencion, CveTipDivOUtil, MontISRAcredRetMexico, MontISRAcredRetExtranjero, MontRetExtDivExt, TipoSocDistrDiv, MontISRAcredNal, MontDivAcumNal, MontDivAcumExt, ProporcionRem}
            rowdtComplementoDividendosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtComplementoDividendosRow)
            Return rowdtComplementoDividendosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidRetComplemento(ByVal idRetComplemento As Integer) As dtComplementoDividendosRow
            Return CType(Me.Rows.Find(New Object() {idRetComplemento}),dtComplementoDividendosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtComplementoDividendosDataTable = CType(MyBase.Clone,dtComplementoDividendosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtComplementoDividendosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidRetComplemento = MyBase.Columns("idRetComplemento")
            Me.columnidCFDIRetencion = MyBase.Columns("idCFDIRetencion")
            Me.columnCveTipDivOUtil = MyBase.Columns("CveTipDivOUtil")
            Me.columnMontISRAcredRetMexico = MyBase.Columns("MontISRAcredRetMexico")
            Me.columnMontISRAcredRetExtranjero = MyBase.Columns("MontISRAcredRetExtranjero")
            Me.columnMontRetExtDivExt = MyBase.Columns("MontRetExtDivExt")
            Me.columnTipoSocDistrDiv = MyBase.Columns("TipoSocDistrDiv")
            Me.columnMontISRAcredNal = MyBase.Columns("MontISRAcredNal")
            Me.columnMontDivAcumNal = MyBase.Columns("MontDivAcumNal")
            Me.columnMontDivAcumExt = MyBase.Columns("MontDivAcumExt")
            Me.columnProporcionRem = MyBase.Columns("ProporcionRem")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidRetComplemento = New Global.System.Data.DataColumn("idRetComplemento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidRetComplemento)
            Me.columnidCFDIRetencion = New Global.System.Data.DataColumn("idCFDIRetencion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCFDIRetencion)
            Me.columnCveTipDivOUtil = New Global.System.Data.DataColumn("CveTipDivOUtil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCveTipDivOUtil)
            Me.columnMontISRAcredRetMexico = New Global.System.Data.DataColumn("MontISRAcredRetMexico", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontISRAcredRetMexico)
            Me.columnMontISRAcredRetExtranjero = New Global.System.Data.DataColumn("MontISRAcredRetExtranjero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontISRAcredRetExtranjero)
            Me.columnMontRetExtDivExt = New Global.System.Data.DataColumn("MontRetExtDivExt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontRetExtDivExt)
            Me.columnTipoSocDistrDiv = New Global.System.Data.DataColumn("TipoSocDistrDiv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSocDistrDiv)
            Me.columnMontISRAcredNal = New Global.System.Data.DataColumn("MontISRAcredNal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontISRAcredNal)
            Me.columnMontDivAcumNal = New Global.System.Data.DataColumn("MontDivAcumNal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontDivAcumNal)
            Me.columnMontDivAcumExt = New Global.System.Data.DataColumn("MontDivAcumExt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontDivAcumExt)
            Me.columnProporcionRem = New Global.System.Data.DataColumn("ProporcionRem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProporcionRem)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidRetComplemento}, true))
            Me.columnidRetComplemento.AutoIncrement = true
            Me.columnidRetComplemento.AutoIncrementSeed = -1
            Me.columnidRetComplemento.AutoIncrementStep = -1
            Me.columnidRetComplemento.AllowDBNull = false
            Me.columnidRetComplemento.ReadOnly = true
            Me.columnidRetComplemento.Unique = true
            Me.columnidCFDIRetencion.AllowDBNull = false
            Me.columnCveTipDivOUtil.MaxLength = 2
            Me.columnTipoSocDistrDiv.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtComplementoDividendosRow() As dtComplementoDividendosRow
            Return CType(Me.NewRow,dtComplementoDividendosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtComplementoDividendosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtComplementoDividendosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtComplementoDividendosRowChanged(Me, New dtComplementoDividendosRowChangeEvent(CType(e.Row,dtComplementoDividendosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtComplementoDividendosRowChanging(Me, New dtComplementoDividendosRowChangeEvent(CType(e.Row,dtComplementoDividendosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtComplementoDividendosRowDeleted(Me, New dtComplementoDividendosRowChangeEvent(CType(e.Row,dtComplementoDividendosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtComplementoDividendosRowDeleting(Me, New dtComplementoDividendosRowChangeEvent(CType(e.Row,dtComplementoDividendosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtComplementoDividendosRow(ByVal row As dtComplementoDividendosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRetencionesDataTables = New dsRetencionesDataTables()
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
            attribute2.FixedValue = "dtComplementoDividendosDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComplementoDividendosRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtComplementoDividendos As dtComplementoDividendosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtComplementoDividendos = CType(Me.Table,dtComplementoDividendosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idRetComplemento() As Integer
            Get
                Return CType(Me(Me.tabledtComplementoDividendos.idRetComplementoColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComplementoDividendos.idRetComplementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCFDIRetencion() As Integer
            Get
                Return CType(Me(Me.tabledtComplementoDividendos.idCFDIRetencionColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComplementoDividendos.idCFDIRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CveTipDivOUtil() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoDividendos.CveTipDivOUtilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CveTipDivOUtil' de la tabla 'dtComplementoDividendos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoDividendos.CveTipDivOUtilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontISRAcredRetMexico() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoDividendos.MontISRAcredRetMexicoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontISRAcredRetMexico' de la tabla 'dtComplementoDividendos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoDividendos.MontISRAcredRetMexicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontISRAcredRetExtranjero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoDividendos.MontISRAcredRetExtranjeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontISRAcredRetExtranjero' de la tabla 'dtComplementoDividen"& _ 
                            "dos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoDividendos.MontISRAcredRetExtranjeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontRetExtDivExt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoDividendos.MontRetExtDivExtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontRetExtDivExt' de la tabla 'dtComplementoDividendos'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoDividendos.MontRetExtDivExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoSocDistrDiv() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoDividendos.TipoSocDistrDivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoSocDistrDiv' de la tabla 'dtComplementoDividendos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoDividendos.TipoSocDistrDivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontISRAcredNal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoDividendos.MontISRAcredNalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontISRAcredNal' de la tabla 'dtComplementoDividendos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoDividendos.MontISRAcredNalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontDivAcumNal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoDividendos.MontDivAcumNalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontDivAcumNal' de la tabla 'dtComplementoDividendos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoDividendos.MontDivAcumNalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontDivAcumExt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoDividendos.MontDivAcumExtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontDivAcumExt' de la tabla 'dtComplementoDividendos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoDividendos.MontDivAcumExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProporcionRem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoDividendos.ProporcionRemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProporcionRem' de la tabla 'dtComplementoDividendos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoDividendos.ProporcionRemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCveTipDivOUtilNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoDividendos.CveTipDivOUtilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCveTipDivOUtilNull()
            Me(Me.tabledtComplementoDividendos.CveTipDivOUtilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontISRAcredRetMexicoNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoDividendos.MontISRAcredRetMexicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontISRAcredRetMexicoNull()
            Me(Me.tabledtComplementoDividendos.MontISRAcredRetMexicoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontISRAcredRetExtranjeroNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoDividendos.MontISRAcredRetExtranjeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontISRAcredRetExtranjeroNull()
            Me(Me.tabledtComplementoDividendos.MontISRAcredRetExtranjeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontRetExtDivExtNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoDividendos.MontRetExtDivExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontRetExtDivExtNull()
            Me(Me.tabledtComplementoDividendos.MontRetExtDivExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoSocDistrDivNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoDividendos.TipoSocDistrDivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoSocDistrDivNull()
            Me(Me.tabledtComplementoDividendos.TipoSocDistrDivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontISRAcredNalNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoDividendos.MontISRAcredNalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontISRAcredNalNull()
            Me(Me.tabledtComplementoDividendos.MontISRAcredNalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontDivAcumNalNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoDividendos.MontDivAcumNalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontDivAcumNalNull()
            Me(Me.tabledtComplementoDividendos.MontDivAcumNalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontDivAcumExtNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoDividendos.MontDivAcumExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontDivAcumExtNull()
            Me(Me.tabledtComplementoDividendos.MontDivAcumExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProporcionRemNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoDividendos.ProporcionRemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProporcionRemNull()
            Me(Me.tabledtComplementoDividendos.ProporcionRemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComplementoDividendosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtComplementoDividendosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtComplementoDividendosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtComplementoDividendosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
