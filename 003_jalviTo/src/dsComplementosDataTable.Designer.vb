Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsComplementosDataTable"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsComplementosDataTable
    Inherits Global.System.Data.DataSet
    
    Private tabledtComplementoLeyendasFiscales As dtComplementoLeyendasFiscalesDataTable
    
    Private tabledtComplementoPagosDetalle As dtComplementoPagosDetalleDataTable
    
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
            If (Not (ds.Tables("dtComplementoLeyendasFiscales")) Is Nothing) Then
                MyBase.Tables.Add(New dtComplementoLeyendasFiscalesDataTable(ds.Tables("dtComplementoLeyendasFiscales")))
            End If
            If (Not (ds.Tables("dtComplementoPagosDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New dtComplementoPagosDetalleDataTable(ds.Tables("dtComplementoPagosDetalle")))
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
    Public ReadOnly Property dtComplementoLeyendasFiscales() As dtComplementoLeyendasFiscalesDataTable
        Get
            Return Me.tabledtComplementoLeyendasFiscales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtComplementoPagosDetalle() As dtComplementoPagosDetalleDataTable
        Get
            Return Me.tabledtComplementoPagosDetalle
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
        Dim cln As dsComplementosDataTable = CType(MyBase.Clone,dsComplementosDataTable)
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
            If (Not (ds.Tables("dtComplementoLeyendasFiscales")) Is Nothing) Then
                MyBase.Tables.Add(New dtComplementoLeyendasFiscalesDataTable(ds.Tables("dtComplementoLeyendasFiscales")))
            End If
            If (Not (ds.Tables("dtComplementoPagosDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New dtComplementoPagosDetalleDataTable(ds.Tables("dtComplementoPagosDetalle")))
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
        Me.tabledtComplementoLeyendasFiscales = CType(MyBase.Tables("dtComplementoLeyendasFiscales"),dtComplementoLeyendasFiscalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtComplementoLeyendasFiscales) Is Nothing) Then
                Me.tabledtComplementoLeyendasFiscales.InitVars
            End If
        End If
        Me.tabledtComplementoPagosDetalle = CType(MyBase.Tables("dtComplementoPagosDetalle"),dtComplementoPagosDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtComplementoPagosDetalle) Is Nothing) Then
                Me.tabledtComplementoPagosDetalle.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsComplementosDataTable"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsComplementosDataTable.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtComplementoLeyendasFiscales = New dtComplementoLeyendasFiscalesDataTable()
        MyBase.Tables.Add(Me.tabledtComplementoLeyendasFiscales)
        Me.tabledtComplementoPagosDetalle = New dtComplementoPagosDetalleDataTable()
        MyBase.Tables.Add(Me.tabledtComplementoPagosDetalle)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtComplementoLeyendasFiscales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtComplementoPagosDetalle() As Boolean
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
        Dim ds As dsComplementosDataTable = New dsComplementosDataTable()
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
    
    Public Delegate Sub dtComplementoLeyendasFiscalesRowChangeEventHandler(ByVal sender As Object, ByVal e As dtComplementoLeyendasFiscalesRowChangeEvent)
    
    Public Delegate Sub dtComplementoPagosDetalleRowChangeEventHandler(ByVal sender As Object, ByVal e As dtComplementoPagosDetalleRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class dtComplementoLeyendasFiscalesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidComplementoLeyendasFiscales As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnDisposicionFiscal As Global.System.Data.DataColumn
        
        Private columnNorma As Global.System.Data.DataColumn
        
        Private columnTextoLeyenda As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtComplementoLeyendasFiscales"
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
        Public ReadOnly Property idComplementoLeyendasFiscalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoLeyendasFiscales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisposicionFiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisposicionFiscal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NormaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNorma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TextoLeyendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextoLeyenda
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As dtComplementoLeyendasFiscalesRow
            Get
                Return CType(Me.Rows(index),dtComplementoLeyendasFiscalesRow)
            End Get
        End Property
        
        Public Event dtComplementoLeyendasFiscalesRowChanging As dtComplementoLeyendasFiscalesRowChangeEventHandler
        
        Public Event dtComplementoLeyendasFiscalesRowChanged As dtComplementoLeyendasFiscalesRowChangeEventHandler
        
        Public Event dtComplementoLeyendasFiscalesRowDeleting As dtComplementoLeyendasFiscalesRowChangeEventHandler
        
        Public Event dtComplementoLeyendasFiscalesRowDeleted As dtComplementoLeyendasFiscalesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtComplementoLeyendasFiscalesRow(ByVal row As dtComplementoLeyendasFiscalesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtComplementoLeyendasFiscalesRow(ByVal idFactura As Integer, ByVal DisposicionFiscal As String, ByVal Norma As String, ByVal TextoLeyenda As String) As dtComplementoLeyendasFiscalesRow
            Dim rowdtComplementoLeyendasFiscalesRow As dtComplementoLeyendasFiscalesRow = CType(Me.NewRow,dtComplementoLeyendasFiscalesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, DisposicionFiscal, Norma, TextoLeyenda}
            rowdtComplementoLeyendasFiscalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtComplementoLeyendasFiscalesRow)
            Return rowdtComplementoLeyendasFiscalesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidComplementoLeyendasFiscales(ByVal idComplementoLeyendasFiscales As Integer) As dtComplementoLeyendasFiscalesRow
            Return CType(Me.Rows.Find(New Object() {idComplementoLeyendasFiscales}),dtComplementoLeyendasFiscalesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtComplementoLeyendasFiscalesDataTable = CType(MyBase.Clone,dtComplementoLeyendasFiscalesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtComplementoLeyendasFiscalesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidComplementoLeyendasFiscales = MyBase.Columns("idComplementoLeyendasFiscales")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnDisposicionFiscal = MyBase.Columns("DisposicionFiscal")
            Me.columnNorma = MyBase.Columns("Norma")
            Me.columnTextoLeyenda = MyBase.Columns("TextoLeyenda")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidComplementoLeyendasFiscales = New Global.System.Data.DataColumn("idComplementoLeyendasFiscales", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoLeyendasFiscales)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnDisposicionFiscal = New Global.System.Data.DataColumn("DisposicionFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisposicionFiscal)
            Me.columnNorma = New Global.System.Data.DataColumn("Norma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNorma)
            Me.columnTextoLeyenda = New Global.System.Data.DataColumn("TextoLeyenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextoLeyenda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidComplementoLeyendasFiscales}, true))
            Me.columnidComplementoLeyendasFiscales.AutoIncrement = true
            Me.columnidComplementoLeyendasFiscales.AutoIncrementSeed = -1
            Me.columnidComplementoLeyendasFiscales.AutoIncrementStep = -1
            Me.columnidComplementoLeyendasFiscales.AllowDBNull = false
            Me.columnidComplementoLeyendasFiscales.ReadOnly = true
            Me.columnidComplementoLeyendasFiscales.Unique = true
            Me.columnidFactura.AllowDBNull = false
            Me.columnDisposicionFiscal.MaxLength = 200
            Me.columnNorma.MaxLength = 200
            Me.columnTextoLeyenda.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtComplementoLeyendasFiscalesRow() As dtComplementoLeyendasFiscalesRow
            Return CType(Me.NewRow,dtComplementoLeyendasFiscalesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtComplementoLeyendasFiscalesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtComplementoLeyendasFiscalesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtComplementoLeyendasFiscalesRowChanged(Me, New dtComplementoLeyendasFiscalesRowChangeEvent(CType(e.Row,dtComplementoLeyendasFiscalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtComplementoLeyendasFiscalesRowChanging(Me, New dtComplementoLeyendasFiscalesRowChangeEvent(CType(e.Row,dtComplementoLeyendasFiscalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtComplementoLeyendasFiscalesRowDeleted(Me, New dtComplementoLeyendasFiscalesRowChangeEvent(CType(e.Row,dtComplementoLeyendasFiscalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtComplementoLeyendasFiscalesRowDeleting(Me, New dtComplementoLeyendasFiscalesRowChangeEvent(CType(e.Row,dtComplementoLeyendasFiscalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtComplementoLeyendasFiscalesRow(ByVal row As dtComplementoLeyendasFiscalesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsComplementosDataTable = New dsComplementosDataTable()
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
            attribute2.FixedValue = "dtComplementoLeyendasFiscalesDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class dtComplementoPagosDetalleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidComplementoPagoDetalle As Global.System.Data.DataColumn
        
        Private columnidComplementoPago As Global.System.Data.DataColumn
        
        Private columnidFacturaRelacionada As Global.System.Data.DataColumn
        
        Private columnUUID As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnMonedaDR As Global.System.Data.DataColumn
        
        Private columnTipoCambioDR As Global.System.Data.DataColumn
        
        Private columnidMetodoDePagoDR As Global.System.Data.DataColumn
        
        Private columnNumParcialidad As Global.System.Data.DataColumn
        
        Private columnImpSaldoAnt As Global.System.Data.DataColumn
        
        Private columnImpPagado As Global.System.Data.DataColumn
        
        Private columnImpSaldoInsoluto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtComplementoPagosDetalle"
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
        Public ReadOnly Property idComplementoPagoDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoPagoDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idComplementoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaRelacionadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFacturaRelacionada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonedaDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonedaDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoCambioDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCambioDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idMetodoDePagoDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidMetodoDePagoDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumParcialidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumParcialidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpSaldoAntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpSaldoAnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpPagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPagado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpSaldoInsolutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpSaldoInsoluto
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As dtComplementoPagosDetalleRow
            Get
                Return CType(Me.Rows(index),dtComplementoPagosDetalleRow)
            End Get
        End Property
        
        Public Event dtComplementoPagosDetalleRowChanging As dtComplementoPagosDetalleRowChangeEventHandler
        
        Public Event dtComplementoPagosDetalleRowChanged As dtComplementoPagosDetalleRowChangeEventHandler
        
        Public Event dtComplementoPagosDetalleRowDeleting As dtComplementoPagosDetalleRowChangeEventHandler
        
        Public Event dtComplementoPagosDetalleRowDeleted As dtComplementoPagosDetalleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtComplementoPagosDetalleRow(ByVal row As dtComplementoPagosDetalleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtComplementoPagosDetalleRow(ByVal idComplementoPago As Integer, ByVal idFacturaRelacionada As Integer, ByVal UUID As String, ByVal Serie As String, ByVal Folio As String, ByVal MonedaDR As String, ByVal TipoCambioDR As Decimal, ByVal idMetodoDePagoDR As String, ByVal NumParcialidad As Integer, ByVal ImpSaldoAnt As Decimal, ByVal ImpPagado As Decimal, ByVal ImpSaldoInsoluto As Decimal) As dtComplementoPagosDetalleRow
            Dim rowdtComplementoPagosDetalleRow As dtComplementoPagosDetalleRow = CType(Me.NewRow,dtComplementoPagosDetalleRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idComplementoPago, idFacturaRelacionada, UUID, Serie, Folio, MonedaDR, TipoCambioDR, idMetodoDePagoDR, NumParcialidad, ImpSaldoAnt, ImpPagado, ImpSaldoInsoluto}
            rowdtComplementoPagosDetalleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtComplementoPagosDetalleRow)
            Return rowdtComplementoPagosDetalleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidComplementoPagoDetalle(ByVal idComplementoPagoDetalle As Integer) As dtComplementoPagosDetalleRow
            Return CType(Me.Rows.Find(New Object() {idComplementoPagoDetalle}),dtComplementoPagosDetalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtComplementoPagosDetalleDataTable = CType(MyBase.Clone,dtComplementoPagosDetalleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtComplementoPagosDetalleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidComplementoPagoDetalle = MyBase.Columns("idComplementoPagoDetalle")
            Me.columnidComplementoPago = MyBase.Columns("idComplementoPago")
            Me.columnidFacturaRelacionada = MyBase.Columns("idFacturaRelacionada")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnMonedaDR = MyBase.Columns("MonedaDR")
            Me.columnTipoCambioDR = MyBase.Columns("TipoCambioDR")
            Me.columnidMetodoDePagoDR = MyBase.Columns("idMetodoDePagoDR")
            Me.columnNumParcialidad = MyBase.Columns("NumParcialidad")
            Me.columnImpSaldoAnt = MyBase.Columns("ImpSaldoAnt")
            Me.columnImpPagado = MyBase.Columns("ImpPagado")
            Me.columnImpSaldoInsoluto = MyBase.Columns("ImpSaldoInsoluto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidComplementoPagoDetalle = New Global.System.Data.DataColumn("idComplementoPagoDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoPagoDetalle)
            Me.columnidComplementoPago = New Global.System.Data.DataColumn("idComplementoPago", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoPago)
            Me.columnidFacturaRelacionada = New Global.System.Data.DataColumn("idFacturaRelacionada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFacturaRelacionada)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUID)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnMonedaDR = New Global.System.Data.DataColumn("MonedaDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonedaDR)
            Me.columnTipoCambioDR = New Global.System.Data.DataColumn("TipoCambioDR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambioDR)
            Me.columnidMetodoDePagoDR = New Global.System.Data.DataColumn("idMetodoDePagoDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidMetodoDePagoDR)
            Me.columnNumParcialidad = New Global.System.Data.DataColumn("NumParcialidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumParcialidad)
            Me.columnImpSaldoAnt = New Global.System.Data.DataColumn("ImpSaldoAnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpSaldoAnt)
            Me.columnImpPagado = New Global.System.Data.DataColumn("ImpPagado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPagado)
            Me.columnImpSaldoInsoluto = New Global.System.Data.DataColumn("ImpSaldoInsoluto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpSaldoInsoluto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidComplementoPagoDetalle}, true))
            Me.columnidComplementoPagoDetalle.AutoIncrement = true
            Me.columnidComplementoPagoDetalle.AutoIncrementSeed = -1
            Me.columnidComplementoPagoDetalle.AutoIncrementStep = -1
            Me.columnidComplementoPagoDetalle.AllowDBNull = false
            Me.columnidComplementoPagoDetalle.ReadOnly = true
            Me.columnidComplementoPagoDetalle.Unique = true
            Me.columnidComplementoPago.AllowDBNull = false
            Me.columnidFacturaRelacionada.AllowDBNull = false
            Me.columnUUID.AllowDBNull = false
            Me.columnUUID.MaxLength = 50
            Me.columnSerie.MaxLength = 50
            Me.columnFolio.MaxLength = 50
            Me.columnMonedaDR.MaxLength = 3
            Me.columnidMetodoDePagoDR.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtComplementoPagosDetalleRow() As dtComplementoPagosDetalleRow
            Return CType(Me.NewRow,dtComplementoPagosDetalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtComplementoPagosDetalleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtComplementoPagosDetalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtComplementoPagosDetalleRowChanged(Me, New dtComplementoPagosDetalleRowChangeEvent(CType(e.Row,dtComplementoPagosDetalleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtComplementoPagosDetalleRowChanging(Me, New dtComplementoPagosDetalleRowChangeEvent(CType(e.Row,dtComplementoPagosDetalleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtComplementoPagosDetalleRowDeleted(Me, New dtComplementoPagosDetalleRowChangeEvent(CType(e.Row,dtComplementoPagosDetalleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtComplementoPagosDetalleRowDeleting(Me, New dtComplementoPagosDetalleRowChangeEvent(CType(e.Row,dtComplementoPagosDetalleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtComplementoPagosDetalleRow(ByVal row As dtComplementoPagosDetalleRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsComplementosDataTable = New dsComplementosDataTable()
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
            attribute2.FixedValue = "dtComplementoPagosDetalleDataTable"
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
    Public Class dtComplementoLeyendasFiscalesRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtComplementoLeyendasFiscales As dtComplementoLeyendasFiscalesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtComplementoLeyendasFiscales = CType(Me.Table,dtComplementoLeyendasFiscalesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoLeyendasFiscales() As Integer
            Get
                Return CType(Me(Me.tabledtComplementoLeyendasFiscales.idComplementoLeyendasFiscalesColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComplementoLeyendasFiscales.idComplementoLeyendasFiscalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tabledtComplementoLeyendasFiscales.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComplementoLeyendasFiscales.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisposicionFiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoLeyendasFiscales.DisposicionFiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DisposicionFiscal' de la tabla 'dtComplementoLeyendasFiscales'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoLeyendasFiscales.DisposicionFiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Norma() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoLeyendasFiscales.NormaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Norma' de la tabla 'dtComplementoLeyendasFiscales' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoLeyendasFiscales.NormaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TextoLeyenda() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoLeyendasFiscales.TextoLeyendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TextoLeyenda' de la tabla 'dtComplementoLeyendasFiscales'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoLeyendasFiscales.TextoLeyendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisposicionFiscalNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoLeyendasFiscales.DisposicionFiscalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisposicionFiscalNull()
            Me(Me.tabledtComplementoLeyendasFiscales.DisposicionFiscalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNormaNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoLeyendasFiscales.NormaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNormaNull()
            Me(Me.tabledtComplementoLeyendasFiscales.NormaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTextoLeyendaNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoLeyendasFiscales.TextoLeyendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTextoLeyendaNull()
            Me(Me.tabledtComplementoLeyendasFiscales.TextoLeyendaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComplementoPagosDetalleRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtComplementoPagosDetalle As dtComplementoPagosDetalleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtComplementoPagosDetalle = CType(Me.Table,dtComplementoPagosDetalleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoPagoDetalle() As Integer
            Get
                Return CType(Me(Me.tabledtComplementoPagosDetalle.idComplementoPagoDetalleColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.idComplementoPagoDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoPago() As Integer
            Get
                Return CType(Me(Me.tabledtComplementoPagosDetalle.idComplementoPagoColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.idComplementoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFacturaRelacionada() As Integer
            Get
                Return CType(Me(Me.tabledtComplementoPagosDetalle.idFacturaRelacionadaColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.idFacturaRelacionadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Return CType(Me(Me.tabledtComplementoPagosDetalle.UUIDColumn),String)
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoPagosDetalle.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'dtComplementoPagosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoPagosDetalle.FolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'dtComplementoPagosDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonedaDR() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoPagosDetalle.MonedaDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MonedaDR' de la tabla 'dtComplementoPagosDetalle' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.MonedaDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCambioDR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoPagosDetalle.TipoCambioDRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCambioDR' de la tabla 'dtComplementoPagosDetalle' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.TipoCambioDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idMetodoDePagoDR() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoPagosDetalle.idMetodoDePagoDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idMetodoDePagoDR' de la tabla 'dtComplementoPagosDetalle'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.idMetodoDePagoDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumParcialidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoPagosDetalle.NumParcialidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumParcialidad' de la tabla 'dtComplementoPagosDetalle' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.NumParcialidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpSaldoAnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoPagosDetalle.ImpSaldoAntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImpSaldoAnt' de la tabla 'dtComplementoPagosDetalle' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.ImpSaldoAntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpPagado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoPagosDetalle.ImpPagadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImpPagado' de la tabla 'dtComplementoPagosDetalle' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.ImpPagadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpSaldoInsoluto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComplementoPagosDetalle.ImpSaldoInsolutoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImpSaldoInsoluto' de la tabla 'dtComplementoPagosDetalle' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComplementoPagosDetalle.ImpSaldoInsolutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoPagosDetalle.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tabledtComplementoPagosDetalle.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoPagosDetalle.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tabledtComplementoPagosDetalle.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonedaDRNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoPagosDetalle.MonedaDRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonedaDRNull()
            Me(Me.tabledtComplementoPagosDetalle.MonedaDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoCambioDRNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoPagosDetalle.TipoCambioDRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoCambioDRNull()
            Me(Me.tabledtComplementoPagosDetalle.TipoCambioDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidMetodoDePagoDRNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoPagosDetalle.idMetodoDePagoDRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidMetodoDePagoDRNull()
            Me(Me.tabledtComplementoPagosDetalle.idMetodoDePagoDRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumParcialidadNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoPagosDetalle.NumParcialidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumParcialidadNull()
            Me(Me.tabledtComplementoPagosDetalle.NumParcialidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpSaldoAntNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoPagosDetalle.ImpSaldoAntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpSaldoAntNull()
            Me(Me.tabledtComplementoPagosDetalle.ImpSaldoAntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpPagadoNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoPagosDetalle.ImpPagadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpPagadoNull()
            Me(Me.tabledtComplementoPagosDetalle.ImpPagadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpSaldoInsolutoNull() As Boolean
            Return Me.IsNull(Me.tabledtComplementoPagosDetalle.ImpSaldoInsolutoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpSaldoInsolutoNull()
            Me(Me.tabledtComplementoPagosDetalle.ImpSaldoInsolutoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComplementoLeyendasFiscalesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtComplementoLeyendasFiscalesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtComplementoLeyendasFiscalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtComplementoLeyendasFiscalesRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComplementoPagosDetalleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtComplementoPagosDetalleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtComplementoPagosDetalleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtComplementoPagosDetalleRow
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
