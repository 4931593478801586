'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsComercioExteriorDataTables"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsComercioExteriorDataTables
    Inherits Global.System.Data.DataSet
    
    Private tabledtComercioExterior As dtComercioExteriorDataTable
    
    Private tabledtComercioExteriorDestinatario As dtComercioExteriorDestinatarioDataTable
    
    Private tabledtComercioExteriorMercancias As dtComercioExteriorMercanciasDataTable
    
    Private tabledtComercioExteriorPropietario As dtComercioExteriorPropietarioDataTable
    
    Private tableSPFacturaComplementoComercioExterior As SPFacturaComplementoComercioExteriorDataTable
    
    Private tableSPFacturaComplementoComercioExteriorDestinatario As SPFacturaComplementoComercioExteriorDestinatarioDataTable
    
    Private tableSPFacturaComplementoComercioExteriorMercancias As SPFacturaComplementoComercioExteriorMercanciasDataTable
    
    Private tableSPFacturaComplementoComercioExteriorPropietario As SPFacturaComplementoComercioExteriorPropietarioDataTable
    
    Private tabledtCFDiRelacionados As dtCFDiRelacionadosDataTable
    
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
            If (Not (ds.Tables("dtComercioExterior")) Is Nothing) Then
                MyBase.Tables.Add(New dtComercioExteriorDataTable(ds.Tables("dtComercioExterior")))
            End If
            If (Not (ds.Tables("dtComercioExteriorDestinatario")) Is Nothing) Then
                MyBase.Tables.Add(New dtComercioExteriorDestinatarioDataTable(ds.Tables("dtComercioExteriorDestinatario")))
            End If
            If (Not (ds.Tables("dtComercioExteriorMercancias")) Is Nothing) Then
                MyBase.Tables.Add(New dtComercioExteriorMercanciasDataTable(ds.Tables("dtComercioExteriorMercancias")))
            End If
            If (Not (ds.Tables("dtComercioExteriorPropietario")) Is Nothing) Then
                MyBase.Tables.Add(New dtComercioExteriorPropietarioDataTable(ds.Tables("dtComercioExteriorPropietario")))
            End If
            If (Not (ds.Tables("SPFacturaComplementoComercioExterior")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaComplementoComercioExteriorDataTable(ds.Tables("SPFacturaComplementoComercioExterior")))
            End If
            If (Not (ds.Tables("SPFacturaComplementoComercioExteriorDestinatario")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaComplementoComercioExteriorDestinatarioDataTable(ds.Tables("SPFacturaComplementoComercioExteriorDestinatario")))
            End If
            If (Not (ds.Tables("SPFacturaComplementoComercioExteriorMercancias")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaComplementoComercioExteriorMercanciasDataTable(ds.Tables("SPFacturaComplementoComercioExteriorMercancias")))
            End If
            If (Not (ds.Tables("SPFacturaComplementoComercioExteriorPropietario")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaComplementoComercioExteriorPropietarioDataTable(ds.Tables("SPFacturaComplementoComercioExteriorPropietario")))
            End If
            If (Not (ds.Tables("dtCFDiRelacionados")) Is Nothing) Then
                MyBase.Tables.Add(New dtCFDiRelacionadosDataTable(ds.Tables("dtCFDiRelacionados")))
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
    Public ReadOnly Property dtComercioExterior() As dtComercioExteriorDataTable
        Get
            Return Me.tabledtComercioExterior
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property dtComercioExteriorDestinatario() As dtComercioExteriorDestinatarioDataTable
        Get
            Return Me.tabledtComercioExteriorDestinatario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property dtComercioExteriorMercancias() As dtComercioExteriorMercanciasDataTable
        Get
            Return Me.tabledtComercioExteriorMercancias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property dtComercioExteriorPropietario() As dtComercioExteriorPropietarioDataTable
        Get
            Return Me.tabledtComercioExteriorPropietario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property SPFacturaComplementoComercioExterior() As SPFacturaComplementoComercioExteriorDataTable
        Get
            Return Me.tableSPFacturaComplementoComercioExterior
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property SPFacturaComplementoComercioExteriorDestinatario() As SPFacturaComplementoComercioExteriorDestinatarioDataTable
        Get
            Return Me.tableSPFacturaComplementoComercioExteriorDestinatario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property SPFacturaComplementoComercioExteriorMercancias() As SPFacturaComplementoComercioExteriorMercanciasDataTable
        Get
            Return Me.tableSPFacturaComplementoComercioExteriorMercancias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property SPFacturaComplementoComercioExteriorPropietario() As SPFacturaComplementoComercioExteriorPropietarioDataTable
        Get
            Return Me.tableSPFacturaComplementoComercioExteriorPropietario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property dtCFDiRelacionados() As dtCFDiRelacionadosDataTable
        Get
            Return Me.tabledtCFDiRelacionados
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
        Dim cln As dsComercioExteriorDataTables = CType(MyBase.Clone,dsComercioExteriorDataTables)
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
            If (Not (ds.Tables("dtComercioExterior")) Is Nothing) Then
                MyBase.Tables.Add(New dtComercioExteriorDataTable(ds.Tables("dtComercioExterior")))
            End If
            If (Not (ds.Tables("dtComercioExteriorDestinatario")) Is Nothing) Then
                MyBase.Tables.Add(New dtComercioExteriorDestinatarioDataTable(ds.Tables("dtComercioExteriorDestinatario")))
            End If
            If (Not (ds.Tables("dtComercioExteriorMercancias")) Is Nothing) Then
                MyBase.Tables.Add(New dtComercioExteriorMercanciasDataTable(ds.Tables("dtComercioExteriorMercancias")))
            End If
            If (Not (ds.Tables("dtComercioExteriorPropietario")) Is Nothing) Then
                MyBase.Tables.Add(New dtComercioExteriorPropietarioDataTable(ds.Tables("dtComercioExteriorPropietario")))
            End If
            If (Not (ds.Tables("SPFacturaComplementoComercioExterior")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaComplementoComercioExteriorDataTable(ds.Tables("SPFacturaComplementoComercioExterior")))
            End If
            If (Not (ds.Tables("SPFacturaComplementoComercioExteriorDestinatario")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaComplementoComercioExteriorDestinatarioDataTable(ds.Tables("SPFacturaComplementoComercioExteriorDestinatario")))
            End If
            If (Not (ds.Tables("SPFacturaComplementoComercioExteriorMercancias")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaComplementoComercioExteriorMercanciasDataTable(ds.Tables("SPFacturaComplementoComercioExteriorMercancias")))
            End If
            If (Not (ds.Tables("SPFacturaComplementoComercioExteriorPropietario")) Is Nothing) Then
                MyBase.Tables.Add(New SPFacturaComplementoComercioExteriorPropietarioDataTable(ds.Tables("SPFacturaComplementoComercioExteriorPropietario")))
            End If
            If (Not (ds.Tables("dtCFDiRelacionados")) Is Nothing) Then
                MyBase.Tables.Add(New dtCFDiRelacionadosDataTable(ds.Tables("dtCFDiRelacionados")))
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
        Me.tabledtComercioExterior = CType(MyBase.Tables("dtComercioExterior"),dtComercioExteriorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtComercioExterior) Is Nothing) Then
                Me.tabledtComercioExterior.InitVars
            End If
        End If
        Me.tabledtComercioExteriorDestinatario = CType(MyBase.Tables("dtComercioExteriorDestinatario"),dtComercioExteriorDestinatarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtComercioExteriorDestinatario) Is Nothing) Then
                Me.tabledtComercioExteriorDestinatario.InitVars
            End If
        End If
        Me.tabledtComercioExteriorMercancias = CType(MyBase.Tables("dtComercioExteriorMercancias"),dtComercioExteriorMercanciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtComercioExteriorMercancias) Is Nothing) Then
                Me.tabledtComercioExteriorMercancias.InitVars
            End If
        End If
        Me.tabledtComercioExteriorPropietario = CType(MyBase.Tables("dtComercioExteriorPropietario"),dtComercioExteriorPropietarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtComercioExteriorPropietario) Is Nothing) Then
                Me.tabledtComercioExteriorPropietario.InitVars
            End If
        End If
        Me.tableSPFacturaComplementoComercioExterior = CType(MyBase.Tables("SPFacturaComplementoComercioExterior"),SPFacturaComplementoComercioExteriorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturaComplementoComercioExterior) Is Nothing) Then
                Me.tableSPFacturaComplementoComercioExterior.InitVars
            End If
        End If
        Me.tableSPFacturaComplementoComercioExteriorDestinatario = CType(MyBase.Tables("SPFacturaComplementoComercioExteriorDestinatario"),SPFacturaComplementoComercioExteriorDestinatarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturaComplementoComercioExteriorDestinatario) Is Nothing) Then
                Me.tableSPFacturaComplementoComercioExteriorDestinatario.InitVars
            End If
        End If
        Me.tableSPFacturaComplementoComercioExteriorMercancias = CType(MyBase.Tables("SPFacturaComplementoComercioExteriorMercancias"),SPFacturaComplementoComercioExteriorMercanciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturaComplementoComercioExteriorMercancias) Is Nothing) Then
                Me.tableSPFacturaComplementoComercioExteriorMercancias.InitVars
            End If
        End If
        Me.tableSPFacturaComplementoComercioExteriorPropietario = CType(MyBase.Tables("SPFacturaComplementoComercioExteriorPropietario"),SPFacturaComplementoComercioExteriorPropietarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPFacturaComplementoComercioExteriorPropietario) Is Nothing) Then
                Me.tableSPFacturaComplementoComercioExteriorPropietario.InitVars
            End If
        End If
        Me.tabledtCFDiRelacionados = CType(MyBase.Tables("dtCFDiRelacionados"),dtCFDiRelacionadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCFDiRelacionados) Is Nothing) Then
                Me.tabledtCFDiRelacionados.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsComercioExteriorDataTables"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsComercioExteriorDataTables.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtComercioExterior = New dtComercioExteriorDataTable()
        MyBase.Tables.Add(Me.tabledtComercioExterior)
        Me.tabledtComercioExteriorDestinatario = New dtComercioExteriorDestinatarioDataTable()
        MyBase.Tables.Add(Me.tabledtComercioExteriorDestinatario)
        Me.tabledtComercioExteriorMercancias = New dtComercioExteriorMercanciasDataTable()
        MyBase.Tables.Add(Me.tabledtComercioExteriorMercancias)
        Me.tabledtComercioExteriorPropietario = New dtComercioExteriorPropietarioDataTable()
        MyBase.Tables.Add(Me.tabledtComercioExteriorPropietario)
        Me.tableSPFacturaComplementoComercioExterior = New SPFacturaComplementoComercioExteriorDataTable()
        MyBase.Tables.Add(Me.tableSPFacturaComplementoComercioExterior)
        Me.tableSPFacturaComplementoComercioExteriorDestinatario = New SPFacturaComplementoComercioExteriorDestinatarioDataTable()
        MyBase.Tables.Add(Me.tableSPFacturaComplementoComercioExteriorDestinatario)
        Me.tableSPFacturaComplementoComercioExteriorMercancias = New SPFacturaComplementoComercioExteriorMercanciasDataTable()
        MyBase.Tables.Add(Me.tableSPFacturaComplementoComercioExteriorMercancias)
        Me.tableSPFacturaComplementoComercioExteriorPropietario = New SPFacturaComplementoComercioExteriorPropietarioDataTable()
        MyBase.Tables.Add(Me.tableSPFacturaComplementoComercioExteriorPropietario)
        Me.tabledtCFDiRelacionados = New dtCFDiRelacionadosDataTable()
        MyBase.Tables.Add(Me.tabledtCFDiRelacionados)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtComercioExterior() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtComercioExteriorDestinatario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtComercioExteriorMercancias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtComercioExteriorPropietario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturaComplementoComercioExterior() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturaComplementoComercioExteriorDestinatario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturaComplementoComercioExteriorMercancias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPFacturaComplementoComercioExteriorPropietario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtCFDiRelacionados() As Boolean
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
        Dim ds As dsComercioExteriorDataTables = New dsComercioExteriorDataTables()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtComercioExteriorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidComplementoComercioExterior As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnMotivoTraslado As Global.System.Data.DataColumn
        
        Private columnClaveDePedimento As Global.System.Data.DataColumn
        
        Private columnCertificadoOrigen As Global.System.Data.DataColumn
        
        Private columnNumCertificadoOrigen As Global.System.Data.DataColumn
        
        Private columnNumeroExportadorConfiable As Global.System.Data.DataColumn
        
        Private columnIncoterm As Global.System.Data.DataColumn
        
        Private columnSubdivision As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnTipoCambioUSD As Global.System.Data.DataColumn
        
        Private columnTotalUSD As Global.System.Data.DataColumn
        
        Private columnNumRegIdTribReceptor As Global.System.Data.DataColumn
        
        Private columnCalleReceptor As Global.System.Data.DataColumn
        
        Private columnEstadoReceptor As Global.System.Data.DataColumn
        
        Private columnPaisReceptor As Global.System.Data.DataColumn
        
        Private columnCodigoPostalReceptor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtComercioExterior"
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
        Public ReadOnly Property idComplementoComercioExteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoComercioExterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MotivoTrasladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivoTraslado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveDePedimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveDePedimento
            End Get
        End Property
        
        Public Event dtComercioExteriorRowChanging As dtComercioExteriorRowChangeEventHandler
        
        Public Event dtComercioExteriorRowChanged As dtComercioExteriorRowChangeEventHandler
        
        Public Event dtComercioExteriorRowDeleting As dtComercioExteriorRowChangeEventHandler
        
        Public Event dtComercioExteriorRowDeleted As dtComercioExteriorRowChangeEventHandler
        
    End Class
    
End Class
