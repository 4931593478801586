Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMominaDataTables"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsMominaDataTables
    Inherits Global.System.Data.DataSet
    
    Private tabledtDeducciones As dtDeduccionesDataTable
    
    Private tabledtHorasExtras As dtHorasExtrasDataTable
    
    Private tabledtIncapacidad As dtIncapacidadDataTable
    
    Private tabledtOtrosPagos As dtOtrosPagosDataTable
    
    Private tabledtPercepciones As dtPercepcionesDataTable
    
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
            If (Not (ds.Tables("dtDeducciones")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeduccionesDataTable(ds.Tables("dtDeducciones")))
            End If
            If (Not (ds.Tables("dtHorasExtras")) Is Nothing) Then
                MyBase.Tables.Add(New dtHorasExtrasDataTable(ds.Tables("dtHorasExtras")))
            End If
            If (Not (ds.Tables("dtIncapacidad")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncapacidadDataTable(ds.Tables("dtIncapacidad")))
            End If
            If (Not (ds.Tables("dtOtrosPagos")) Is Nothing) Then
                MyBase.Tables.Add(New dtOtrosPagosDataTable(ds.Tables("dtOtrosPagos")))
            End If
            If (Not (ds.Tables("dtPercepciones")) Is Nothing) Then
                MyBase.Tables.Add(New dtPercepcionesDataTable(ds.Tables("dtPercepciones")))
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
    Public ReadOnly Property dtDeducciones() As dtDeduccionesDataTable
        Get
            Return Me.tabledtDeducciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtHorasExtras() As dtHorasExtrasDataTable
        Get
            Return Me.tabledtHorasExtras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIncapacidad() As dtIncapacidadDataTable
        Get
            Return Me.tabledtIncapacidad
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtOtrosPagos() As dtOtrosPagosDataTable
        Get
            Return Me.tabledtOtrosPagos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPercepciones() As dtPercepcionesDataTable
        Get
            Return Me.tabledtPercepciones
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
        Dim cln As dsMominaDataTables = CType(MyBase.Clone,dsMominaDataTables)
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
            If (Not (ds.Tables("dtDeducciones")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeduccionesDataTable(ds.Tables("dtDeducciones")))
            End If
            If (Not (ds.Tables("dtHorasExtras")) Is Nothing) Then
                MyBase.Tables.Add(New dtHorasExtrasDataTable(ds.Tables("dtHorasExtras")))
            End If
            If (Not (ds.Tables("dtIncapacidad")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncapacidadDataTable(ds.Tables("dtIncapacidad")))
            End If
            If (Not (ds.Tables("dtOtrosPagos")) Is Nothing) Then
                MyBase.Tables.Add(New dtOtrosPagosDataTable(ds.Tables("dtOtrosPagos")))
            End If
            If (Not (ds.Tables("dtPercepciones")) Is Nothing) Then
                MyBase.Tables.Add(New dtPercepcionesDataTable(ds.Tables("dtPercepciones")))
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
        Me.tabledtDeducciones = CType(MyBase.Tables("dtDeducciones"),dtDeduccionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeducciones) Is Nothing) Then
                Me.tabledtDeducciones.InitVars
            End If
        End If
        Me.tabledtHorasExtras = CType(MyBase.Tables("dtHorasExtras"),dtHorasExtrasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtHorasExtras) Is Nothing) Then
                Me.tabledtHorasExtras.InitVars
            End If
        End If
        Me.tabledtIncapacidad = CType(MyBase.Tables("dtIncapacidad"),dtIncapacidadDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIncapacidad) Is Nothing) Then
                Me.tabledtIncapacidad.InitVars
            End If
        End If
        Me.tabledtOtrosPagos = CType(MyBase.Tables("dtOtrosPagos"),dtOtrosPagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtOtrosPagos) Is Nothing) Then
                Me.tabledtOtrosPagos.InitVars
            End If
        End If
        Me.tabledtPercepciones = CType(MyBase.Tables("dtPercepciones"),dtPercepcionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPercepciones) Is Nothing) Then
                Me.tabledtPercepciones.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsMominaDataTables"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsMominaDataTables.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtDeducciones = New dtDeduccionesDataTable()
        MyBase.Tables.Add(Me.tabledtDeducciones)
        Me.tabledtHorasExtras = New dtHorasExtrasDataTable()
        MyBase.Tables.Add(Me.tabledtHorasExtras)
        Me.tabledtIncapacidad = New dtIncapacidadDataTable()
        MyBase.Tables.Add(Me.tabledtIncapacidad)
        Me.tabledtOtrosPagos = New dtOtrosPagosDataTable()
        MyBase.Tables.Add(Me.tabledtOtrosPagos)
        Me.tabledtPercepciones = New dtPercepcionesDataTable()
        MyBase.Tables.Add(Me.tabledtPercepciones)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtDeducciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtHorasExtras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtIncapacidad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtOtrosPagos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtPercepciones() As Boolean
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
        Dim ds As dsMominaDataTables = New dsMominaDataTables()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub dtDeduccionesRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDeduccionesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub dtHorasExtrasRowChangeEventHandler(ByVal sender As Object, ByVal e As dtHorasExtrasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub dtIncapacidadRowChangeEventHandler(ByVal sender As Object, ByVal e As dtIncapacidadRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub dtOtrosPagosRowChangeEventHandler(ByVal sender As Object, ByVal e As dtOtrosPagosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub dtPercepcionesRowChangeEventHandler(ByVal sender As Object, ByVal e As dtPercepcionesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtDeduccionesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidNominaDeduccion As Global.System.Data.DataColumn
        
        Private columnidNominaMovimiento As Global.System.Data.DataColumn
        
        Private columnTipoDeduccion As Global.System.Data.DataColumn
        
        Private columnClaveDeduccion As Global.System.Data.DataColumn
        
        Private columnConceptoDeduccion As Global.System.Data.DataColumn
        
        Private columnImporteGravadoDeduccion As Global.System.Data.DataColumn
        
        Private columnImporteExentoDeduccion As Global.System.Data.DataColumn
        
        Private columnObservacionesDeduccion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtDeducciones"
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
        Public ReadOnly Property idNominaDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idNominaMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConceptoDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConceptoDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteGravadoDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteGravadoDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteExentoDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteExentoDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesDeduccion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtDeduccionesRow
            Get
                Return CType(Me.Rows(index),dtDeduccionesRow)
            End Get
        End Property
        
        Public Event dtDeduccionesRowChanging As dtDeduccionesRowChangeEventHandler
        
        Public Event dtDeduccionesRowChanged As dtDeduccionesRowChangeEventHandler
        
        Public Event dtDeduccionesRowDeleting As dtDeduccionesRowChangeEventHandler
        
        Public Event dtDeduccionesRowDeleted As dtDeduccionesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtDeduccionesRow(ByVal row As dtDeduccionesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtDeduccionesRow(ByVal idNominaMovimiento As Integer, ByVal TipoDeduccion As String, ByVal ClaveDeduccion As String, ByVal ConceptoDeduccion As String, ByVal ImporteGravadoDeduccion As Decimal, ByVal ImporteExentoDeduccion As Decimal, ByVal ObservacionesDeduccion As String) As dtDeduccionesRow
            Dim rowdtDeduccionesRow As dtDeduccionesRow = CType(Me.NewRow,dtDeduccionesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idNominaMovimiento, TipoDeduccion, ClaveDeduccion, ConceptoDeduccion, ImporteGravadoDeduccion, ImporteExentoDeduccion, ObservacionesDeduccion}
            rowdtDeduccionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtDeduccionesRow)
            Return rowdtDeduccionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidNominaDeduccion(ByVal idNominaDeduccion As Integer) As dtDeduccionesRow
            Return CType(Me.Rows.Find(New Object() {idNominaDeduccion}),dtDeduccionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtDeduccionesDataTable = CType(MyBase.Clone,dtDeduccionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtDeduccionesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidNominaDeduccion = MyBase.Columns("idNominaDeduccion")
            Me.columnidNominaMovimiento = MyBase.Columns("idNominaMovimiento")
            Me.columnTipoDeduccion = MyBase.Columns("TipoDeduccion")
            Me.columnClaveDeduccion = MyBase.Columns("ClaveDeduccion")
            Me.columnConceptoDeduccion = MyBase.Columns("ConceptoDeduccion")
            Me.columnImporteGravadoDeduccion = MyBase.Columns("ImporteGravadoDeduccion")
            Me.columnImporteExentoDeduccion = MyBase.Columns("ImporteExentoDeduccion")
            Me.columnObservacionesDeduccion = MyBase.Columns("ObservacionesDeduccion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidNominaDeduccion = New Global.System.Data.DataColumn("idNominaDeduccion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaDeduccion)
            Me.columnidNominaMovimiento = New Global.System.Data.DataColumn("idNominaMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaMovimiento)
            Me.columnTipoDeduccion = New Global.System.Data.DataColumn("TipoDeduccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeduccion)
            Me.columnClaveDeduccion = New Global.System.Data.DataColumn("ClaveDeduccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveDeduccion)
            Me.columnConceptoDeduccion = New Global.System.Data.DataColumn("ConceptoDeduccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoDeduccion)
            Me.columnImporteGravadoDeduccion = New Global.System.Data.DataColumn("ImporteGravadoDeduccion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteGravadoDeduccion)
            Me.columnImporteExentoDeduccion = New Global.System.Data.DataColumn("ImporteExentoDeduccion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteExentoDeduccion)
            Me.columnObservacionesDeduccion = New Global.System.Data.DataColumn("ObservacionesDeduccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacionesDeduccion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidNominaDeduccion}, true))
            Me.columnidNominaDeduccion.AutoIncrement = true
            Me.columnidNominaDeduccion.AutoIncrementSeed = -1
            Me.columnidNominaDeduccion.AutoIncrementStep = -1
            Me.columnidNominaDeduccion.AllowDBNull = false
            Me.columnidNominaDeduccion.ReadOnly = true
            Me.columnidNominaDeduccion.Unique = true
            Me.columnidNominaMovimiento.AllowDBNull = false
            Me.columnTipoDeduccion.AllowDBNull = false
            Me.columnTipoDeduccion.MaxLength = 3
            Me.columnClaveDeduccion.AllowDBNull = false
            Me.columnClaveDeduccion.MaxLength = 15
            Me.columnConceptoDeduccion.AllowDBNull = false
            Me.columnConceptoDeduccion.MaxLength = 200
            Me.columnImporteGravadoDeduccion.AllowDBNull = false
            Me.columnImporteExentoDeduccion.AllowDBNull = false
            Me.columnObservacionesDeduccion.ReadOnly = true
            Me.columnObservacionesDeduccion.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtDeduccionesRow() As dtDeduccionesRow
            Return CType(Me.NewRow,dtDeduccionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtDeduccionesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtDeduccionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtDeduccionesRowChangedEvent) Is Nothing) Then
                RaiseEvent dtDeduccionesRowChanged(Me, New dtDeduccionesRowChangeEvent(CType(e.Row,dtDeduccionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtDeduccionesRowChangingEvent) Is Nothing) Then
                RaiseEvent dtDeduccionesRowChanging(Me, New dtDeduccionesRowChangeEvent(CType(e.Row,dtDeduccionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtDeduccionesRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtDeduccionesRowDeleted(Me, New dtDeduccionesRowChangeEvent(CType(e.Row,dtDeduccionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtDeduccionesRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtDeduccionesRowDeleting(Me, New dtDeduccionesRowChangeEvent(CType(e.Row,dtDeduccionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtDeduccionesRow(ByVal row As dtDeduccionesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMominaDataTables = New dsMominaDataTables()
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
            attribute2.FixedValue = "dtDeduccionesDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtHorasExtrasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidNominaHoraExtra As Global.System.Data.DataColumn
        
        Private columnidNominaMovimiento As Global.System.Data.DataColumn
        
        Private columnDias As Global.System.Data.DataColumn
        
        Private columnTipoHoras As Global.System.Data.DataColumn
        
        Private columnHorasExtra As Global.System.Data.DataColumn
        
        Private columnImportePagadoHorasExtra As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtHorasExtras"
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
        Public ReadOnly Property idNominaHoraExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaHoraExtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idNominaMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoHorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoHoras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HorasExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasExtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportePagadoHorasExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportePagadoHorasExtra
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtHorasExtrasRow
            Get
                Return CType(Me.Rows(index),dtHorasExtrasRow)
            End Get
        End Property
        
        Public Event dtHorasExtrasRowChanging As dtHorasExtrasRowChangeEventHandler
        
        Public Event dtHorasExtrasRowChanged As dtHorasExtrasRowChangeEventHandler
        
        Public Event dtHorasExtrasRowDeleting As dtHorasExtrasRowChangeEventHandler
        
        Public Event dtHorasExtrasRowDeleted As dtHorasExtrasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtHorasExtrasRow(ByVal row As dtHorasExtrasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtHorasExtrasRow(ByVal idNominaMovimiento As Integer, ByVal Dias As Integer, ByVal TipoHoras As String, ByVal HorasExtra As Integer, ByVal ImportePagadoHorasExtra As Decimal) As dtHorasExtrasRow
            Dim rowdtHorasExtrasRow As dtHorasExtrasRow = CType(Me.NewRow,dtHorasExtrasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idNominaMovimiento, Dias, TipoHoras, HorasExtra, ImportePagadoHorasExtra}
            rowdtHorasExtrasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtHorasExtrasRow)
            Return rowdtHorasExtrasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidNominaHoraExtra(ByVal idNominaHoraExtra As Integer) As dtHorasExtrasRow
            Return CType(Me.Rows.Find(New Object() {idNominaHoraExtra}),dtHorasExtrasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtHorasExtrasDataTable = CType(MyBase.Clone,dtHorasExtrasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtHorasExtrasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidNominaHoraExtra = MyBase.Columns("idNominaHoraExtra")
            Me.columnidNominaMovimiento = MyBase.Columns("idNominaMovimiento")
            Me.columnDias = MyBase.Columns("Dias")
            Me.columnTipoHoras = MyBase.Columns("TipoHoras")
            Me.columnHorasExtra = MyBase.Columns("HorasExtra")
            Me.columnImportePagadoHorasExtra = MyBase.Columns("ImportePagadoHorasExtra")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidNominaHoraExtra = New Global.System.Data.DataColumn("idNominaHoraExtra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaHoraExtra)
            Me.columnidNominaMovimiento = New Global.System.Data.DataColumn("idNominaMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaMovimiento)
            Me.columnDias = New Global.System.Data.DataColumn("Dias", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias)
            Me.columnTipoHoras = New Global.System.Data.DataColumn("TipoHoras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoHoras)
            Me.columnHorasExtra = New Global.System.Data.DataColumn("HorasExtra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasExtra)
            Me.columnImportePagadoHorasExtra = New Global.System.Data.DataColumn("ImportePagadoHorasExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportePagadoHorasExtra)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidNominaHoraExtra}, true))
            Me.columnidNominaHoraExtra.AutoIncrement = true
            Me.columnidNominaHoraExtra.AutoIncrementSeed = -1
            Me.columnidNominaHoraExtra.AutoIncrementStep = -1
            Me.columnidNominaHoraExtra.AllowDBNull = false
            Me.columnidNominaHoraExtra.ReadOnly = true
            Me.columnidNominaHoraExtra.Unique = true
            Me.columnidNominaMovimiento.AllowDBNull = false
            Me.columnDias.AllowDBNull = false
            Me.columnTipoHoras.AllowDBNull = false
            Me.columnTipoHoras.MaxLength = 20
            Me.columnHorasExtra.AllowDBNull = false
            Me.columnImportePagadoHorasExtra.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtHorasExtrasRow() As dtHorasExtrasRow
            Return CType(Me.NewRow,dtHorasExtrasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtHorasExtrasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtHorasExtrasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtHorasExtrasRowChangedEvent) Is Nothing) Then
                RaiseEvent dtHorasExtrasRowChanged(Me, New dtHorasExtrasRowChangeEvent(CType(e.Row,dtHorasExtrasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtHorasExtrasRowChangingEvent) Is Nothing) Then
                RaiseEvent dtHorasExtrasRowChanging(Me, New dtHorasExtrasRowChangeEvent(CType(e.Row,dtHorasExtrasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtHorasExtrasRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtHorasExtrasRowDeleted(Me, New dtHorasExtrasRowChangeEvent(CType(e.Row,dtHorasExtrasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtHorasExtrasRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtHorasExtrasRowDeleting(Me, New dtHorasExtrasRowChangeEvent(CType(e.Row,dtHorasExtrasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtHorasExtrasRow(ByVal row As dtHorasExtrasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMominaDataTables = New dsMominaDataTables()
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
            attribute2.FixedValue = "dtHorasExtrasDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtIncapacidadDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidNominaIncapacidad As Global.System.Data.DataColumn
        
        Private columnidNominaMovimiento As Global.System.Data.DataColumn
        
        Private columnDiasIncapacidad As Global.System.Data.DataColumn
        
        Private columnTipoIncapacidad As Global.System.Data.DataColumn
        
        Private columnConceptoIncapacidad As Global.System.Data.DataColumn
        
        Private columnDescuentoIncapacidad As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtIncapacidad"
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
        Public ReadOnly Property idNominaIncapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaIncapacidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idNominaMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiasIncapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasIncapacidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoIncapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoIncapacidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConceptoIncapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConceptoIncapacidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescuentoIncapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuentoIncapacidad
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtIncapacidadRow
            Get
                Return CType(Me.Rows(index),dtIncapacidadRow)
            End Get
        End Property
        
        Public Event dtIncapacidadRowChanging As dtIncapacidadRowChangeEventHandler
        
        Public Event dtIncapacidadRowChanged As dtIncapacidadRowChangeEventHandler
        
        Public Event dtIncapacidadRowDeleting As dtIncapacidadRowChangeEventHandler
        
        Public Event dtIncapacidadRowDeleted As dtIncapacidadRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtIncapacidadRow(ByVal row As dtIncapacidadRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtIncapacidadRow(ByVal idNominaMovimiento As Integer, ByVal DiasIncapacidad As Decimal, ByVal TipoIncapacidad As String, ByVal ConceptoIncapacidad As String, ByVal DescuentoIncapacidad As Decimal) As dtIncapacidadRow
            Dim rowdtIncapacidadRow As dtIncapacidadRow = CType(Me.NewRow,dtIncapacidadRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idNominaMovimiento, DiasIncapacidad, TipoIncapacidad, ConceptoIncapacidad, DescuentoIncapacidad}
            rowdtIncapacidadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtIncapacidadRow)
            Return rowdtIncapacidadRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidNominaIncapacidad(ByVal idNominaIncapacidad As Integer) As dtIncapacidadRow
            Return CType(Me.Rows.Find(New Object() {idNominaIncapacidad}),dtIncapacidadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtIncapacidadDataTable = CType(MyBase.Clone,dtIncapacidadDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtIncapacidadDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidNominaIncapacidad = MyBase.Columns("idNominaIncapacidad")
            Me.columnidNominaMovimiento = MyBase.Columns("idNominaMovimiento")
            Me.columnDiasIncapacidad = MyBase.Columns("DiasIncapacidad")
            Me.columnTipoIncapacidad = MyBase.Columns("TipoIncapacidad")
            Me.columnConceptoIncapacidad = MyBase.Columns("ConceptoIncapacidad")
            Me.columnDescuentoIncapacidad = MyBase.Columns("DescuentoIncapacidad")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidNominaIncapacidad = New Global.System.Data.DataColumn("idNominaIncapacidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaIncapacidad)
            Me.columnidNominaMovimiento = New Global.System.Data.DataColumn("idNominaMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaMovimiento)
            Me.columnDiasIncapacidad = New Global.System.Data.DataColumn("DiasIncapacidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasIncapacidad)
            Me.columnTipoIncapacidad = New Global.System.Data.DataColumn("TipoIncapacidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoIncapacidad)
            Me.columnConceptoIncapacidad = New Global.System.Data.DataColumn("ConceptoIncapacidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoIncapacidad)
            Me.columnDescuentoIncapacidad = New Global.System.Data.DataColumn("DescuentoIncapacidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentoIncapacidad)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidNominaIncapacidad}, true))
            Me.columnidNominaIncapacidad.AutoIncrement = true
            Me.columnidNominaIncapacidad.AutoIncrementSeed = -1
            Me.columnidNominaIncapacidad.AutoIncrementStep = -1
            Me.columnidNominaIncapacidad.AllowDBNull = false
            Me.columnidNominaIncapacidad.ReadOnly = true
            Me.columnidNominaIncapacidad.Unique = true
            Me.columnidNominaMovimiento.AllowDBNull = false
            Me.columnDiasIncapacidad.AllowDBNull = false
            Me.columnTipoIncapacidad.AllowDBNull = false
            Me.columnTipoIncapacidad.MaxLength = 3
            Me.columnConceptoIncapacidad.AllowDBNull = false
            Me.columnConceptoIncapacidad.MaxLength = 50
            Me.columnDescuentoIncapacidad.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtIncapacidadRow() As dtIncapacidadRow
            Return CType(Me.NewRow,dtIncapacidadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtIncapacidadRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtIncapacidadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtIncapacidadRowChangedEvent) Is Nothing) Then
                RaiseEvent dtIncapacidadRowChanged(Me, New dtIncapacidadRowChangeEvent(CType(e.Row,dtIncapacidadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtIncapacidadRowChangingEvent) Is Nothing) Then
                RaiseEvent dtIncapacidadRowChanging(Me, New dtIncapacidadRowChangeEvent(CType(e.Row,dtIncapacidadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtIncapacidadRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtIncapacidadRowDeleted(Me, New dtIncapacidadRowChangeEvent(CType(e.Row,dtIncapacidadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtIncapacidadRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtIncapacidadRowDeleting(Me, New dtIncapacidadRowChangeEvent(CType(e.Row,dtIncapacidadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtIncapacidadRow(ByVal row As dtIncapacidadRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMominaDataTables = New dsMominaDataTables()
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
            attribute2.FixedValue = "dtIncapacidadDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtOtrosPagosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidNominaOtroPago As Global.System.Data.DataColumn
        
        Private columnidNominaMovimiento As Global.System.Data.DataColumn
        
        Private columnTipoOtroPago As Global.System.Data.DataColumn
        
        Private columnClaveOtroPago As Global.System.Data.DataColumn
        
        Private columnConceptoOtroPago As Global.System.Data.DataColumn
        
        Private columnImporteOtroPago As Global.System.Data.DataColumn
        
        Private columnSubsidioCausado As Global.System.Data.DataColumn
        
        Private columnSaldoAFavor As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnRemanenteSalFav As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtOtrosPagos"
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
        Public ReadOnly Property idNominaOtroPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaOtroPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idNominaMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoOtroPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOtroPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveOtroPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveOtroPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConceptoOtroPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConceptoOtroPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteOtroPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteOtroPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubsidioCausadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubsidioCausado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaldoAFavorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoAFavor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemanenteSalFavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemanenteSalFav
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtOtrosPagosRow
            Get
                Return CType(Me.Rows(index),dtOtrosPagosRow)
            End Get
        End Property
        
        Public Event dtOtrosPagosRowChanging As dtOtrosPagosRowChangeEventHandler
        
        Public Event dtOtrosPagosRowChanged As dtOtrosPagosRowChangeEventHandler
        
        Public Event dtOtrosPagosRowDeleting As dtOtrosPagosRowChangeEventHandler
        
        Public Event dtOtrosPagosRowDeleted As dtOtrosPagosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtOtrosPagosRow(ByVal row As dtOtrosPagosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtOtrosPagosRow(ByVal idNominaMovimiento As Integer, ByVal TipoOtroPago As String, ByVal ClaveOtroPago As String, ByVal ConceptoOtroPago As String, ByVal ImporteOtroPago As Decimal, ByVal SubsidioCausado As Decimal, ByVal SaldoAFavor As Decimal, ByVal Anno As Integer, ByVal RemanenteSalFav As Decimal) As dtOtrosPagosRow
            Dim rowdtOtrosPagosRow As dtOtrosPagosRow = CType(Me.NewRow,dtOtrosPagosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idNominaMovimiento, TipoOtroPago, ClaveOtroPago, ConceptoOtroPago, ImporteOtroPago, SubsidioCausado, SaldoAFavor, Anno, RemanenteSalFav}
            rowdtOtrosPagosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtOtrosPagosRow)
            Return rowdtOtrosPagosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidNominaOtroPago(ByVal idNominaOtroPago As Integer) As dtOtrosPagosRow
            Return CType(Me.Rows.Find(New Object() {idNominaOtroPago}),dtOtrosPagosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtOtrosPagosDataTable = CType(MyBase.Clone,dtOtrosPagosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtOtrosPagosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidNominaOtroPago = MyBase.Columns("idNominaOtroPago")
            Me.columnidNominaMovimiento = MyBase.Columns("idNominaMovimiento")
            Me.columnTipoOtroPago = MyBase.Columns("TipoOtroPago")
            Me.columnClaveOtroPago = MyBase.Columns("ClaveOtroPago")
            Me.columnConceptoOtroPago = MyBase.Columns("ConceptoOtroPago")
            Me.columnImporteOtroPago = MyBase.Columns("ImporteOtroPago")
            Me.columnSubsidioCausado = MyBase.Columns("SubsidioCausado")
            Me.columnSaldoAFavor = MyBase.Columns("SaldoAFavor")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnRemanenteSalFav = MyBase.Columns("RemanenteSalFav")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidNominaOtroPago = New Global.System.Data.DataColumn("idNominaOtroPago", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaOtroPago)
            Me.columnidNominaMovimiento = New Global.System.Data.DataColumn("idNominaMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaMovimiento)
            Me.columnTipoOtroPago = New Global.System.Data.DataColumn("TipoOtroPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOtroPago)
            Me.columnClaveOtroPago = New Global.System.Data.DataColumn("ClaveOtroPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveOtroPago)
            Me.columnConceptoOtroPago = New Global.System.Data.DataColumn("ConceptoOtroPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoOtroPago)
            Me.columnImporteOtroPago = New Global.System.Data.DataColumn("ImporteOtroPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteOtroPago)
            Me.columnSubsidioCausado = New Global.System.Data.DataColumn("SubsidioCausado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubsidioCausado)
            Me.columnSaldoAFavor = New Global.System.Data.DataColumn("SaldoAFavor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoAFavor)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnRemanenteSalFav = New Global.System.Data.DataColumn("RemanenteSalFav", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemanenteSalFav)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidNominaOtroPago}, true))
            Me.columnidNominaOtroPago.AutoIncrement = true
            Me.columnidNominaOtroPago.AutoIncrementSeed = -1
            Me.columnidNominaOtroPago.AutoIncrementStep = -1
            Me.columnidNominaOtroPago.AllowDBNull = false
            Me.columnidNominaOtroPago.ReadOnly = true
            Me.columnidNominaOtroPago.Unique = true
            Me.columnidNominaMovimiento.AllowDBNull = false
            Me.columnTipoOtroPago.AllowDBNull = false
            Me.columnTipoOtroPago.MaxLength = 3
            Me.columnClaveOtroPago.AllowDBNull = false
            Me.columnClaveOtroPago.MaxLength = 15
            Me.columnConceptoOtroPago.AllowDBNull = false
            Me.columnConceptoOtroPago.MaxLength = 100
            Me.columnImporteOtroPago.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtOtrosPagosRow() As dtOtrosPagosRow
            Return CType(Me.NewRow,dtOtrosPagosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtOtrosPagosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtOtrosPagosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtOtrosPagosRowChangedEvent) Is Nothing) Then
                RaiseEvent dtOtrosPagosRowChanged(Me, New dtOtrosPagosRowChangeEvent(CType(e.Row,dtOtrosPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtOtrosPagosRowChangingEvent) Is Nothing) Then
                RaiseEvent dtOtrosPagosRowChanging(Me, New dtOtrosPagosRowChangeEvent(CType(e.Row,dtOtrosPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtOtrosPagosRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtOtrosPagosRowDeleted(Me, New dtOtrosPagosRowChangeEvent(CType(e.Row,dtOtrosPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtOtrosPagosRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtOtrosPagosRowDeleting(Me, New dtOtrosPagosRowChangeEvent(CType(e.Row,dtOtrosPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtOtrosPagosRow(ByVal row As dtOtrosPagosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMominaDataTables = New dsMominaDataTables()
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
            attribute2.FixedValue = "dtOtrosPagosDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtPercepcionesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidNominaPercepcion As Global.System.Data.DataColumn
        
        Private columnidNominaMovimiento As Global.System.Data.DataColumn
        
        Private columnTipoPercepcion As Global.System.Data.DataColumn
        
        Private columnClavePercepcion As Global.System.Data.DataColumn
        
        Private columnConceptoPercepcion As Global.System.Data.DataColumn
        
        Private columnImporteGravadoPercepcion As Global.System.Data.DataColumn
        
        Private columnImporteExentoPercepcion As Global.System.Data.DataColumn
        
        Private columnObservacionesPercepcion As Global.System.Data.DataColumn
        
        Private columnValorMercado As Global.System.Data.DataColumn
        
        Private columnPrecioAlOtorgarse As Global.System.Data.DataColumn
        
        Private columnTotalPagado As Global.System.Data.DataColumn
        
        Private columnNumAnosServicio As Global.System.Data.DataColumn
        
        Private columnUltimoSueldoMensOrd As Global.System.Data.DataColumn
        
        Private columnIngresoAcumulable As Global.System.Data.DataColumn
        
        Private columnIngresoNoAcumulable As Global.System.Data.DataColumn
        
        Private columnMontoDiario As Global.System.Data.DataColumn
        
        Private columnTotalUnaExhibicion As Global.System.Data.DataColumn
        
        Private columnTotalParcialidad As Global.System.Data.DataColumn
        
        Private columnIngresoAcumulablePension As Global.System.Data.DataColumn
        
        Private columnIngresoNoAcumulablePension As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtPercepciones"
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
        Public ReadOnly Property idNominaPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idNominaMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClavePercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClavePercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConceptoPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConceptoPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteGravadoPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteGravadoPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteExentoPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteExentoPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesPercepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesPercepcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValorMercadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorMercado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioAlOtorgarseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioAlOtorgarse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalPagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPagado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumAnosServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumAnosServicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UltimoSueldoMensOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimoSueldoMensOrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngresoAcumulableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngresoAcumulable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngresoNoAcumulableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngresoNoAcumulable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoDiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoDiario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalUnaExhibicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalUnaExhibicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalParcialidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalParcialidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngresoAcumulablePensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngresoAcumulablePension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngresoNoAcumulablePensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngresoNoAcumulablePension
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtPercepcionesRow
            Get
                Return CType(Me.Rows(index),dtPercepcionesRow)
            End Get
        End Property
        
        Public Event dtPercepcionesRowChanging As dtPercepcionesRowChangeEventHandler
        
        Public Event dtPercepcionesRowChanged As dtPercepcionesRowChangeEventHandler
        
        Public Event dtPercepcionesRowDeleting As dtPercepcionesRowChangeEventHandler
        
        Public Event dtPercepcionesRowDeleted As dtPercepcionesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtPercepcionesRow(ByVal row As dtPercepcionesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtPercepcionesRow(ByVal idNominaMovimiento As Integer, ByVal TipoPercepcion As String, ByVal ClavePercepcion As String, ByVal ConceptoPercepcion As String, ByVal ImporteGravadoPercepcion As Decimal, ByVal ImporteExentoPercepcion As Decimal, ByVal ObservacionesPercepcion As String, ByVal ValorMercado As Decimal, ByVal PrecioAlOtorgarse As Decimal, ByVal TotalPagado As Decimal, ByVal NumAnosServicio As Decimal, ByVal UltimoSueldoMensOrd As Decimal, ByVal IngresoAcumulable As Decimal, ByVal IngresoNoAcumulable As Decimal, ByVal MontoDiario As Decimal, ByVal TotalUnaExhibicion As Decimal, ByVal TotalParcialidad As Decimal, ByVal IngresoAcumulablePension As Decimal, ByVal IngresoNoAcumulablePension As Decimal) As dtPercepcionesRow
            Dim rowdtPercepcionesRow As dtPercepcionesRow = CType(Me.NewRow,dtPercepcionesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idNominaMovimiento, TipoPercepcion, ClavePercepcion, ConceptoPercepcion, ImporteGravadoPercepcion, ImporteExentoPercepcion, ObservacionesPercepcion, ValorMercado, PrecioAlOtorgarse, TotalPagado, NumAnosServicio, UltimoSueldoMensOrd, IngresoAcumulable, IngresoNoAcumulable, MontoDiario, TotalUnaExhibicion, TotalParcialidad, IngresoAcumulablePension, IngresoNoAcumulablePension}
            rowdtPercepcionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtPercepcionesRow)
            Return rowdtPercepcionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidNominaPercepcion(ByVal idNominaPercepcion As Integer) As dtPercepcionesRow
            Return CType(Me.Rows.Find(New Object() {idNominaPercepcion}),dtPercepcionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtPercepcionesDataTable = CType(MyBase.Clone,dtPercepcionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtPercepcionesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidNominaPercepcion = MyBase.Columns("idNominaPercepcion")
            Me.columnidNominaMovimiento = MyBase.Columns("idNominaMovimiento")
            Me.columnTipoPercepcion = MyBase.Columns("TipoPercepcion")
            Me.columnClavePercepcion = MyBase.Columns("ClavePercepcion")
            Me.columnConceptoPercepcion = MyBase.Columns("ConceptoPercepcion")
            Me.columnImporteGravadoPercepcion = MyBase.Columns("ImporteGravadoPercepcion")
            Me.columnImporteExentoPercepcion = MyBase.Columns("ImporteExentoPercepcion")
            Me.columnObservacionesPercepcion = MyBase.Columns("ObservacionesPercepcion")
            Me.columnValorMercado = MyBase.Columns("ValorMercado")
            Me.columnPrecioAlOtorgarse = MyBase.Columns("PrecioAlOtorgarse")
            Me.columnTotalPagado = MyBase.Columns("TotalPagado")
            Me.columnNumAnosServicio = MyBase.Columns("NumAnosServicio")
            Me.columnUltimoSueldoMensOrd = MyBase.Columns("UltimoSueldoMensOrd")
            Me.columnIngresoAcumulable = MyBase.Columns("IngresoAcumulable")
            Me.columnIngresoNoAcumulable = MyBase.Columns("IngresoNoAcumulable")
            Me.columnMontoDiario = MyBase.Columns("MontoDiario")
            Me.columnTotalUnaExhibicion = MyBase.Columns("TotalUnaExhibicion")
            Me.columnTotalParcialidad = MyBase.Columns("TotalParcialidad")
            Me.columnIngresoAcumulablePension = MyBase.Columns("IngresoAcumulablePension")
            Me.columnIngresoNoAcumulablePension = MyBase.Columns("IngresoNoAcumulablePension")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidNominaPercepcion = New Global.System.Data.DataColumn("idNominaPercepcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaPercepcion)
            Me.columnidNominaMovimiento = New Global.System.Data.DataColumn("idNominaMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaMovimiento)
            Me.columnTipoPercepcion = New Global.System.Data.DataColumn("TipoPercepcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPercepcion)
            Me.columnClavePercepcion = New Global.System.Data.DataColumn("ClavePercepcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClavePercepcion)
            Me.columnConceptoPercepcion = New Global.System.Data.DataColumn("ConceptoPercepcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoPercepcion)
            Me.columnImporteGravadoPercepcion = New Global.System.Data.DataColumn("ImporteGravadoPercepcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteGravadoPercepcion)
            Me.columnImporteExentoPercepcion = New Global.System.Data.DataColumn("ImporteExentoPercepcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteExentoPercepcion)
            Me.columnObservacionesPercepcion = New Global.System.Data.DataColumn("ObservacionesPercepcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacionesPercepcion)
            Me.columnValorMercado = New Global.System.Data.DataColumn("ValorMercado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorMercado)
            Me.columnPrecioAlOtorgarse = New Global.System.Data.DataColumn("PrecioAlOtorgarse", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioAlOtorgarse)
            Me.columnTotalPagado = New Global.System.Data.DataColumn("TotalPagado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPagado)
            Me.columnNumAnosServicio = New Global.System.Data.DataColumn("NumAnosServicio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumAnosServicio)
            Me.columnUltimoSueldoMensOrd = New Global.System.Data.DataColumn("UltimoSueldoMensOrd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimoSueldoMensOrd)
            Me.columnIngresoAcumulable = New Global.System.Data.DataColumn("IngresoAcumulable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngresoAcumulable)
            Me.columnIngresoNoAcumulable = New Global.System.Data.DataColumn("IngresoNoAcumulable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngresoNoAcumulable)
            Me.columnMontoDiario = New Global.System.Data.DataColumn("MontoDiario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoDiario)
            Me.columnTotalUnaExhibicion = New Global.System.Data.DataColumn("TotalUnaExhibicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnaExhibicion)
            Me.columnTotalParcialidad = New Global.System.Data.DataColumn("TotalParcialidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalParcialidad)
            Me.columnIngresoAcumulablePension = New Global.System.Data.DataColumn("IngresoAcumulablePension", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngresoAcumulablePension)
            Me.columnIngresoNoAcumulablePension = New Global.System.Data.DataColumn("IngresoNoAcumulablePension", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngresoNoAcumulablePension)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidNominaPercepcion}, true))
            Me.columnidNominaPercepcion.AutoIncrement = true
            Me.columnidNominaPercepcion.AutoIncrementSeed = -1
            Me.columnidNominaPercepcion.AutoIncrementStep = -1
            Me.columnidNominaPercepcion.AllowDBNull = false
            Me.columnidNominaPercepcion.ReadOnly = true
            Me.columnidNominaPercepcion.Unique = true
            Me.columnidNominaMovimiento.AllowDBNull = false
            Me.columnTipoPercepcion.AllowDBNull = false
            Me.columnTipoPercepcion.MaxLength = 3
            Me.columnClavePercepcion.AllowDBNull = false
            Me.columnClavePercepcion.MaxLength = 15
            Me.columnConceptoPercepcion.AllowDBNull = false
            Me.columnConceptoPercepcion.MaxLength = 500
            Me.columnImporteGravadoPercepcion.AllowDBNull = false
            Me.columnImporteExentoPercepcion.AllowDBNull = false
            Me.columnObservacionesPercepcion.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtPercepcionesRow() As dtPercepcionesRow
            Return CType(Me.NewRow,dtPercepcionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtPercepcionesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtPercepcionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtPercepcionesRowChangedEvent) Is Nothing) Then
                RaiseEvent dtPercepcionesRowChanged(Me, New dtPercepcionesRowChangeEvent(CType(e.Row,dtPercepcionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtPercepcionesRowChangingEvent) Is Nothing) Then
                RaiseEvent dtPercepcionesRowChanging(Me, New dtPercepcionesRowChangeEvent(CType(e.Row,dtPercepcionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtPercepcionesRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtPercepcionesRowDeleted(Me, New dtPercepcionesRowChangeEvent(CType(e.Row,dtPercepcionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtPercepcionesRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtPercepcionesRowDeleting(Me, New dtPercepcionesRowChangeEvent(CType(e.Row,dtPercepcionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtPercepcionesRow(ByVal row As dtPercepcionesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMominaDataTables = New dsMominaDataTables()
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
            attribute2.FixedValue = "dtPercepcionesDataTable"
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
    Partial Public Class dtDeduccionesRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtDeducciones As dtDeduccionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtDeducciones = CType(Me.Table,dtDeduccionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaDeduccion() As Integer
            Get
                Return CType(Me(Me.tabledtDeducciones.idNominaDeduccionColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDeducciones.idNominaDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaMovimiento() As Integer
            Get
                Return CType(Me(Me.tabledtDeducciones.idNominaMovimientoColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDeducciones.idNominaMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDeduccion() As String
            Get
                Return CType(Me(Me.tabledtDeducciones.TipoDeduccionColumn),String)
            End Get
            Set
                Me(Me.tabledtDeducciones.TipoDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveDeduccion() As String
            Get
                Return CType(Me(Me.tabledtDeducciones.ClaveDeduccionColumn),String)
            End Get
            Set
                Me(Me.tabledtDeducciones.ClaveDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoDeduccion() As String
            Get
                Return CType(Me(Me.tabledtDeducciones.ConceptoDeduccionColumn),String)
            End Get
            Set
                Me(Me.tabledtDeducciones.ConceptoDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteGravadoDeduccion() As Decimal
            Get
                Return CType(Me(Me.tabledtDeducciones.ImporteGravadoDeduccionColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtDeducciones.ImporteGravadoDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteExentoDeduccion() As Decimal
            Get
                Return CType(Me(Me.tabledtDeducciones.ImporteExentoDeduccionColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtDeducciones.ImporteExentoDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesDeduccion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDeducciones.ObservacionesDeduccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesDeduccion' de la tabla 'dtDeducciones' es " &
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDeducciones.ObservacionesDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesDeduccionNull() As Boolean
            Return Me.IsNull(Me.tabledtDeducciones.ObservacionesDeduccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesDeduccionNull()
            Me(Me.tabledtDeducciones.ObservacionesDeduccionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtHorasExtrasRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtHorasExtras As dtHorasExtrasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtHorasExtras = CType(Me.Table,dtHorasExtrasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaHoraExtra() As Integer
            Get
                Return CType(Me(Me.tabledtHorasExtras.idNominaHoraExtraColumn),Integer)
            End Get
            Set
                Me(Me.tabledtHorasExtras.idNominaHoraExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaMovimiento() As Integer
            Get
                Return CType(Me(Me.tabledtHorasExtras.idNominaMovimientoColumn),Integer)
            End Get
            Set
                Me(Me.tabledtHorasExtras.idNominaMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dias() As Integer
            Get
                Return CType(Me(Me.tabledtHorasExtras.DiasColumn),Integer)
            End Get
            Set
                Me(Me.tabledtHorasExtras.DiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoHoras() As String
            Get
                Return CType(Me(Me.tabledtHorasExtras.TipoHorasColumn),String)
            End Get
            Set
                Me(Me.tabledtHorasExtras.TipoHorasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HorasExtra() As Integer
            Get
                Return CType(Me(Me.tabledtHorasExtras.HorasExtraColumn),Integer)
            End Get
            Set
                Me(Me.tabledtHorasExtras.HorasExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImportePagadoHorasExtra() As Decimal
            Get
                Return CType(Me(Me.tabledtHorasExtras.ImportePagadoHorasExtraColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtHorasExtras.ImportePagadoHorasExtraColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtIncapacidadRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtIncapacidad As dtIncapacidadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtIncapacidad = CType(Me.Table,dtIncapacidadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaIncapacidad() As Integer
            Get
                Return CType(Me(Me.tabledtIncapacidad.idNominaIncapacidadColumn),Integer)
            End Get
            Set
                Me(Me.tabledtIncapacidad.idNominaIncapacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaMovimiento() As Integer
            Get
                Return CType(Me(Me.tabledtIncapacidad.idNominaMovimientoColumn),Integer)
            End Get
            Set
                Me(Me.tabledtIncapacidad.idNominaMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasIncapacidad() As Decimal
            Get
                Return CType(Me(Me.tabledtIncapacidad.DiasIncapacidadColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtIncapacidad.DiasIncapacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoIncapacidad() As String
            Get
                Return CType(Me(Me.tabledtIncapacidad.TipoIncapacidadColumn),String)
            End Get
            Set
                Me(Me.tabledtIncapacidad.TipoIncapacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoIncapacidad() As String
            Get
                Return CType(Me(Me.tabledtIncapacidad.ConceptoIncapacidadColumn),String)
            End Get
            Set
                Me(Me.tabledtIncapacidad.ConceptoIncapacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescuentoIncapacidad() As Decimal
            Get
                Return CType(Me(Me.tabledtIncapacidad.DescuentoIncapacidadColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtIncapacidad.DescuentoIncapacidadColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtOtrosPagosRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtOtrosPagos As dtOtrosPagosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtOtrosPagos = CType(Me.Table,dtOtrosPagosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaOtroPago() As Integer
            Get
                Return CType(Me(Me.tabledtOtrosPagos.idNominaOtroPagoColumn),Integer)
            End Get
            Set
                Me(Me.tabledtOtrosPagos.idNominaOtroPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaMovimiento() As Integer
            Get
                Return CType(Me(Me.tabledtOtrosPagos.idNominaMovimientoColumn),Integer)
            End Get
            Set
                Me(Me.tabledtOtrosPagos.idNominaMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoOtroPago() As String
            Get
                Return CType(Me(Me.tabledtOtrosPagos.TipoOtroPagoColumn),String)
            End Get
            Set
                Me(Me.tabledtOtrosPagos.TipoOtroPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveOtroPago() As String
            Get
                Return CType(Me(Me.tabledtOtrosPagos.ClaveOtroPagoColumn),String)
            End Get
            Set
                Me(Me.tabledtOtrosPagos.ClaveOtroPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoOtroPago() As String
            Get
                Return CType(Me(Me.tabledtOtrosPagos.ConceptoOtroPagoColumn),String)
            End Get
            Set
                Me(Me.tabledtOtrosPagos.ConceptoOtroPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteOtroPago() As Decimal
            Get
                Return CType(Me(Me.tabledtOtrosPagos.ImporteOtroPagoColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtOtrosPagos.ImporteOtroPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubsidioCausado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtOtrosPagos.SubsidioCausadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubsidioCausado' de la tabla 'dtOtrosPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOtrosPagos.SubsidioCausadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaldoAFavor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtOtrosPagos.SaldoAFavorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SaldoAFavor' de la tabla 'dtOtrosPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOtrosPagos.SaldoAFavorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtOtrosPagos.AnnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Anno' de la tabla 'dtOtrosPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOtrosPagos.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemanenteSalFav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtOtrosPagos.RemanenteSalFavColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RemanenteSalFav' de la tabla 'dtOtrosPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOtrosPagos.RemanenteSalFavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubsidioCausadoNull() As Boolean
            Return Me.IsNull(Me.tabledtOtrosPagos.SubsidioCausadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubsidioCausadoNull()
            Me(Me.tabledtOtrosPagos.SubsidioCausadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoAFavorNull() As Boolean
            Return Me.IsNull(Me.tabledtOtrosPagos.SaldoAFavorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoAFavorNull()
            Me(Me.tabledtOtrosPagos.SaldoAFavorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnnoNull() As Boolean
            Return Me.IsNull(Me.tabledtOtrosPagos.AnnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnnoNull()
            Me(Me.tabledtOtrosPagos.AnnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemanenteSalFavNull() As Boolean
            Return Me.IsNull(Me.tabledtOtrosPagos.RemanenteSalFavColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemanenteSalFavNull()
            Me(Me.tabledtOtrosPagos.RemanenteSalFavColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtPercepcionesRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtPercepciones As dtPercepcionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtPercepciones = CType(Me.Table,dtPercepcionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaPercepcion() As Integer
            Get
                Return CType(Me(Me.tabledtPercepciones.idNominaPercepcionColumn),Integer)
            End Get
            Set
                Me(Me.tabledtPercepciones.idNominaPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaMovimiento() As Integer
            Get
                Return CType(Me(Me.tabledtPercepciones.idNominaMovimientoColumn),Integer)
            End Get
            Set
                Me(Me.tabledtPercepciones.idNominaMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoPercepcion() As String
            Get
                Return CType(Me(Me.tabledtPercepciones.TipoPercepcionColumn),String)
            End Get
            Set
                Me(Me.tabledtPercepciones.TipoPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClavePercepcion() As String
            Get
                Return CType(Me(Me.tabledtPercepciones.ClavePercepcionColumn),String)
            End Get
            Set
                Me(Me.tabledtPercepciones.ClavePercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoPercepcion() As String
            Get
                Return CType(Me(Me.tabledtPercepciones.ConceptoPercepcionColumn),String)
            End Get
            Set
                Me(Me.tabledtPercepciones.ConceptoPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteGravadoPercepcion() As Decimal
            Get
                Return CType(Me(Me.tabledtPercepciones.ImporteGravadoPercepcionColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtPercepciones.ImporteGravadoPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteExentoPercepcion() As Decimal
            Get
                Return CType(Me(Me.tabledtPercepciones.ImporteExentoPercepcionColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtPercepciones.ImporteExentoPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesPercepcion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.ObservacionesPercepcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesPercepcion' de la tabla 'dtPercepciones' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.ObservacionesPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValorMercado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.ValorMercadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ValorMercado' de la tabla 'dtPercepciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.ValorMercadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioAlOtorgarse() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.PrecioAlOtorgarseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioAlOtorgarse' de la tabla 'dtPercepciones' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.PrecioAlOtorgarseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalPagado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.TotalPagadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalPagado' de la tabla 'dtPercepciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.TotalPagadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumAnosServicio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.NumAnosServicioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumAnosServicio' de la tabla 'dtPercepciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.NumAnosServicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UltimoSueldoMensOrd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.UltimoSueldoMensOrdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UltimoSueldoMensOrd' de la tabla 'dtPercepciones' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.UltimoSueldoMensOrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngresoAcumulable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.IngresoAcumulableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IngresoAcumulable' de la tabla 'dtPercepciones' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.IngresoAcumulableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngresoNoAcumulable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.IngresoNoAcumulableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IngresoNoAcumulable' de la tabla 'dtPercepciones' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.IngresoNoAcumulableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoDiario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.MontoDiarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontoDiario' de la tabla 'dtPercepciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.MontoDiarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalUnaExhibicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.TotalUnaExhibicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalUnaExhibicion' de la tabla 'dtPercepciones' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.TotalUnaExhibicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalParcialidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.TotalParcialidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalParcialidad' de la tabla 'dtPercepciones' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.TotalParcialidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngresoAcumulablePension() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.IngresoAcumulablePensionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IngresoAcumulablePension' de la tabla 'dtPercepciones' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.IngresoAcumulablePensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngresoNoAcumulablePension() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPercepciones.IngresoNoAcumulablePensionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IngresoNoAcumulablePension' de la tabla 'dtPercepciones"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPercepciones.IngresoNoAcumulablePensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesPercepcionNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.ObservacionesPercepcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesPercepcionNull()
            Me(Me.tabledtPercepciones.ObservacionesPercepcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorMercadoNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.ValorMercadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorMercadoNull()
            Me(Me.tabledtPercepciones.ValorMercadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioAlOtorgarseNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.PrecioAlOtorgarseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioAlOtorgarseNull()
            Me(Me.tabledtPercepciones.PrecioAlOtorgarseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalPagadoNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.TotalPagadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalPagadoNull()
            Me(Me.tabledtPercepciones.TotalPagadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumAnosServicioNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.NumAnosServicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumAnosServicioNull()
            Me(Me.tabledtPercepciones.NumAnosServicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUltimoSueldoMensOrdNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.UltimoSueldoMensOrdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUltimoSueldoMensOrdNull()
            Me(Me.tabledtPercepciones.UltimoSueldoMensOrdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngresoAcumulableNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.IngresoAcumulableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngresoAcumulableNull()
            Me(Me.tabledtPercepciones.IngresoAcumulableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngresoNoAcumulableNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.IngresoNoAcumulableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngresoNoAcumulableNull()
            Me(Me.tabledtPercepciones.IngresoNoAcumulableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontoDiarioNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.MontoDiarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontoDiarioNull()
            Me(Me.tabledtPercepciones.MontoDiarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalUnaExhibicionNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.TotalUnaExhibicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalUnaExhibicionNull()
            Me(Me.tabledtPercepciones.TotalUnaExhibicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalParcialidadNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.TotalParcialidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalParcialidadNull()
            Me(Me.tabledtPercepciones.TotalParcialidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngresoAcumulablePensionNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.IngresoAcumulablePensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngresoAcumulablePensionNull()
            Me(Me.tabledtPercepciones.IngresoAcumulablePensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngresoNoAcumulablePensionNull() As Boolean
            Return Me.IsNull(Me.tabledtPercepciones.IngresoNoAcumulablePensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngresoNoAcumulablePensionNull()
            Me(Me.tabledtPercepciones.IngresoNoAcumulablePensionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtDeduccionesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtDeduccionesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtDeduccionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtDeduccionesRow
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
    Public Class dtHorasExtrasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtHorasExtrasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtHorasExtrasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtHorasExtrasRow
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
    Public Class dtIncapacidadRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtIncapacidadRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtIncapacidadRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtIncapacidadRow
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
    Public Class dtOtrosPagosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtOtrosPagosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtOtrosPagosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtOtrosPagosRow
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
    Public Class dtPercepcionesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtPercepcionesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtPercepcionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtPercepcionesRow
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
