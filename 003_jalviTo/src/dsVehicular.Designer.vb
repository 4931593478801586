'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsVehicular"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsVehicular
    Inherits Global.System.Data.DataSet
    
    Private tableSPVehicularCartaReporteMensual As SPVehicularCartaReporteMensualDataTable
    
    Private tableSPVehicularHologramas As SPVehicularHologramasDataTable
    
    Private tableSPVehicularHologramasDanados As SPVehicularHologramasDanadosDataTable
    
    Private tableSPVehicularCorteCaja As SPVehicularCorteCajaDataTable
    
    Private tableSPVehicularResumenHologramas As SPVehicularResumenHologramasDataTable
    
    Private tableSPVehicularConsolidado As SPVehicularConsolidadoDataTable
    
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
            If (Not (ds.Tables("SPVehicularCartaReporteMensual")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularCartaReporteMensualDataTable(ds.Tables("SPVehicularCartaReporteMensual")))
            End If
            If (Not (ds.Tables("SPVehicularHologramas")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularHologramasDataTable(ds.Tables("SPVehicularHologramas")))
            End If
            If (Not (ds.Tables("SPVehicularHologramasDanados")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularHologramasDanadosDataTable(ds.Tables("SPVehicularHologramasDanados")))
            End If
            If (Not (ds.Tables("SPVehicularCorteCaja")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularCorteCajaDataTable(ds.Tables("SPVehicularCorteCaja")))
            End If
            If (Not (ds.Tables("SPVehicularResumenHologramas")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularResumenHologramasDataTable(ds.Tables("SPVehicularResumenHologramas")))
            End If
            If (Not (ds.Tables("SPVehicularConsolidado")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularConsolidadoDataTable(ds.Tables("SPVehicularConsolidado")))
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
    Public ReadOnly Property SPVehicularCartaReporteMensual() As SPVehicularCartaReporteMensualDataTable
        Get
            Return Me.tableSPVehicularCartaReporteMensual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVehicularHologramas() As SPVehicularHologramasDataTable
        Get
            Return Me.tableSPVehicularHologramas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVehicularHologramasDanados() As SPVehicularHologramasDanadosDataTable
        Get
            Return Me.tableSPVehicularHologramasDanados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVehicularCorteCaja() As SPVehicularCorteCajaDataTable
        Get
            Return Me.tableSPVehicularCorteCaja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVehicularResumenHologramas() As SPVehicularResumenHologramasDataTable
        Get
            Return Me.tableSPVehicularResumenHologramas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVehicularConsolidado() As SPVehicularConsolidadoDataTable
        Get
            Return Me.tableSPVehicularConsolidado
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
        Dim cln As dsVehicular = CType(MyBase.Clone,dsVehicular)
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
            If (Not (ds.Tables("SPVehicularCartaReporteMensual")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularCartaReporteMensualDataTable(ds.Tables("SPVehicularCartaReporteMensual")))
            End If
            If (Not (ds.Tables("SPVehicularHologramas")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularHologramasDataTable(ds.Tables("SPVehicularHologramas")))
            End If
            If (Not (ds.Tables("SPVehicularHologramasDanados")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularHologramasDanadosDataTable(ds.Tables("SPVehicularHologramasDanados")))
            End If
            If (Not (ds.Tables("SPVehicularCorteCaja")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularCorteCajaDataTable(ds.Tables("SPVehicularCorteCaja")))
            End If
            If (Not (ds.Tables("SPVehicularResumenHologramas")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularResumenHologramasDataTable(ds.Tables("SPVehicularResumenHologramas")))
            End If
            If (Not (ds.Tables("SPVehicularConsolidado")) Is Nothing) Then
                MyBase.Tables.Add(New SPVehicularConsolidadoDataTable(ds.Tables("SPVehicularConsolidado")))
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
        Me.tableSPVehicularCartaReporteMensual = CType(MyBase.Tables("SPVehicularCartaReporteMensual"),SPVehicularCartaReporteMensualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVehicularCartaReporteMensual) Is Nothing) Then
                Me.tableSPVehicularCartaReporteMensual.InitVars
            End If
        End If
        Me.tableSPVehicularHologramas = CType(MyBase.Tables("SPVehicularHologramas"),SPVehicularHologramasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVehicularHologramas) Is Nothing) Then
                Me.tableSPVehicularHologramas.InitVars
            End If
        End If
        Me.tableSPVehicularHologramasDanados = CType(MyBase.Tables("SPVehicularHologramasDanados"),SPVehicularHologramasDanadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVehicularHologramasDanados) Is Nothing) Then
                Me.tableSPVehicularHologramasDanados.InitVars
            End If
        End If
        Me.tableSPVehicularCorteCaja = CType(MyBase.Tables("SPVehicularCorteCaja"),SPVehicularCorteCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVehicularCorteCaja) Is Nothing) Then
                Me.tableSPVehicularCorteCaja.InitVars
            End If
        End If
        Me.tableSPVehicularResumenHologramas = CType(MyBase.Tables("SPVehicularResumenHologramas"),SPVehicularResumenHologramasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVehicularResumenHologramas) Is Nothing) Then
                Me.tableSPVehicularResumenHologramas.InitVars
            End If
        End If
        Me.tableSPVehicularConsolidado = CType(MyBase.Tables("SPVehicularConsolidado"),SPVehicularConsolidadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVehicularConsolidado) Is Nothing) Then
                Me.tableSPVehicularConsolidado.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsVehicular"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsVehicular.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSPVehicularCartaReporteMensual = New SPVehicularCartaReporteMensualDataTable()
        MyBase.Tables.Add(Me.tableSPVehicularCartaReporteMensual)
        Me.tableSPVehicularHologramas = New SPVehicularHologramasDataTable()
        MyBase.Tables.Add(Me.tableSPVehicularHologramas)
        Me.tableSPVehicularHologramasDanados = New SPVehicularHologramasDanadosDataTable()
        MyBase.Tables.Add(Me.tableSPVehicularHologramasDanados)
        Me.tableSPVehicularCorteCaja = New SPVehicularCorteCajaDataTable()
        MyBase.Tables.Add(Me.tableSPVehicularCorteCaja)
        Me.tableSPVehicularResumenHologramas = New SPVehicularResumenHologramasDataTable()
        MyBase.Tables.Add(Me.tableSPVehicularResumenHologramas)
        Me.tableSPVehicularConsolidado = New SPVehicularConsolidadoDataTable()
        MyBase.Tables.Add(Me.tableSPVehicularConsolidado)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVehicularCartaReporteMensual() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVehicularHologramas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVehicularHologramasDanados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVehicularCorteCaja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVehicularResumenHologramas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVehicularConsolidado() As Boolean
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
        Dim ds As dsVehicular = New dsVehicular()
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
    
    Public Delegate Sub SPVehicularCartaReporteMensualRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVehicularCartaReporteMensualRowChangeEvent)
    
    Public Delegate Sub SPVehicularHologramasRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVehicularHologramasRowChangeEvent)
    
    Public Delegate Sub SPVehicularHologramasDanadosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVehicularHologramasDanadosRowChangeEvent)
    
    Public Delegate Sub SPVehicularCorteCajaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVehicularCorteCajaRowChangeEvent)
    
    Public Delegate Sub SPVehicularResumenHologramasRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVehicularResumenHologramasRowChangeEvent)
    
    Public Delegate Sub SPVehicularConsolidadoRowChangeEventHandler(ByVal sender As Object, ByVal e As SPVehicularConsolidadoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPVehicularCartaReporteMensualDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnAlias As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnCalle As Global.System.Data.DataColumn
        
        Private columnNumeroExterior As Global.System.Data.DataColumn
        
        Private columnNumeroInterior As Global.System.Data.DataColumn
        
        Private columnColonia As Global.System.Data.DataColumn
        
        Private columnLocalidad As Global.System.Data.DataColumn
        
        Private columnReferencia As Global.System.Data.DataColumn
        
        Private columnMunicipio As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnCodigoPostal As Global.System.Data.DataColumn
        
        Private columnRepresentanteLegal As Global.System.Data.DataColumn
        
        Private columnTelefonos As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnLogotipo As Global.System.Data.DataColumn
        
        Private columnFechaInicial As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        Private columnMes As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPVehicularCartaReporteMensual"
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
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroExteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroExterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroInterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColoniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColonia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPostal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RepresentanteLegalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentanteLegal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogotipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogotipo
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPVehicularCartaReporteMensualRow
            Get
                Return CType(Me.Rows(index),SPVehicularCartaReporteMensualRow)
            End Get
        End Property
        
        Public Event SPVehicularCartaReporteMensualRowChanging As SPVehicularCartaReporteMensualRowChangeEventHandler
        
        Public Event SPVehicularCartaReporteMensualRowChanged As SPVehicularCartaReporteMensualRowChangeEventHandler
        
        Public Event SPVehicularCartaReporteMensualRowDeleting As SPVehicularCartaReporteMensualRowChangeEventHandler
        
        Public Event SPVehicularCartaReporteMensualRowDeleted As SPVehicularCartaReporteMensualRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPVehicularCartaReporteMensualRow(ByVal row As SPVehicularCartaReporteMensualRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
