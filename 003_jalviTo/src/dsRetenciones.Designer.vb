Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRetenciones"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsRetenciones
    Inherits Global.System.Data.DataSet
    
    Private tableSPImprimeRetencionDividendos As SPImprimeRetencionDividendosDataTable
    
    Private tableSPRetencionesCanceladasPorFecha As SPRetencionesCanceladasPorFechaDataTable
    
    Private tableSPRetencionesPorFecha As SPRetencionesPorFechaDataTable
    
    Private tableSPImprimeRetencion As SPImprimeRetencionDataTable
    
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
            If (Not (ds.Tables("SPImprimeRetencionDividendos")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimeRetencionDividendosDataTable(ds.Tables("SPImprimeRetencionDividendos")))
            End If
            If (Not (ds.Tables("SPRetencionesCanceladasPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPRetencionesCanceladasPorFechaDataTable(ds.Tables("SPRetencionesCanceladasPorFecha")))
            End If
            If (Not (ds.Tables("SPRetencionesPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPRetencionesPorFechaDataTable(ds.Tables("SPRetencionesPorFecha")))
            End If
            If (Not (ds.Tables("SPImprimeRetencion")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimeRetencionDataTable(ds.Tables("SPImprimeRetencion")))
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
    Public ReadOnly Property SPImprimeRetencionDividendos() As SPImprimeRetencionDividendosDataTable
        Get
            Return Me.tableSPImprimeRetencionDividendos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPRetencionesCanceladasPorFecha() As SPRetencionesCanceladasPorFechaDataTable
        Get
            Return Me.tableSPRetencionesCanceladasPorFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPRetencionesPorFecha() As SPRetencionesPorFechaDataTable
        Get
            Return Me.tableSPRetencionesPorFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPImprimeRetencion() As SPImprimeRetencionDataTable
        Get
            Return Me.tableSPImprimeRetencion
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
        Dim cln As dsRetenciones = CType(MyBase.Clone,dsRetenciones)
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
            If (Not (ds.Tables("SPImprimeRetencionDividendos")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimeRetencionDividendosDataTable(ds.Tables("SPImprimeRetencionDividendos")))
            End If
            If (Not (ds.Tables("SPRetencionesCanceladasPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPRetencionesCanceladasPorFechaDataTable(ds.Tables("SPRetencionesCanceladasPorFecha")))
            End If
            If (Not (ds.Tables("SPRetencionesPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPRetencionesPorFechaDataTable(ds.Tables("SPRetencionesPorFecha")))
            End If
            If (Not (ds.Tables("SPImprimeRetencion")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimeRetencionDataTable(ds.Tables("SPImprimeRetencion")))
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
        Me.tableSPImprimeRetencionDividendos = CType(MyBase.Tables("SPImprimeRetencionDividendos"),SPImprimeRetencionDividendosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPImprimeRetencionDividendos) Is Nothing) Then
                Me.tableSPImprimeRetencionDividendos.InitVars
            End If
        End If
        Me.tableSPRetencionesCanceladasPorFecha = CType(MyBase.Tables("SPRetencionesCanceladasPorFecha"),SPRetencionesCanceladasPorFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPRetencionesCanceladasPorFecha) Is Nothing) Then
                Me.tableSPRetencionesCanceladasPorFecha.InitVars
            End If
        End If
        Me.tableSPRetencionesPorFecha = CType(MyBase.Tables("SPRetencionesPorFecha"),SPRetencionesPorFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPRetencionesPorFecha) Is Nothing) Then
                Me.tableSPRetencionesPorFecha.InitVars
            End If
        End If
        Me.tableSPImprimeRetencion = CType(MyBase.Tables("SPImprimeRetencion"),SPImprimeRetencionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPImprimeRetencion) Is Nothing) Then
                Me.tableSPImprimeRetencion.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsRetenciones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRetenciones.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSPImprimeRetencionDividendos = New SPImprimeRetencionDividendosDataTable()
        MyBase.Tables.Add(Me.tableSPImprimeRetencionDividendos)
        Me.tableSPRetencionesCanceladasPorFecha = New SPRetencionesCanceladasPorFechaDataTable()
        MyBase.Tables.Add(Me.tableSPRetencionesCanceladasPorFecha)
        Me.tableSPRetencionesPorFecha = New SPRetencionesPorFechaDataTable()
        MyBase.Tables.Add(Me.tableSPRetencionesPorFecha)
        Me.tableSPImprimeRetencion = New SPImprimeRetencionDataTable()
        MyBase.Tables.Add(Me.tableSPImprimeRetencion)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPImprimeRetencionDividendos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPRetencionesCanceladasPorFecha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPRetencionesPorFecha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPImprimeRetencion() As Boolean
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
        Dim ds As dsRetenciones = New dsRetenciones()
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
    
    Public Delegate Sub SPImprimeRetencionDividendosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPImprimeRetencionDividendosRowChangeEvent)
    
    Public Delegate Sub SPRetencionesCanceladasPorFechaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPRetencionesCanceladasPorFechaRowChangeEvent)
    
    Public Delegate Sub SPRetencionesPorFechaRowChangeEventHandler(ByVal sender As Object, ByVal e As SPRetencionesPorFechaRowChangeEvent)
    
    Public Delegate Sub SPImprimeRetencionRowChangeEventHandler(ByVal sender As Object, ByVal e As SPImprimeRetencionRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPImprimeRetencionDividendosDataTable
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
            Me.TableName = "SPImprimeRetencionDividendos"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPImprimeRetencionDividendosRow
            Get
                Return CType(Me.Rows(index),SPImprimeRetencionDividendosRow)
            End Get
        End Property
        
        Public Event SPImprimeRetencionDividendosRowChanging As SPImprimeRetencionDividendosRowChangeEventHandler
        
        Public Event SPImprimeRetencionDividendosRowChanged As SPImprimeRetencionDividendosRowChangeEventHandler
        
        Public Event SPImprimeRetencionDividendosRowDeleting As SPImprimeRetencionDividendosRowChangeEventHandler
        
        Public Event SPImprimeRetencionDividendosRowDeleted As SPImprimeRetencionDividendosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPImprimeRetencionDividendosRow(ByVal row As SPImprimeRetencionDividendosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPImprimeRetencionDividendosRow(ByVal idCFDIRetencion As Integer, ByVal CveTipDivOUtil As String, ByVal MontISRAcredRetMexico As Decimal, ByVal MontISRAcredRetExtranjero As Decimal, ByVal MontRetExtDivExt As Decimal, ByVal TipoSocDistrDiv As String, ByVal MontISRAcredNal As Decimal, ByVal MontDivAcumNal As Decimal, ByVal MontDivAcumExt As Decimal, ByVal ProporcionRem As Decimal) As SPImprimeRetencionDividendosRow
            Dim rowSPImprimeRetencionDividendosRow As SPImprimeRetencionDividendosRow = CType(Me.NewRow,SPImprimeRetencionDividendosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idCFDIRetencion, CveTipDivOUtil, MontISRAcredRetMexico, MontISRAcredRetExtranjero, MontRetExtDivExt, TipoSocDistrDiv, MontISRAcredNal, MontDivAcumNal, MontDivAcumExt, ProporcionRem}
            rowSPImprimeRetencionDividendosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPImprimeRetencionDividendosRow)
            Return rowSPImprimeRetencionDividendosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidRetComplemento(ByVal idRetComplemento As Integer) As SPImprimeRetencionDividendosRow
            Return CType(Me.Rows.Find(New Object() {idRetComplemento}),SPImprimeRetencionDividendosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPImprimeRetencionDividendosDataTable = CType(MyBase.Clone,SPImprimeRetencionDividendosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPImprimeRetencionDividendosDataTable()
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
        
    End Class
    
End Class
