'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsComisionistas"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsComisionistas
    Inherits Global.System.Data.DataSet
    
    Private tableSPComisionesGeneradasPorFecha As SPComisionesGeneradasPorFechaDataTable
    
    Private tableSPComisionesPagadas As SPComisionesPagadasDataTable
    
    Private tableSPComisionesPorPagar As SPComisionesPorPagarDataTable
    
    Private tableSPPagosComisiones As SPPagosComisionesDataTable
    
    Private tableSPFacturaComisionista As SPFacturaComisionistaDataTable
    
    Private tableSPComisionesPorFamilia As SPComisionesPorFamiliaDataTable
    
    Private tableSPProductosConComision As SPProductosConComisionDataTable
    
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
            If (Not (ds.Tables("SPComisionesGeneradasPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPComisionesGeneradasPorFechaDataTable(ds.Tables("SPComisionesGeneradasPorFecha")))
            End If
            If (Not (ds.Tables("SPComisionesPagadas")) Is Nothing) Then
                MyBase.Tables.Add(New SPComisionesPagadasDataTable(ds.Tables("SPComisionesPagadas")))
            End If
            If (Not (ds.Tables("SPComisionesPorPagar")) Is Nothing) Then
                MyBase.Tables.Add(New SPComisionesPorPagarDataTable(ds.Tables("SPComisionesPorPagar")))
            End If
            If (Not (ds.Tables("SPPagosComisiones")) Is Nothing) Then
                MyBase.Tables.Add(New SPPagosComisionesDataTable(ds.Tables("SPPagosComisiones")))
            End If
            If (Not (ds.Tables("SPFacturaComisionista")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaComisionistaDataTable(ds.Tables("SPFacturaComisionista")))
            End If
            If (Not (ds.Tables("SPComisionesPorFamilia")) Is Nothing) Then
                MyBase.Tables.Add(New SPComisionesPorFamiliaDataTable(ds.Tables("SPComisionesPorFamilia")))
            End If
            If (Not (ds.Tables("SPProductosConComision")) Is Nothing) Then
                MyBase.Tables.Add(New SPProductosConComisionDataTable(ds.Tables("SPProductosConComision")))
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
    Public ReadOnly Property SPComisionesGeneradasPorFecha() As SPComisionesGeneradasPorFechaDataTable
        Get
            Return Me.tableSPComisionesGeneradasPorFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPComisionesPagadas() As SPComisionesPagadasDataTable
        Get
            Return Me.tableSPComisionesPagadas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPComisionesPorPagar() As SPComisionesPorPagarDataTable
        Get
            Return Me.tableSPComisionesPorPagar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPPagosComisiones() As SPPagosComisionesDataTable
        Get
            Return Me.tableSPPagosComisiones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturaComisionista() As SPFacturaComisionistaDataTable
        Get
            Return Me.tableSPFacturaComisionista
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPComisionesPorFamilia() As SPComisionesPorFamiliaDataTable
        Get
            Return Me.tableSPComisionesPorFamilia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPProductosConComision() As SPProductosConComisionDataTable
        Get
            Return Me.tableSPProductosConComision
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
        Dim cln As dsComisionistas = CType(MyBase.Clone,dsComisionistas)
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
            If (Not (ds.Tables("SPComisionesGeneradasPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPComisionesGeneradasPorFechaDataTable(ds.Tables("SPComisionesGeneradasPorFecha")))
            End If
            If (Not (ds.Tables("SPComisionesPagadas")) Is Nothing) Then
                MyBase.Tables.Add(New SPComisionesPagadasDataTable(ds.Tables("SPComisionesPagadas")))
            End If
            If (Not (ds.Tables("SPComisionesPorPagar")) Is Nothing) Then
                MyBase.Tables.Add(New SPComisionesPorPagarDataTable(ds.Tables("SPComisionesPorPagar")))
            End If
            If (Not (ds.Tables("SPPagosComisiones")) Is Nothing) Then
                MyBase.Tables.Add(New SPPagosComisionesDataTable(ds.Tables("SPPagosComisiones")))
            End If
            If (Not (ds.Tables("SPFacturaComisionista")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaComisionistaDataTable(ds.Tables("SPFacturaComisionista")))
            End If
            If (Not (ds.Tables("SPComisionesPorFamilia")) Is Nothing) Then
                MyBase.Tables.Add(New SPComisionesPorFamiliaDataTable(ds.Tables("SPComisionesPorFamilia")))
            End If
            If (Not (ds.Tables("SPProductosConComision")) Is Nothing) Then
                MyBase.Tables.Add(New SPProductosConComisionDataTable(ds.Tables("SPProductosConComision")))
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
        Me.tableSPComisionesGeneradasPorFecha = CType(MyBase.Tables("SPComisionesGeneradasPorFecha"),SPComisionesGeneradasPorFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPComisionesGeneradasPorFecha) Is Nothing) Then
                Me.tableSPComisionesGeneradasPorFecha.InitVars
            End If
        End If
        Me.tableSPComisionesPagadas = CType(MyBase.Tables("SPComisionesPagadas"),SPComisionesPagadasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPComisionesPagadas) Is Nothing) Then
                Me.tableSPComisionesPagadas.InitVars
            End If
        End If
        Me.tableSPComisionesPorPagar = CType(MyBase.Tables("SPComisionesPorPagar"),SPComisionesPorPagarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPComisionesPorPagar) Is Nothing) Then
                Me.tableSPComisionesPorPagar.InitVars
            End If
        End If
        Me.tableSPPagosComisiones = CType(MyBase.Tables("SPPagosComisiones"),SPPagosComisionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPPagosComisiones) Is Nothing) Then
                Me.tableSPPagosComisiones.InitVars
            End If
        End If
        Me.tableSPFacturaComisionista = CType(MyBase.Tables("SPFacturaComisionista"),SPFacturaComisionistaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturaComisionista) Is Nothing) Then
                Me.tableSPFacturaComisionista.InitVars
            End If
        End If
        Me.tableSPComisionesPorFamilia = CType(MyBase.Tables("SPComisionesPorFamilia"),SPComisionesPorFamiliaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPComisionesPorFamilia) Is Nothing) Then
                Me.tableSPComisionesPorFamilia.InitVars
            End If
        End If
        Me.tableSPProductosConComision = CType(MyBase.Tables("SPProductosConComision"),SPProductosConComisionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPProductosConComision) Is Nothing) Then
                Me.tableSPProductosConComision.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsComisionistas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsComisionistas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSPComisionesGeneradasPorFecha = New SPComisionesGeneradasPorFechaDataTable()
        MyBase.Tables.Add(Me.tableSPComisionesGeneradasPorFecha)
        Me.tableSPComisionesPagadas = New SPComisionesPagadasDataTable()
        MyBase.Tables.Add(Me.tableSPComisionesPagadas)
        Me.tableSPComisionesPorPagar = New SPComisionesPorPagarDataTable()
        MyBase.Tables.Add(Me.tableSPComisionesPorPagar)
        Me.tableSPPagosComisiones = New SPPagosComisionesDataTable()
        MyBase.Tables.Add(Me.tableSPPagosComisiones)
        Me.tableSPFacturaComisionista = New SPFacturaComisionistaDataTable()
        MyBase.Tables.Add(Me.tableSPFacturaComisionista)
        Me.tableSPComisionesPorFamilia = New SPComisionesPorFamiliaDataTable()
        MyBase.Tables.Add(Me.tableSPComisionesPorFamilia)
        Me.tableSPProductosConComision = New SPProductosConComisionDataTable()
        MyBase.Tables.Add(Me.tableSPProductosConComision)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPComisionesGeneradasPorFecha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPComisionesPagadas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPComisionesPorPagar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPPagosComisiones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturaComisionista() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPComisionesPorFamilia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPProductosConComision() As Boolean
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
        Dim ds As dsComisionistas = New dsComisionistas()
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
    
    Public Delegate Sub SPComisionesGeneradasPorFechaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPComisionesGeneradasPorFechaRowChangeEvent)
    
    Public Delegate Sub SPComisionesPagadasRowChangeEventHandler(ByVal sender As Object, ByVal e As SPComisionesPagadasRowChangeEvent)
    
    Public Delegate Sub SPComisionesPorPagarRowChangeEventHandler(ByVal sender As Object, ByVal e As SPComisionesPorPagarRowChangeEvent)
    
    Public Delegate Sub SPPagosComisionesRowChangeEventHandler(ByVal sender As Object, ByVal e As SPPagosComisionesRowChangeEvent)
    
    Public Delegate Sub SPFacturaComisionistaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPFacturaComisionistaRowChangeEvent)
    
    Public Delegate Sub SPComisionesPorFamiliaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPComisionesPorFamiliaRowChangeEvent)
    
    Public Delegate Sub SPProductosConComisionRowChangeEventHandler(ByVal sender As Object, ByVal e As SPProductosConComisionRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPComisionesGeneradasPorFechaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidFacturaComisionista As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnComisionista As Global.System.Data.DataColumn
        
        Private columnTipoComisionista As Global.System.Data.DataColumn
        
        Private columnCliente As Global.System.Data.DataColumn
        
        Private columnMontoOriginal As Global.System.Data.DataColumn
        
        Private columnMontoBase As Global.System.Data.DataColumn
        
        Private columnPorcentajeComision As Global.System.Data.DataColumn
        
        Private columnImporteComision As Global.System.Data.DataColumn
        
        Private columnComentarios As Global.System.Data.DataColumn
        
        Private columnRutaXML As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnFechaInicial As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPComisionesGeneradasPorFecha"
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
        Public ReadOnly Property idFacturaComisionistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFacturaComisionista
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
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComisionistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisionista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoComisionistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoComisionista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoOriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoOriginal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcentajeComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeComision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteComision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComentariosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentarios
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutaXMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaXML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFinal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPComisionesGeneradasPorFechaRow
            Get
                Return CType(Me.Rows(index),SPComisionesGeneradasPorFechaRow)
            End Get
        End Property
        
        Public Event SPComisionesGeneradasPorFechaRowChanging As SPComisionesGeneradasPorFechaRowChangeEventHandler
        
        Public Event SPComisionesGeneradasPorFechaRowChanged As SPComisionesGeneradasPorFechaRowChangeEventHandler
        
        Public Event SPComisionesGeneradasPorFechaRowDeleting As SPComisionesGeneradasPorFechaRowChangeEventHandler
        
        Public Event SPComisionesGeneradasPorFechaRowDeleted As SPComisionesGeneradasPorFechaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPComisionesGeneradasPorFechaRow(ByVal row As SPComisionesGeneradasPorFechaRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
