'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInventarios"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInventarios
    Inherits Global.System.Data.DataSet
    
    Private tableSPKardex As SPKardexDataTable
    
    Private tableSPNegativos As SPNegativosDataTable
    
    Private tableSPCostoInventarioFamilia As SPCostoInventarioFamiliaDataTable
    
    Private tableSPReporteVentasCliente As SPReporteVentasClienteDataTable
    
    Private tableSPMinimo As SPMinimoDataTable
    
    Private tableSPMaximo As SPMaximoDataTable
    
    Private tableSPAjustesProductos As SPAjustesProductosDataTable
    
    Private tableSPInventarios As SPInventariosDataTable
    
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
            If (Not (ds.Tables("SPKardex")) Is Nothing) Then
                MyBase.Tables.Add(New SPKardexDataTable(ds.Tables("SPKardex")))
            End If
            If (Not (ds.Tables("SPNegativos")) Is Nothing) Then
                MyBase.Tables.Add(New SPNegativosDataTable(ds.Tables("SPNegativos")))
            End If
            If (Not (ds.Tables("SPCostoInventarioFamilia")) Is Nothing) Then
                MyBase.Tables.Add(New SPCostoInventarioFamiliaDataTable(ds.Tables("SPCostoInventarioFamilia")))
            End If
            If (Not (ds.Tables("SPReporteVentasCliente")) Is Nothing) Then
                MyBase.Tables.Add(New SPReporteVentasClienteDataTable(ds.Tables("SPReporteVentasCliente")))
            End If
            If (Not (ds.Tables("SPMinimo")) Is Nothing) Then
                MyBase.Tables.Add(New SPMinimoDataTable(ds.Tables("SPMinimo")))
            End If
            If (Not (ds.Tables("SPMaximo")) Is Nothing) Then
                MyBase.Tables.Add(New SPMaximoDataTable(ds.Tables("SPMaximo")))
            End If
            If (Not (ds.Tables("SPAjustesProductos")) Is Nothing) Then
                MyBase.Tables.Add(New SPAjustesProductosDataTable(ds.Tables("SPAjustesProductos")))
            End If
            If (Not (ds.Tables("SPInventarios")) Is Nothing) Then
                MyBase.Tables.Add(New SPInventariosDataTable(ds.Tables("SPInventarios")))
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
    Public ReadOnly Property SPKardex() As SPKardexDataTable
        Get
            Return Me.tableSPKardex
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPNegativos() As SPNegativosDataTable
        Get
            Return Me.tableSPNegativos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPCostoInventarioFamilia() As SPCostoInventarioFamiliaDataTable
        Get
            Return Me.tableSPCostoInventarioFamilia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPReporteVentasCliente() As SPReporteVentasClienteDataTable
        Get
            Return Me.tableSPReporteVentasCliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPMinimo() As SPMinimoDataTable
        Get
            Return Me.tableSPMinimo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPMaximo() As SPMaximoDataTable
        Get
            Return Me.tableSPMaximo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPAjustesProductos() As SPAjustesProductosDataTable
        Get
            Return Me.tableSPAjustesProductos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPInventarios() As SPInventariosDataTable
        Get
            Return Me.tableSPInventarios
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
        Dim cln As dsInventarios = CType(MyBase.Clone,dsInventarios)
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
            If (Not (ds.Tables("SPKardex")) Is Nothing) Then
                MyBase.Tables.Add(New SPKardexDataTable(ds.Tables("SPKardex")))
            End If
            If (Not (ds.Tables("SPNegativos")) Is Nothing) Then
                MyBase.Tables.Add(New SPNegativosDataTable(ds.Tables("SPNegativos")))
            End If
            If (Not (ds.Tables("SPCostoInventarioFamilia")) Is Nothing) Then
                MyBase.Tables.Add(New SPCostoInventarioFamiliaDataTable(ds.Tables("SPCostoInventarioFamilia")))
            End If
            If (Not (ds.Tables("SPReporteVentasCliente")) Is Nothing) Then
                MyBase.Tables.Add(New SPReporteVentasClienteDataTable(ds.Tables("SPReporteVentasCliente")))
            End If
            If (Not (ds.Tables("SPMinimo")) Is Nothing) Then
                MyBase.Tables.Add(New SPMinimoDataTable(ds.Tables("SPMinimo")))
            End If
            If (Not (ds.Tables("SPMaximo")) Is Nothing) Then
                MyBase.Tables.Add(New SPMaximoDataTable(ds.Tables("SPMaximo")))
            End If
            If (Not (ds.Tables("SPAjustesProductos")) Is Nothing) Then
                MyBase.Tables.Add(New SPAjustesProductosDataTable(ds.Tables("SPAjustesProductos")))
            End If
            If (Not (ds.Tables("SPInventarios")) Is Nothing) Then
                MyBase.Tables.Add(New SPInventariosDataTable(ds.Tables("SPInventarios")))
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
        Me.tableSPKardex = CType(MyBase.Tables("SPKardex"),SPKardexDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPKardex) Is Nothing) Then
                Me.tableSPKardex.InitVars
            End If
        End If
        Me.tableSPNegativos = CType(MyBase.Tables("SPNegativos"),SPNegativosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPNegativos) Is Nothing) Then
                Me.tableSPNegativos.InitVars
            End If
        End If
        Me.tableSPCostoInventarioFamilia = CType(MyBase.Tables("SPCostoInventarioFamilia"),SPCostoInventarioFamiliaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPCostoInventarioFamilia) Is Nothing) Then
                Me.tableSPCostoInventarioFamilia.InitVars
            End If
        End If
        Me.tableSPReporteVentasCliente = CType(MyBase.Tables("SPReporteVentasCliente"),SPReporteVentasClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPReporteVentasCliente) Is Nothing) Then
                Me.tableSPReporteVentasCliente.InitVars
            End If
        End If
        Me.tableSPMinimo = CType(MyBase.Tables("SPMinimo"),SPMinimoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPMinimo) Is Nothing) Then
                Me.tableSPMinimo.InitVars
            End If
        End If
        Me.tableSPMaximo = CType(MyBase.Tables("SPMaximo"),SPMaximoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPMaximo) Is Nothing) Then
                Me.tableSPMaximo.InitVars
            End If
        End If
        Me.tableSPAjustesProductos = CType(MyBase.Tables("SPAjustesProductos"),SPAjustesProductosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPAjustesProductos) Is Nothing) Then
                Me.tableSPAjustesProductos.InitVars
            End If
        End If
        Me.tableSPInventarios = CType(MyBase.Tables("SPInventarios"),SPInventariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPInventarios) Is Nothing) Then
                Me.tableSPInventarios.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsInventarios"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsInventarios.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSPKardex = New SPKardexDataTable()
        MyBase.Tables.Add(Me.tableSPKardex)
        Me.tableSPNegativos = New SPNegativosDataTable()
        MyBase.Tables.Add(Me.tableSPNegativos)
        Me.tableSPCostoInventarioFamilia = New SPCostoInventarioFamiliaDataTable()
        MyBase.Tables.Add(Me.tableSPCostoInventarioFamilia)
        Me.tableSPReporteVentasCliente = New SPReporteVentasClienteDataTable()
        MyBase.Tables.Add(Me.tableSPReporteVentasCliente)
        Me.tableSPMinimo = New SPMinimoDataTable()
        MyBase.Tables.Add(Me.tableSPMinimo)
        Me.tableSPMaximo = New SPMaximoDataTable()
        MyBase.Tables.Add(Me.tableSPMaximo)
        Me.tableSPAjustesProductos = New SPAjustesProductosDataTable()
        MyBase.Tables.Add(Me.tableSPAjustesProductos)
        Me.tableSPInventarios = New SPInventariosDataTable()
        MyBase.Tables.Add(Me.tableSPInventarios)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPKardex() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPNegativos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPCostoInventarioFamilia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPReporteVentasCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPMinimo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPMaximo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPAjustesProductos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPInventarios() As Boolean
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
        Dim ds As dsInventarios = New dsInventarios()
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
    
    Public Delegate Sub SPKardexRowChangeEventHandler(ByVal sender As Object, ByVal e As SPKardexRowChangeEvent)
    
    Public Delegate Sub SPNegativosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPNegativosRowChangeEvent)
    
    Public Delegate Sub SPCostoInventarioFamiliaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPCostoInventarioFamiliaRowChangeEvent)
    
    Public Delegate Sub SPReporteVentasClienteRowChangeEventHandler(ByVal sender As Object, ByVal e As SPReporteVentasClienteRowChangeEvent)
    
    Public Delegate Sub SPMinimoRowChangeEventHandler(ByVal sender As Object, ByVal e As SPMinimoRowChangeEvent)
    
    Public Delegate Sub SPMaximoRowChangeEventHandler(ByVal sender As Object, ByVal e As SPMaximoRowChangeEvent)
    
    Public Delegate Sub SPAjustesProductosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPAjustesProductosRowChangeEvent)
    
    Public Delegate Sub SPInventariosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPInventariosRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPKardexDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidFacturaDetalle As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnidProducto As Global.System.Data.DataColumn
        
        Private columnidentificador As Global.System.Data.DataColumn
        
        Private columnProducto As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnUnidadMedida As Global.System.Data.DataColumn
        
        Private columnidCliente As Global.System.Data.DataColumn
        
        Private columnidTipoDocumento As Global.System.Data.DataColumn
        
        Private columnTipoDocumento As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnEntrada As Global.System.Data.DataColumn
        
        Private columnSalida As Global.System.Data.DataColumn
        
        Private columnPrecioFinal As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPKardex"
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
        Public ReadOnly Property idFacturaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFacturaDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property identificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidentificador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnidadMedidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidadMedida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idTipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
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
        Public ReadOnly Property EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioFinal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPKardexRow
            Get
                Return CType(Me.Rows(index),SPKardexRow)
            End Get
        End Property
        
        Public Event SPKardexRowChanging As SPKardexRowChangeEventHandler
        
        Public Event SPKardexRowChanged As SPKardexRowChangeEventHandler
        
        Public Event SPKardexRowDeleting As SPKardexRowChangeEventHandler
        
        Public Event SPKardexRowDeleted As SPKardexRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPKardexRow(ByVal row As SPKardexRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
