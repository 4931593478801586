Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsNotario"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsNotario
    Inherits Global.System.Data.DataSet
    
    Private tableSPFacturasNotaria_DatosAdquiriente As SPFacturasNotaria_DatosAdquirienteDataTable
    
    Private tableSPFacturasNotaria_DatosEnajenante As SPFacturasNotaria_DatosEnajenanteDataTable
    
    Private tableSPFacturasNotaria_DatosOperacion As SPFacturasNotaria_DatosOperacionDataTable
    
    Private tableSPFacturasNotaria_DescInmueble As SPFacturasNotaria_DescInmuebleDataTable
    
    Private tableSPFacturasNotaria_DatosProvision As SPFacturasNotaria_DatosProvisionDataTable
    
    Private tableSPFacturaNotaria As SPFacturaNotariaDataTable
    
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
            If (Not (ds.Tables("SPFacturasNotaria_DatosAdquiriente")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasNotaria_DatosAdquirienteDataTable(ds.Tables("SPFacturasNotaria_DatosAdquiriente")))
            End If
            If (Not (ds.Tables("SPFacturasNotaria_DatosEnajenante")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasNotaria_DatosEnajenanteDataTable(ds.Tables("SPFacturasNotaria_DatosEnajenante")))
            End If
            If (Not (ds.Tables("SPFacturasNotaria_DatosOperacion")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasNotaria_DatosOperacionDataTable(ds.Tables("SPFacturasNotaria_DatosOperacion")))
            End If
            If (Not (ds.Tables("SPFacturasNotaria_DescInmueble")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasNotaria_DescInmuebleDataTable(ds.Tables("SPFacturasNotaria_DescInmueble")))
            End If
            If (Not (ds.Tables("SPFacturasNotaria_DatosProvision")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasNotaria_DatosProvisionDataTable(ds.Tables("SPFacturasNotaria_DatosProvision")))
            End If
            If (Not (ds.Tables("SPFacturaNotaria")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaNotariaDataTable(ds.Tables("SPFacturaNotaria")))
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
    Public ReadOnly Property SPFacturasNotaria_DatosAdquiriente() As SPFacturasNotaria_DatosAdquirienteDataTable
        Get
            Return Me.tableSPFacturasNotaria_DatosAdquiriente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturasNotaria_DatosEnajenante() As SPFacturasNotaria_DatosEnajenanteDataTable
        Get
            Return Me.tableSPFacturasNotaria_DatosEnajenante
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturasNotaria_DatosOperacion() As SPFacturasNotaria_DatosOperacionDataTable
        Get
            Return Me.tableSPFacturasNotaria_DatosOperacion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturasNotaria_DescInmueble() As SPFacturasNotaria_DescInmuebleDataTable
        Get
            Return Me.tableSPFacturasNotaria_DescInmueble
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturasNotaria_DatosProvision() As SPFacturasNotaria_DatosProvisionDataTable
        Get
            Return Me.tableSPFacturasNotaria_DatosProvision
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPFacturaNotaria() As SPFacturaNotariaDataTable
        Get
            Return Me.tableSPFacturaNotaria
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
        Dim cln As dsNotario = CType(MyBase.Clone,dsNotario)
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
            If (Not (ds.Tables("SPFacturasNotaria_DatosAdquiriente")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasNotaria_DatosAdquirienteDataTable(ds.Tables("SPFacturasNotaria_DatosAdquiriente")))
            End If
            If (Not (ds.Tables("SPFacturasNotaria_DatosEnajenante")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasNotaria_DatosEnajenanteDataTable(ds.Tables("SPFacturasNotaria_DatosEnajenante")))
            End If
            If (Not (ds.Tables("SPFacturasNotaria_DatosOperacion")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasNotaria_DatosOperacionDataTable(ds.Tables("SPFacturasNotaria_DatosOperacion")))
            End If
            If (Not (ds.Tables("SPFacturasNotaria_DescInmueble")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasNotaria_DescInmuebleDataTable(ds.Tables("SPFacturasNotaria_DescInmueble")))
            End If
            If (Not (ds.Tables("SPFacturasNotaria_DatosProvision")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturasNotaria_DatosProvisionDataTable(ds.Tables("SPFacturasNotaria_DatosProvision")))
            End If
            If (Not (ds.Tables("SPFacturaNotaria")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaNotariaDataTable(ds.Tables("SPFacturaNotaria")))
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
        Me.tableSPFacturasNotaria_DatosAdquiriente = CType(MyBase.Tables("SPFacturasNotaria_DatosAdquiriente"),SPFacturasNotaria_DatosAdquirienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturasNotaria_DatosAdquiriente) Is Nothing) Then
                Me.tableSPFacturasNotaria_DatosAdquiriente.InitVars
            End If
        End If
        Me.tableSPFacturasNotaria_DatosEnajenante = CType(MyBase.Tables("SPFacturasNotaria_DatosEnajenante"),SPFacturasNotaria_DatosEnajenanteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturasNotaria_DatosEnajenante) Is Nothing) Then
                Me.tableSPFacturasNotaria_DatosEnajenante.InitVars
            End If
        End If
        Me.tableSPFacturasNotaria_DatosOperacion = CType(MyBase.Tables("SPFacturasNotaria_DatosOperacion"),SPFacturasNotaria_DatosOperacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturasNotaria_DatosOperacion) Is Nothing) Then
                Me.tableSPFacturasNotaria_DatosOperacion.InitVars
            End If
        End If
        Me.tableSPFacturasNotaria_DescInmueble = CType(MyBase.Tables("SPFacturasNotaria_DescInmueble"),SPFacturasNotaria_DescInmuebleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturasNotaria_DescInmueble) Is Nothing) Then
                Me.tableSPFacturasNotaria_DescInmueble.InitVars
            End If
        End If
        Me.tableSPFacturasNotaria_DatosProvision = CType(MyBase.Tables("SPFacturasNotaria_DatosProvision"),SPFacturasNotaria_DatosProvisionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturasNotaria_DatosProvision) Is Nothing) Then
                Me.tableSPFacturasNotaria_DatosProvision.InitVars
            End If
        End If
        Me.tableSPFacturaNotaria = CType(MyBase.Tables("SPFacturaNotaria"),SPFacturaNotariaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturaNotaria) Is Nothing) Then
                Me.tableSPFacturaNotaria.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsNotario"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsNotario.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSPFacturasNotaria_DatosAdquiriente = New SPFacturasNotaria_DatosAdquirienteDataTable()
        MyBase.Tables.Add(Me.tableSPFacturasNotaria_DatosAdquiriente)
        Me.tableSPFacturasNotaria_DatosEnajenante = New SPFacturasNotaria_DatosEnajenanteDataTable()
        MyBase.Tables.Add(Me.tableSPFacturasNotaria_DatosEnajenante)
        Me.tableSPFacturasNotaria_DatosOperacion = New SPFacturasNotaria_DatosOperacionDataTable()
        MyBase.Tables.Add(Me.tableSPFacturasNotaria_DatosOperacion)
        Me.tableSPFacturasNotaria_DescInmueble = New SPFacturasNotaria_DescInmuebleDataTable()
        MyBase.Tables.Add(Me.tableSPFacturasNotaria_DescInmueble)
        Me.tableSPFacturasNotaria_DatosProvision = New SPFacturasNotaria_DatosProvisionDataTable()
        MyBase.Tables.Add(Me.tableSPFacturasNotaria_DatosProvision)
        Me.tableSPFacturaNotaria = New SPFacturaNotariaDataTable()
        MyBase.Tables.Add(Me.tableSPFacturaNotaria)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturasNotaria_DatosAdquiriente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturasNotaria_DatosEnajenante() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturasNotaria_DatosOperacion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturasNotaria_DescInmueble() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturasNotaria_DatosProvision() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturaNotaria() As Boolean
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
        Dim ds As dsNotario = New dsNotario()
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
    
    Public Delegate Sub SPFacturasNotaria_DatosAdquirienteRowChangeEventHandler(ByVal sender As Object, ByVal e As SPFacturasNotaria_DatosAdquirienteRowChangeEvent)
    
    Public Delegate Sub SPFacturasNotaria_DatosEnajenanteRowChangeEventHandler(ByVal sender As Object, ByVal e As SPFacturasNotaria_DatosEnajenanteRowChangeEvent)
    
    Public Delegate Sub SPFacturasNotaria_DatosOperacionRowChangeEventHandler(ByVal sender As Object, ByVal e As SPFacturasNotaria_DatosOperacionRowChangeEvent)
    
    Public Delegate Sub SPFacturasNotaria_DescInmuebleRowChangeEventHandler(ByVal sender As Object, ByVal e As SPFacturasNotaria_DescInmuebleRowChangeEvent)
    
    Public Delegate Sub SPFacturasNotaria_DatosProvisionRowChangeEventHandler(ByVal sender As Object, ByVal e As SPFacturasNotaria_DatosProvisionRowChangeEvent)
    
    Public Delegate Sub SPFacturaNotariaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPFacturaNotariaRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPFacturasNotaria_DatosAdquirienteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidDatosAdquiriente As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnNombreAdquiriente As Global.System.Data.DataColumn
        
        Private columnApellidoPaternoAdquiriente As Global.System.Data.DataColumn
        
        Private columnApellidoMaternoAdquiriente As Global.System.Data.DataColumn
        
        Private columnRFCAdquiriente As Global.System.Data.DataColumn
        
        Private columnCURPAdquiriente As Global.System.Data.DataColumn
        
        Private columnPorcentajeAdquiriente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPFacturasNotaria_DatosAdquiriente"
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
        Public ReadOnly Property idDatosAdquirienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidDatosAdquiriente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreAdquirienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreAdquiriente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApellidoPaternoAdquirienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoPaternoAdquiriente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApellidoMaternoAdquirienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoMaternoAdquiriente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCAdquirienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCAdquiriente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURPAdquirienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURPAdquiriente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcentajeAdquirienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeAdquiriente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPFacturasNotaria_DatosAdquirienteRow
            Get
                Return CType(Me.Rows(index),SPFacturasNotaria_DatosAdquirienteRow)
            End Get
        End Property
        
        Public Event SPFacturasNotaria_DatosAdquirienteRowChanging As SPFacturasNotaria_DatosAdquirienteRowChangeEventHandler
        
        Public Event SPFacturasNotaria_DatosAdquirienteRowChanged As SPFacturasNotaria_DatosAdquirienteRowChangeEventHandler
        
        Public Event SPFacturasNotaria_DatosAdquirienteRowDeleting As SPFacturasNotaria_DatosAdquirienteRowChangeEventHandler
        
        Public Event SPFacturasNotaria_DatosAdquirienteRowDeleted As SPFacturasNotaria_DatosAdquirienteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPFacturasNotaria_DatosAdquirienteRow(ByVal row As SPFacturasNotaria_DatosAdquirienteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPFacturasNotaria_DatosAdquirienteRow(ByVal idFactura As Integer, ByVal NombreAdquiriente As String, ByVal ApellidoPaternoAdquiriente As String, ByVal ApellidoMaternoAdquiriente As String, ByVal RFCAdquiriente As String, ByVal CURPAdquiriente As String, ByVal PorcentajeAdquiriente As Decimal) As SPFacturasNotaria_DatosAdquirienteRow
            Dim rowSPFacturasNotaria_DatosAdquirienteRow As SPFacturasNotaria_DatosAdquirienteRow = CType(Me.NewRow,SPFacturasNotaria_DatosAdquirienteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, NombreAdquiriente, ApellidoPaternoAdquiriente, ApellidoMaternoAdquiriente, RFCAdquiriente, CURPAdquiriente, PorcentajeAdquiriente}
            rowSPFacturasNotaria_DatosAdquirienteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturasNotaria_DatosAdquirienteRow)
            Return rowSPFacturasNotaria_DatosAdquirienteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidDatosAdquiriente(ByVal idDatosAdquiriente As Integer) As SPFacturasNotaria_DatosAdquirienteRow
            Return CType(Me.Rows.Find(New Object() {idDatosAdquiriente}),SPFacturasNotaria_DatosAdquirienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturasNotaria_DatosAdquirienteDataTable = CType(MyBase.Clone,SPFacturasNotaria_DatosAdquirienteDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
