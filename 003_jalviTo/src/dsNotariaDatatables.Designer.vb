Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsNotariaDatatables"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsNotariaDatatables
    Inherits Global.System.Data.DataSet
    
    Private tabledtDatosAdquiriente As dtDatosAdquirienteDataTable
    
    Private tabledtDatosEnajenante As dtDatosEnajenanteDataTable
    
    Private tabledtDatosOperacion As dtDatosOperacionDataTable
    
    Private tabledtDescInmueble As dtDescInmuebleDataTable
    
    Private tabledtDatosProvision As dtDatosProvisionDataTable
    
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
            If (Not (ds.Tables("dtDatosAdquiriente")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatosAdquirienteDataTable(ds.Tables("dtDatosAdquiriente")))
            End If
            If (Not (ds.Tables("dtDatosEnajenante")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatosEnajenanteDataTable(ds.Tables("dtDatosEnajenante")))
            End If
            If (Not (ds.Tables("dtDatosOperacion")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatosOperacionDataTable(ds.Tables("dtDatosOperacion")))
            End If
            If (Not (ds.Tables("dtDescInmueble")) Is Nothing) Then
                MyBase.Tables.Add(New dtDescInmuebleDataTable(ds.Tables("dtDescInmueble")))
            End If
            If (Not (ds.Tables("dtDatosProvision")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatosProvisionDataTable(ds.Tables("dtDatosProvision")))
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
    Public ReadOnly Property dtDatosAdquiriente() As dtDatosAdquirienteDataTable
        Get
            Return Me.tabledtDatosAdquiriente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDatosEnajenante() As dtDatosEnajenanteDataTable
        Get
            Return Me.tabledtDatosEnajenante
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDatosOperacion() As dtDatosOperacionDataTable
        Get
            Return Me.tabledtDatosOperacion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDescInmueble() As dtDescInmuebleDataTable
        Get
            Return Me.tabledtDescInmueble
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDatosProvision() As dtDatosProvisionDataTable
        Get
            Return Me.tabledtDatosProvision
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
        Dim cln As dsNotariaDatatables = CType(MyBase.Clone,dsNotariaDatatables)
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
            If (Not (ds.Tables("dtDatosAdquiriente")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatosAdquirienteDataTable(ds.Tables("dtDatosAdquiriente")))
            End If
            If (Not (ds.Tables("dtDatosEnajenante")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatosEnajenanteDataTable(ds.Tables("dtDatosEnajenante")))
            End If
            If (Not (ds.Tables("dtDatosOperacion")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatosOperacionDataTable(ds.Tables("dtDatosOperacion")))
            End If
            If (Not (ds.Tables("dtDescInmueble")) Is Nothing) Then
                MyBase.Tables.Add(New dtDescInmuebleDataTable(ds.Tables("dtDescInmueble")))
            End If
            If (Not (ds.Tables("dtDatosProvision")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatosProvisionDataTable(ds.Tables("dtDatosProvision")))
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
        Me.tabledtDatosAdquiriente = CType(MyBase.Tables("dtDatosAdquiriente"),dtDatosAdquirienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDatosAdquiriente) Is Nothing) Then
                Me.tabledtDatosAdquiriente.InitVars
            End If
        End If
        Me.tabledtDatosEnajenante = CType(MyBase.Tables("dtDatosEnajenante"),dtDatosEnajenanteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDatosEnajenante) Is Nothing) Then
                Me.tabledtDatosEnajenante.InitVars
            End If
        End If
        Me.tabledtDatosOperacion = CType(MyBase.Tables("dtDatosOperacion"),dtDatosOperacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDatosOperacion) Is Nothing) Then
                Me.tabledtDatosOperacion.InitVars
            End If
        End If
        Me.tabledtDescInmueble = CType(MyBase.Tables("dtDescInmueble"),dtDescInmuebleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDescInmueble) Is Nothing) Then
                Me.tabledtDescInmueble.InitVars
            End If
        End If
        Me.tabledtDatosProvision = CType(MyBase.Tables("dtDatosProvision"),dtDatosProvisionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDatosProvision) Is Nothing) Then
                Me.tabledtDatosProvision.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsNotariaDatatables"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsNotariaDatatables.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtDatosAdquiriente = New dtDatosAdquirienteDataTable()
        MyBase.Tables.Add(Me.tabledtDatosAdquiriente)
        Me.tabledtDatosEnajenante = New dtDatosEnajenanteDataTable()
        MyBase.Tables.Add(Me.tabledtDatosEnajenante)
        Me.tabledtDatosOperacion = New dtDatosOperacionDataTable()
        MyBase.Tables.Add(Me.tabledtDatosOperacion)
        Me.tabledtDescInmueble = New dtDescInmuebleDataTable()
        MyBase.Tables.Add(Me.tabledtDescInmueble)
        Me.tabledtDatosProvision = New dtDatosProvisionDataTable()
        MyBase.Tables.Add(Me.tabledtDatosProvision)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtDatosAdquiriente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtDatosEnajenante() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtDatosOperacion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtDescInmueble() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtDatosProvision() As Boolean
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
        Dim ds As dsNotariaDatatables = New dsNotariaDatatables()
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
    
    Public Delegate Sub dtDatosAdquirienteRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDatosAdquirienteRowChangeEvent)
    
    Public Delegate Sub dtDatosEnajenanteRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDatosEnajenanteRowChangeEvent)
    
    Public Delegate Sub dtDatosOperacionRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDatosOperacionRowChangeEvent)
    
    Public Delegate Sub dtDescInmuebleRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDescInmuebleRowChangeEvent)
    
    Public Delegate Sub dtDatosProvisionRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDatosProvisionRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtDatosAdquirienteDataTable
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
            Me.TableName = "dtDatosAdquiriente"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtDatosAdquirienteRow
            Get
                Return CType(Me.Rows(index),dtDatosAdquirienteRow)
            End Get
        End Property
        
        Public Event dtDatosAdquirienteRowChanging As dtDatosAdquirienteRowChangeEventHandler
        
        Public Event dtDatosAdquirienteRowChanged As dtDatosAdquirienteRowChangeEventHandler
        
        Public Event dtDatosAdquirienteRowDeleting As dtDatosAdquirienteRowChangeEventHandler
        
        Public Event dtDatosAdquirienteRowDeleted As dtDatosAdquirienteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtDatosAdquirienteRow(ByVal row As dtDatosAdquirienteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtDatosAdquirienteRow(ByVal idFactura As Integer, ByVal NombreAdquiriente As String, ByVal ApellidoPaternoAdquiriente As String, ByVal ApellidoMaternoAdquiriente As String, ByVal RFCAdquiriente As String, ByVal CURPAdquiriente As String, ByVal PorcentajeAdquiriente As Decimal) As dtDatosAdquirienteRow
            Dim rowdtDatosAdquirienteRow As dtDatosAdquirienteRow = CType(Me.NewRow,dtDatosAdquirienteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, NombreAdquiriente, ApellidoPaternoAdquiriente, ApellidoMaternoAdquiriente, RFCAdquiriente, CURPAdquiriente, PorcentajeAdquiriente}
            rowdtDatosAdquirienteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtDatosAdquirienteRow)
            Return rowdtDatosAdquirienteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidDatosAdquiriente(ByVal idDatosAdquiriente As Integer) As dtDatosAdquirienteRow
            Return CType(Me.Rows.Find(New Object() {idDatosAdquiriente}),dtDatosAdquirienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtDatosAdquirienteDataTable = CType(MyBase.Clone,dtDatosAdquirienteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtDatosAdquirienteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidDatosAdquiriente = MyBase.Columns("idDatosAdquiriente")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnNombreAdquiriente = MyBase.Columns("NombreAdquiriente")
            Me.columnApellidoPaternoAdquiriente = MyBase.Columns("ApellidoPaternoAdquiriente")
            Me.columnApellidoMaternoAdquiriente = MyBase.Columns("ApellidoMaternoAdquiriente")
            Me.columnRFCAdquiriente = MyBase.Columns("RFCAdquiriente")
            Me.columnCURPAdquiriente = MyBase.Columns("CURPAdquiriente")
            Me.columnPorcentajeAdquiriente = MyBase.Columns("PorcentajeAdquiriente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidDatosAdquiriente = New Global.System.Data.DataColumn("idDatosAdquiriente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDatosAdquiriente)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnNombreAdquiriente = New Global.System.Data.DataColumn("NombreAdquiriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreAdquiriente)
            Me.columnApellidoPaternoAdquiriente = New Global.System.Data.DataColumn("ApellidoPaternoAdquiriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoPaternoAdquiriente)
            Me.columnApellidoMaternoAdquiriente = New Global.System.Data.DataColumn("ApellidoMaternoAdquiriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoMaternoAdquiriente)
            Me.columnRFCAdquiriente = New Global.System.Data.DataColumn("RFCAdquiriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCAdquiriente)
            Me.columnCURPAdquiriente = New Global.System.Data.DataColumn("CURPAdquiriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURPAdquiriente)
            Me.columnPorcentajeAdquiriente = New Global.System.Data.DataColumn("PorcentajeAdquiriente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeAdquiriente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidDatosAdquiriente}, true))
            Me.columnidDatosAdquiriente.AutoIncrement = true
            Me.columnidDatosAdquiriente.AutoIncrementSeed = -1
            Me.columnidDatosAdquiriente.AutoIncrementStep = -1
            Me.columnidDatosAdquiriente.AllowDBNull = false
            Me.columnidDatosAdquiriente.ReadOnly = true
            Me.columnidDatosAdquiriente.Unique = true
            Me.columnidFactura.AllowDBNull = false
            Me.columnNombreAdquiriente.ReadOnly = true
            Me.columnNombreAdquiriente.MaxLength = 200
            Me.columnApellidoPaternoAdquiriente.ReadOnly = true
            Me.columnApellidoPaternoAdquiriente.MaxLength = 200
            Me.columnApellidoMaternoAdquiriente.ReadOnly = true
            Me.columnApellidoMaternoAdquiriente.MaxLength = 200
            Me.columnRFCAdquiriente.AllowDBNull = false
            Me.columnRFCAdquiriente.MaxLength = 13
            Me.columnCURPAdquiriente.ReadOnly = true
            Me.columnCURPAdquiriente.MaxLength = 18
            Me.columnPorcentajeAdquiriente.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtDatosAdquirienteRow() As dtDatosAdquirienteRow
            Return CType(Me.NewRow,dtDatosAdquirienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtDatosAdquirienteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtDatosAdquirienteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtDatosAdquirienteRowChangedEvent) Is Nothing) Then
                RaiseEvent dtDatosAdquirienteRowChanged(Me, New dtDatosAdquirienteRowChangeEvent(CType(e.Row,dtDatosAdquirienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtDatosAdquirienteRowChangingEvent) Is Nothing) Then
                RaiseEvent dtDatosAdquirienteRowChanging(Me, New dtDatosAdquirienteRowChangeEvent(CType(e.Row,dtDatosAdquirienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtDatosAdquirienteRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtDatosAdquirienteRowDeleted(Me, New dtDatosAdquirienteRowChangeEvent(CType(e.Row,dtDatosAdquirienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtDatosAdquirienteRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtDatosAdquirienteRowDeleting(Me, New dtDatosAdquirienteRowChangeEvent(CType(e.Row,dtDatosAdquirienteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtDatosAdquirienteRow(ByVal row As dtDatosAdquirienteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsNotariaDatatables = New dsNotariaDatatables()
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
            attribute2.FixedValue = "dtDatosAdquirienteDataTable"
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
    Partial Public Class dtDatosEnajenanteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidDatosEnajenante As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnNombreEnajenante As Global.System.Data.DataColumn
        
        Private columnApellidoPaternoEnajenante As Global.System.Data.DataColumn
        
        Private columnApellidoMaternoEnajenante As Global.System.Data.DataColumn
        
        Private columnRFCEnajenante As Global.System.Data.DataColumn
        
        Private columnCURPEnajenante As Global.System.Data.DataColumn
        
        Private columnPorcentajeEnajenante As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtDatosEnajenante"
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
        Public ReadOnly Property idDatosEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidDatosEnajenante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreEnajenante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApellidoPaternoEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoPaternoEnajenante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApellidoMaternoEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellidoMaternoEnajenante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCEnajenante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURPEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURPEnajenante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcentajeEnajenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeEnajenante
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtDatosEnajenanteRow
            Get
                Return CType(Me.Rows(index),dtDatosEnajenanteRow)
            End Get
        End Property
        
        Public Event dtDatosEnajenanteRowChanging As dtDatosEnajenanteRowChangeEventHandler
        
        Public Event dtDatosEnajenanteRowChanged As dtDatosEnajenanteRowChangeEventHandler
        
        Public Event dtDatosEnajenanteRowDeleting As dtDatosEnajenanteRowChangeEventHandler
        
        Public Event dtDatosEnajenanteRowDeleted As dtDatosEnajenanteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtDatosEnajenanteRow(ByVal row As dtDatosEnajenanteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtDatosEnajenanteRow(ByVal idFactura As Integer, ByVal NombreEnajenante As String, ByVal ApellidoPaternoEnajenante As String, ByVal ApellidoMaternoEnajenante As String, ByVal RFCEnajenante As String, ByVal CURPEnajenante As String, ByVal PorcentajeEnajenante As Decimal) As dtDatosEnajenanteRow
            Dim rowdtDatosEnajenanteRow As dtDatosEnajenanteRow = CType(Me.NewRow,dtDatosEnajenanteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, NombreEnajenante, ApellidoPaternoEnajenante, ApellidoMaternoEnajenante, RFCEnajenante, CURPEnajenante, PorcentajeEnajenante}
            rowdtDatosEnajenanteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtDatosEnajenanteRow)
            Return rowdtDatosEnajenanteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidDatosEnajenante(ByVal idDatosEnajenante As Integer) As dtDatosEnajenanteRow
            Return CType(Me.Rows.Find(New Object() {idDatosEnajenante}),dtDatosEnajenanteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtDatosEnajenanteDataTable = CType(MyBase.Clone,dtDatosEnajenanteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtDatosEnajenanteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidDatosEnajenante = MyBase.Columns("idDatosEnajenante")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnNombreEnajenante = MyBase.Columns("NombreEnajenante")
            Me.columnApellidoPaternoEnajenante = MyBase.Columns("ApellidoPaternoEnajenante")
            Me.columnApellidoMaternoEnajenante = MyBase.Columns("ApellidoMaternoEnajenante")
            Me.columnRFCEnajenante = MyBase.Columns("RFCEnajenante")
            Me.columnCURPEnajenante = MyBase.Columns("CURPEnajenante")
            Me.columnPorcentajeEnajenante = MyBase.Columns("PorcentajeEnajenante")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidDatosEnajenante = New Global.System.Data.DataColumn("idDatosEnajenante", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDatosEnajenante)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnNombreEnajenante = New Global.System.Data.DataColumn("NombreEnajenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreEnajenante)
            Me.columnApellidoPaternoEnajenante = New Global.System.Data.DataColumn("ApellidoPaternoEnajenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoPaternoEnajenante)
            Me.columnApellidoMaternoEnajenante = New Global.System.Data.DataColumn("ApellidoMaternoEnajenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoMaternoEnajenante)
            Me.columnRFCEnajenante = New Global.System.Data.DataColumn("RFCEnajenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCEnajenante)
            Me.columnCURPEnajenante = New Global.System.Data.DataColumn("CURPEnajenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURPEnajenante)
            Me.columnPorcentajeEnajenante = New Global.System.Data.DataColumn("PorcentajeEnajenante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentajeEnajenante)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidDatosEnajenante}, true))
            Me.columnidDatosEnajenante.AutoIncrement = true
            Me.columnidDatosEnajenante.AutoIncrementSeed = -1
            Me.columnidDatosEnajenante.AutoIncrementStep = -1
            Me.columnidDatosEnajenante.AllowDBNull = false
            Me.columnidDatosEnajenante.ReadOnly = true
            Me.columnidDatosEnajenante.Unique = true
            Me.columnidFactura.AllowDBNull = false
            Me.columnNombreEnajenante.ReadOnly = true
            Me.columnNombreEnajenante.MaxLength = 200
            Me.columnApellidoPaternoEnajenante.ReadOnly = true
            Me.columnApellidoPaternoEnajenante.MaxLength = 200
            Me.columnApellidoMaternoEnajenante.ReadOnly = true
            Me.columnApellidoMaternoEnajenante.MaxLength = 200
            Me.columnRFCEnajenante.AllowDBNull = false
            Me.columnRFCEnajenante.MaxLength = 13
            Me.columnCURPEnajenante.ReadOnly = true
            Me.columnCURPEnajenante.MaxLength = 18
            Me.columnPorcentajeEnajenante.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtDatosEnajenanteRow() As dtDatosEnajenanteRow
            Return CType(Me.NewRow,dtDatosEnajenanteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtDatosEnajenanteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtDatosEnajenanteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtDatosEnajenanteRowChangedEvent) Is Nothing) Then
                RaiseEvent dtDatosEnajenanteRowChanged(Me, New dtDatosEnajenanteRowChangeEvent(CType(e.Row,dtDatosEnajenanteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtDatosEnajenanteRowChangingEvent) Is Nothing) Then
                RaiseEvent dtDatosEnajenanteRowChanging(Me, New dtDatosEnajenanteRowChangeEvent(CType(e.Row,dtDatosEnajenanteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtDatosEnajenanteRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtDatosEnajenanteRowDeleted(Me, New dtDatosEnajenanteRowChangeEvent(CType(e.Row,dtDatosEnajenanteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtDatosEnajenanteRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtDatosEnajenanteRowDeleting(Me, New dtDatosEnajenanteRowChangeEvent(CType(e.Row,dtDatosEnajenanteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtDatosEnajenanteRow(ByVal row As dtDatosEnajenanteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsNotariaDatatables = New dsNotariaDatatables()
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
            attribute2.FixedValue = "dtDatosEnajenanteDataTable"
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
    Partial Public Class dtDatosOperacionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidDatosOperacion As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnNumInstrumentoNotarial As Global.System.Data.DataColumn
        
        Private columnFechaInstNotarial As Global.System.Data.DataColumn
        
        Private columnMontoOperacion As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtDatosOperacion"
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
        Public ReadOnly Property idDatosOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidDatosOperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumInstrumentoNotarialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumInstrumentoNotarial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaInstNotarialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInstNotarial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoOperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtDatosOperacionRow
            Get
                Return CType(Me.Rows(index),dtDatosOperacionRow)
            End Get
        End Property
        
        Public Event dtDatosOperacionRowChanging As dtDatosOperacionRowChangeEventHandler
        
        Public Event dtDatosOperacionRowChanged As dtDatosOperacionRowChangeEventHandler
        
        Public Event dtDatosOperacionRowDeleting As dtDatosOperacionRowChangeEventHandler
        
        Public Event dtDatosOperacionRowDeleted As dtDatosOperacionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtDatosOperacionRow(ByVal row As dtDatosOperacionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtDatosOperacionRow(ByVal idFactura As Integer, ByVal NumInstrumentoNotarial As Integer, ByVal FechaInstNotarial As Date, ByVal MontoOperacion As Decimal, ByVal SubTotal As Decimal, ByVal IVA As Decimal) As dtDatosOperacionRow
            Dim rowdtDatosOperacionRow As dtDatosOperacionRow = CType(Me.NewRow,dtDatosOperacionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, NumInstrumentoNotarial, FechaInstNotarial, MontoOperacion, SubTotal, IVA}
            rowdtDatosOperacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtDatosOperacionRow)
            Return rowdtDatosOperacionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidDatosOperacion(ByVal idDatosOperacion As Integer) As dtDatosOperacionRow
            Return CType(Me.Rows.Find(New Object() {idDatosOperacion}),dtDatosOperacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtDatosOperacionDataTable = CType(MyBase.Clone,dtDatosOperacionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtDatosOperacionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidDatosOperacion = MyBase.Columns("idDatosOperacion")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnNumInstrumentoNotarial = MyBase.Columns("NumInstrumentoNotarial")
            Me.columnFechaInstNotarial = MyBase.Columns("FechaInstNotarial")
            Me.columnMontoOperacion = MyBase.Columns("MontoOperacion")
            Me.columnSubTotal = MyBase.Columns("SubTotal")
            Me.columnIVA = MyBase.Columns("IVA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidDatosOperacion = New Global.System.Data.DataColumn("idDatosOperacion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDatosOperacion)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnNumInstrumentoNotarial = New Global.System.Data.DataColumn("NumInstrumentoNotarial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumInstrumentoNotarial)
            Me.columnFechaInstNotarial = New Global.System.Data.DataColumn("FechaInstNotarial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInstNotarial)
            Me.columnMontoOperacion = New Global.System.Data.DataColumn("MontoOperacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoOperacion)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidDatosOperacion}, true))
            Me.columnidDatosOperacion.AutoIncrement = true
            Me.columnidDatosOperacion.AutoIncrementSeed = -1
            Me.columnidDatosOperacion.AutoIncrementStep = -1
            Me.columnidDatosOperacion.AllowDBNull = false
            Me.columnidDatosOperacion.ReadOnly = true
            Me.columnidDatosOperacion.Unique = true
            Me.columnidFactura.AllowDBNull = false
            Me.columnNumInstrumentoNotarial.AllowDBNull = false
            Me.columnFechaInstNotarial.AllowDBNull = false
            Me.columnMontoOperacion.AllowDBNull = false
            Me.columnSubTotal.AllowDBNull = false
            Me.columnIVA.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtDatosOperacionRow() As dtDatosOperacionRow
            Return CType(Me.NewRow,dtDatosOperacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtDatosOperacionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtDatosOperacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtDatosOperacionRowChangedEvent) Is Nothing) Then
                RaiseEvent dtDatosOperacionRowChanged(Me, New dtDatosOperacionRowChangeEvent(CType(e.Row,dtDatosOperacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtDatosOperacionRowChangingEvent) Is Nothing) Then
                RaiseEvent dtDatosOperacionRowChanging(Me, New dtDatosOperacionRowChangeEvent(CType(e.Row,dtDatosOperacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtDatosOperacionRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtDatosOperacionRowDeleted(Me, New dtDatosOperacionRowChangeEvent(CType(e.Row,dtDatosOperacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtDatosOperacionRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtDatosOperacionRowDeleting(Me, New dtDatosOperacionRowChangeEvent(CType(e.Row,dtDatosOperacionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtDatosOperacionRow(ByVal row As dtDatosOperacionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsNotariaDatatables = New dsNotariaDatatables()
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
            attribute2.FixedValue = "dtDatosOperacionDataTable"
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
    Partial Public Class dtDescInmuebleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidDescripcionInmueble As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnClaveInmueble As Global.System.Data.DataColumn
        
        Private columnCalle As Global.System.Data.DataColumn
        
        Private columnNoExterior As Global.System.Data.DataColumn
        
        Private columnNoInterior As Global.System.Data.DataColumn
        
        Private columnColonia As Global.System.Data.DataColumn
        
        Private columnLocalidad As Global.System.Data.DataColumn
        
        Private columnReferencia As Global.System.Data.DataColumn
        
        Private columnMunicipio As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnCodigoPostal As Global.System.Data.DataColumn
        
        Private columnTipoInmueble As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtDescInmueble"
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
        Public ReadOnly Property idDescripcionInmuebleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidDescripcionInmueble
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveInmuebleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveInmueble
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoExteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoExterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoInterior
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
        Public ReadOnly Property TipoInmuebleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoInmueble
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtDescInmuebleRow
            Get
                Return CType(Me.Rows(index),dtDescInmuebleRow)
            End Get
        End Property
        
        Public Event dtDescInmuebleRowChanging As dtDescInmuebleRowChangeEventHandler
        
        Public Event dtDescInmuebleRowChanged As dtDescInmuebleRowChangeEventHandler
        
        Public Event dtDescInmuebleRowDeleting As dtDescInmuebleRowChangeEventHandler
        
        Public Event dtDescInmuebleRowDeleted As dtDescInmuebleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtDescInmuebleRow(ByVal row As dtDescInmuebleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtDescInmuebleRow(ByVal idFactura As Integer, ByVal ClaveInmueble As String, ByVal Calle As String, ByVal NoExterior As String, ByVal NoInterior As String, ByVal Colonia As String, ByVal Localidad As String, ByVal Referencia As String, ByVal Municipio As String, ByVal Estado As String, ByVal Pais As String, ByVal CodigoPostal As String, ByVal TipoInmueble As String) As dtDescInmuebleRow
            Dim rowdtDescInmuebleRow As dtDescInmuebleRow = CType(Me.NewRow,dtDescInmuebleRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, ClaveInmueble, Calle, NoExterior, NoInterior, Colonia, Localidad, Referencia, Municipio, Estado, Pais, CodigoPostal, TipoInmueble}
            rowdtDescInmuebleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtDescInmuebleRow)
            Return rowdtDescInmuebleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidDescripcionInmueble(ByVal idDescripcionInmueble As Integer) As dtDescInmuebleRow
            Return CType(Me.Rows.Find(New Object() {idDescripcionInmueble}),dtDescInmuebleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtDescInmuebleDataTable = CType(MyBase.Clone,dtDescInmuebleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtDescInmuebleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidDescripcionInmueble = MyBase.Columns("idDescripcionInmueble")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnClaveInmueble = MyBase.Columns("ClaveInmueble")
            Me.columnCalle = MyBase.Columns("Calle")
            Me.columnNoExterior = MyBase.Columns("NoExterior")
            Me.columnNoInterior = MyBase.Columns("NoInterior")
            Me.columnColonia = MyBase.Columns("Colonia")
            Me.columnLocalidad = MyBase.Columns("Localidad")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnMunicipio = MyBase.Columns("Municipio")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnCodigoPostal = MyBase.Columns("CodigoPostal")
            Me.columnTipoInmueble = MyBase.Columns("TipoInmueble")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidDescripcionInmueble = New Global.System.Data.DataColumn("idDescripcionInmueble", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDescripcionInmueble)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnClaveInmueble = New Global.System.Data.DataColumn("ClaveInmueble", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveInmueble)
            Me.columnCalle = New Global.System.Data.DataColumn("Calle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalle)
            Me.columnNoExterior = New Global.System.Data.DataColumn("NoExterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoExterior)
            Me.columnNoInterior = New Global.System.Data.DataColumn("NoInterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoInterior)
            Me.columnColonia = New Global.System.Data.DataColumn("Colonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColonia)
            Me.columnLocalidad = New Global.System.Data.DataColumn("Localidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidad)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnMunicipio = New Global.System.Data.DataColumn("Municipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipio)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnCodigoPostal = New Global.System.Data.DataColumn("CodigoPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPostal)
            Me.columnTipoInmueble = New Global.System.Data.DataColumn("TipoInmueble", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoInmueble)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidDescripcionInmueble}, true))
            Me.columnidDescripcionInmueble.AutoIncrement = true
            Me.columnidDescripcionInmueble.AutoIncrementSeed = -1
            Me.columnidDescripcionInmueble.AutoIncrementStep = -1
            Me.columnidDescripcionInmueble.AllowDBNull = false
            Me.columnidDescripcionInmueble.ReadOnly = true
            Me.columnidDescripcionInmueble.Unique = true
            Me.columnidFactura.AllowDBNull = false
            Me.columnClaveInmueble.AllowDBNull = false
            Me.columnClaveInmueble.MaxLength = 2
            Me.columnCalle.AllowDBNull = false
            Me.columnCalle.MaxLength = 150
            Me.columnNoExterior.ReadOnly = true
            Me.columnNoExterior.MaxLength = 55
            Me.columnNoInterior.ReadOnly = true
            Me.columnNoInterior.MaxLength = 30
            Me.columnColonia.ReadOnly = true
            Me.columnColonia.MaxLength = 100
            Me.columnLocalidad.ReadOnly = true
            Me.columnLocalidad.MaxLength = 100
            Me.columnReferencia.ReadOnly = true
            Me.columnReferencia.MaxLength = 100
            Me.columnMunicipio.AllowDBNull = false
            Me.columnMunicipio.MaxLength = 100
            Me.columnEstado.AllowDBNull = false
            Me.columnEstado.MaxLength = 2
            Me.columnPais.AllowDBNull = false
            Me.columnPais.MaxLength = 3
            Me.columnCodigoPostal.AllowDBNull = false
            Me.columnCodigoPostal.MaxLength = 5
            Me.columnTipoInmueble.AllowDBNull = false
            Me.columnTipoInmueble.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtDescInmuebleRow() As dtDescInmuebleRow
            Return CType(Me.NewRow,dtDescInmuebleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtDescInmuebleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtDescInmuebleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtDescInmuebleRowChangedEvent) Is Nothing) Then
                RaiseEvent dtDescInmuebleRowChanged(Me, New dtDescInmuebleRowChangeEvent(CType(e.Row,dtDescInmuebleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtDescInmuebleRowChangingEvent) Is Nothing) Then
                RaiseEvent dtDescInmuebleRowChanging(Me, New dtDescInmuebleRowChangeEvent(CType(e.Row,dtDescInmuebleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtDescInmuebleRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtDescInmuebleRowDeleted(Me, New dtDescInmuebleRowChangeEvent(CType(e.Row,dtDescInmuebleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtDescInmuebleRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtDescInmuebleRowDeleting(Me, New dtDescInmuebleRowChangeEvent(CType(e.Row,dtDescInmuebleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtDescInmuebleRow(ByVal row As dtDescInmuebleRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsNotariaDatatables = New dsNotariaDatatables()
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
            attribute2.FixedValue = "dtDescInmuebleDataTable"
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
    Partial Public Class dtDatosProvisionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidDatosProvision As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnDerecho_Reg_Pub_Propiedad As Global.System.Data.DataColumn
        
        Private columnAvaluos_Gastos As Global.System.Data.DataColumn
        
        Private columnImpuesto_Traslado_Dominio As Global.System.Data.DataColumn
        
        Private columnISR As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtDatosProvision"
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
        Public ReadOnly Property idDatosProvisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidDatosProvision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Derecho_Reg_Pub_PropiedadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDerecho_Reg_Pub_Propiedad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Avaluos_GastosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvaluos_Gastos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Impuesto_Traslado_DominioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpuesto_Traslado_Dominio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtDatosProvisionRow
            Get
                Return CType(Me.Rows(index),dtDatosProvisionRow)
            End Get
        End Property
        
        Public Event dtDatosProvisionRowChanging As dtDatosProvisionRowChangeEventHandler
        
        Public Event dtDatosProvisionRowChanged As dtDatosProvisionRowChangeEventHandler
        
        Public Event dtDatosProvisionRowDeleting As dtDatosProvisionRowChangeEventHandler
        
        Public Event dtDatosProvisionRowDeleted As dtDatosProvisionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtDatosProvisionRow(ByVal row As dtDatosProvisionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtDatosProvisionRow(ByVal idFactura As Integer, ByVal Derecho_Reg_Pub_Propiedad As Decimal, ByVal Avaluos_Gastos As Decimal, ByVal Impuesto_Traslado_Dominio As Decimal, ByVal ISR As Decimal, ByVal IVA As Decimal, ByVal Total As Decimal) As dtDatosProvisionRow
            Dim rowdtDatosProvisionRow As dtDatosProvisionRow = CType(Me.NewRow,dtDatosProvisionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, Derecho_Reg_Pub_Propiedad, Avaluos_Gastos, Impuesto_Traslado_Dominio, ISR, IVA, Total}
            rowdtDatosProvisionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtDatosProvisionRow)
            Return rowdtDatosProvisionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidDatosProvision(ByVal idDatosProvision As Integer) As dtDatosProvisionRow
            Return CType(Me.Rows.Find(New Object() {idDatosProvision}),dtDatosProvisionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtDatosProvisionDataTable = CType(MyBase.Clone,dtDatosProvisionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtDatosProvisionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidDatosProvision = MyBase.Columns("idDatosProvision")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnDerecho_Reg_Pub_Propiedad = MyBase.Columns("Derecho_Reg_Pub_Propiedad")
            Me.columnAvaluos_Gastos = MyBase.Columns("Avaluos_Gastos")
            Me.columnImpuesto_Traslado_Dominio = MyBase.Columns("Impuesto_Traslado_Dominio")
            Me.columnISR = MyBase.Columns("ISR")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidDatosProvision = New Global.System.Data.DataColumn("idDatosProvision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDatosProvision)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnDerecho_Reg_Pub_Propiedad = New Global.System.Data.DataColumn("Derecho_Reg_Pub_Propiedad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDerecho_Reg_Pub_Propiedad)
            Me.columnAvaluos_Gastos = New Global.System.Data.DataColumn("Avaluos_Gastos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvaluos_Gastos)
            Me.columnImpuesto_Traslado_Dominio = New Global.System.Data.DataColumn("Impuesto_Traslado_Dominio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto_Traslado_Dominio)
            Me.columnISR = New Global.System.Data.DataColumn("ISR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISR)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidDatosProvision}, true))
            Me.columnidDatosProvision.AutoIncrement = true
            Me.columnidDatosProvision.AutoIncrementSeed = -1
            Me.columnidDatosProvision.AutoIncrementStep = -1
            Me.columnidDatosProvision.AllowDBNull = false
            Me.columnidDatosProvision.ReadOnly = true
            Me.columnidDatosProvision.Unique = true
            Me.columnidFactura.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtDatosProvisionRow() As dtDatosProvisionRow
            Return CType(Me.NewRow,dtDatosProvisionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtDatosProvisionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtDatosProvisionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtDatosProvisionRowChangedEvent) Is Nothing) Then
                RaiseEvent dtDatosProvisionRowChanged(Me, New dtDatosProvisionRowChangeEvent(CType(e.Row,dtDatosProvisionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtDatosProvisionRowChangingEvent) Is Nothing) Then
                RaiseEvent dtDatosProvisionRowChanging(Me, New dtDatosProvisionRowChangeEvent(CType(e.Row,dtDatosProvisionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtDatosProvisionRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtDatosProvisionRowDeleted(Me, New dtDatosProvisionRowChangeEvent(CType(e.Row,dtDatosProvisionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtDatosProvisionRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtDatosProvisionRowDeleting(Me, New dtDatosProvisionRowChangeEvent(CType(e.Row,dtDatosProvisionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtDatosProvisionRow(ByVal row As dtDatosProvisionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsNotariaDatatables = New dsNotariaDatatables()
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
            attribute2.FixedValue = "dtDatosProvisionDataTable"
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
    Partial Public Class dtDatosAdquirienteRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtDatosAdquiriente As dtDatosAdquirienteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtDatosAdquiriente = CType(Me.Table,dtDatosAdquirienteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idDatosAdquiriente() As Integer
            Get
                Return CType(Me(Me.tabledtDatosAdquiriente.idDatosAdquirienteColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDatosAdquiriente.idDatosAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tabledtDatosAdquiriente.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDatosAdquiriente.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreAdquiriente() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosAdquiriente.NombreAdquirienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreAdquiriente' de la tabla 'dtDatosAdquiriente' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosAdquiriente.NombreAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApellidoPaternoAdquiriente() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosAdquiriente.ApellidoPaternoAdquirienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoPaternoAdquiriente' de la tabla 'dtDatosAdquirien"& _ 
                            "te' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosAdquiriente.ApellidoPaternoAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApellidoMaternoAdquiriente() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosAdquiriente.ApellidoMaternoAdquirienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoMaternoAdquiriente' de la tabla 'dtDatosAdquirien"& _ 
                            "te' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosAdquiriente.ApellidoMaternoAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCAdquiriente() As String
            Get
                Return CType(Me(Me.tabledtDatosAdquiriente.RFCAdquirienteColumn),String)
            End Get
            Set
                Me(Me.tabledtDatosAdquiriente.RFCAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURPAdquiriente() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosAdquiriente.CURPAdquirienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURPAdquiriente' de la tabla 'dtDatosAdquiriente' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosAdquiriente.CURPAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcentajeAdquiriente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosAdquiriente.PorcentajeAdquirienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcentajeAdquiriente' de la tabla 'dtDatosAdquiriente' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosAdquiriente.PorcentajeAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreAdquirienteNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosAdquiriente.NombreAdquirienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreAdquirienteNull()
            Me(Me.tabledtDatosAdquiriente.NombreAdquirienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoPaternoAdquirienteNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosAdquiriente.ApellidoPaternoAdquirienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoPaternoAdquirienteNull()
            Me(Me.tabledtDatosAdquiriente.ApellidoPaternoAdquirienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoMaternoAdquirienteNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosAdquiriente.ApellidoMaternoAdquirienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoMaternoAdquirienteNull()
            Me(Me.tabledtDatosAdquiriente.ApellidoMaternoAdquirienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURPAdquirienteNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosAdquiriente.CURPAdquirienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURPAdquirienteNull()
            Me(Me.tabledtDatosAdquiriente.CURPAdquirienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcentajeAdquirienteNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosAdquiriente.PorcentajeAdquirienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcentajeAdquirienteNull()
            Me(Me.tabledtDatosAdquiriente.PorcentajeAdquirienteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtDatosEnajenanteRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtDatosEnajenante As dtDatosEnajenanteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtDatosEnajenante = CType(Me.Table,dtDatosEnajenanteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idDatosEnajenante() As Integer
            Get
                Return CType(Me(Me.tabledtDatosEnajenante.idDatosEnajenanteColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDatosEnajenante.idDatosEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tabledtDatosEnajenante.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDatosEnajenante.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreEnajenante() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosEnajenante.NombreEnajenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreEnajenante' de la tabla 'dtDatosEnajenante' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosEnajenante.NombreEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApellidoPaternoEnajenante() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosEnajenante.ApellidoPaternoEnajenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoPaternoEnajenante' de la tabla 'dtDatosEnajenante"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosEnajenante.ApellidoPaternoEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApellidoMaternoEnajenante() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosEnajenante.ApellidoMaternoEnajenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoMaternoEnajenante' de la tabla 'dtDatosEnajenante'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosEnajenante.ApellidoMaternoEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCEnajenante() As String
            Get
                Return CType(Me(Me.tabledtDatosEnajenante.RFCEnajenanteColumn),String)
            End Get
            Set
                Me(Me.tabledtDatosEnajenante.RFCEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURPEnajenante() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosEnajenante.CURPEnajenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURPEnajenante' de la tabla 'dtDatosEnajenante' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosEnajenante.CURPEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcentajeEnajenante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosEnajenante.PorcentajeEnajenanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcentajeEnajenante' de la tabla 'dtDatosEnajenante' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosEnajenante.PorcentajeEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreEnajenanteNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosEnajenante.NombreEnajenanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreEnajenanteNull()
            Me(Me.tabledtDatosEnajenante.NombreEnajenanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoPaternoEnajenanteNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosEnajenante.ApellidoPaternoEnajenanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoPaternoEnajenanteNull()
            Me(Me.tabledtDatosEnajenante.ApellidoPaternoEnajenanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApellidoMaternoEnajenanteNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosEnajenante.ApellidoMaternoEnajenanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApellidoMaternoEnajenanteNull()
            Me(Me.tabledtDatosEnajenante.ApellidoMaternoEnajenanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURPEnajenanteNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosEnajenante.CURPEnajenanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURPEnajenanteNull()
            Me(Me.tabledtDatosEnajenante.CURPEnajenanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcentajeEnajenanteNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosEnajenante.PorcentajeEnajenanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcentajeEnajenanteNull()
            Me(Me.tabledtDatosEnajenante.PorcentajeEnajenanteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtDatosOperacionRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtDatosOperacion As dtDatosOperacionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtDatosOperacion = CType(Me.Table,dtDatosOperacionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idDatosOperacion() As Integer
            Get
                Return CType(Me(Me.tabledtDatosOperacion.idDatosOperacionColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDatosOperacion.idDatosOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tabledtDatosOperacion.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDatosOperacion.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumInstrumentoNotarial() As Integer
            Get
                Return CType(Me(Me.tabledtDatosOperacion.NumInstrumentoNotarialColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDatosOperacion.NumInstrumentoNotarialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInstNotarial() As Date
            Get
                Return CType(Me(Me.tabledtDatosOperacion.FechaInstNotarialColumn),Date)
            End Get
            Set
                Me(Me.tabledtDatosOperacion.FechaInstNotarialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoOperacion() As Decimal
            Get
                Return CType(Me(Me.tabledtDatosOperacion.MontoOperacionColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtDatosOperacion.MontoOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Return CType(Me(Me.tabledtDatosOperacion.SubTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtDatosOperacion.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Decimal
            Get
                Return CType(Me(Me.tabledtDatosOperacion.IVAColumn),Decimal)
            End Get
            Set
                Me(Me.tabledtDatosOperacion.IVAColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtDescInmuebleRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtDescInmueble As dtDescInmuebleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtDescInmueble = CType(Me.Table,dtDescInmuebleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idDescripcionInmueble() As Integer
            Get
                Return CType(Me(Me.tabledtDescInmueble.idDescripcionInmuebleColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDescInmueble.idDescripcionInmuebleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tabledtDescInmueble.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDescInmueble.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveInmueble() As String
            Get
                Return CType(Me(Me.tabledtDescInmueble.ClaveInmuebleColumn),String)
            End Get
            Set
                Me(Me.tabledtDescInmueble.ClaveInmuebleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calle() As String
            Get
                Return CType(Me(Me.tabledtDescInmueble.CalleColumn),String)
            End Get
            Set
                Me(Me.tabledtDescInmueble.CalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoExterior() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDescInmueble.NoExteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoExterior' de la tabla 'dtDescInmueble' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDescInmueble.NoExteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoInterior() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDescInmueble.NoInteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoInterior' de la tabla 'dtDescInmueble' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDescInmueble.NoInteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colonia() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDescInmueble.ColoniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Colonia' de la tabla 'dtDescInmueble' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDescInmueble.ColoniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localidad() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDescInmueble.LocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Localidad' de la tabla 'dtDescInmueble' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDescInmueble.LocalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDescInmueble.ReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Referencia' de la tabla 'dtDescInmueble' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDescInmueble.ReferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Municipio() As String
            Get
                Return CType(Me(Me.tabledtDescInmueble.MunicipioColumn),String)
            End Get
            Set
                Me(Me.tabledtDescInmueble.MunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Return CType(Me(Me.tabledtDescInmueble.EstadoColumn),String)
            End Get
            Set
                Me(Me.tabledtDescInmueble.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Return CType(Me(Me.tabledtDescInmueble.PaisColumn),String)
            End Get
            Set
                Me(Me.tabledtDescInmueble.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoPostal() As String
            Get
                Return CType(Me(Me.tabledtDescInmueble.CodigoPostalColumn),String)
            End Get
            Set
                Me(Me.tabledtDescInmueble.CodigoPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoInmueble() As String
            Get
                Return CType(Me(Me.tabledtDescInmueble.TipoInmuebleColumn),String)
            End Get
            Set
                Me(Me.tabledtDescInmueble.TipoInmuebleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoExteriorNull() As Boolean
            Return Me.IsNull(Me.tabledtDescInmueble.NoExteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoExteriorNull()
            Me(Me.tabledtDescInmueble.NoExteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoInteriorNull() As Boolean
            Return Me.IsNull(Me.tabledtDescInmueble.NoInteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoInteriorNull()
            Me(Me.tabledtDescInmueble.NoInteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColoniaNull() As Boolean
            Return Me.IsNull(Me.tabledtDescInmueble.ColoniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColoniaNull()
            Me(Me.tabledtDescInmueble.ColoniaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidadNull() As Boolean
            Return Me.IsNull(Me.tabledtDescInmueble.LocalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidadNull()
            Me(Me.tabledtDescInmueble.LocalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenciaNull() As Boolean
            Return Me.IsNull(Me.tabledtDescInmueble.ReferenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenciaNull()
            Me(Me.tabledtDescInmueble.ReferenciaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtDatosProvisionRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtDatosProvision As dtDatosProvisionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtDatosProvision = CType(Me.Table,dtDatosProvisionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idDatosProvision() As Integer
            Get
                Return CType(Me(Me.tabledtDatosProvision.idDatosProvisionColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDatosProvision.idDatosProvisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tabledtDatosProvision.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tabledtDatosProvision.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Derecho_Reg_Pub_Propiedad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosProvision.Derecho_Reg_Pub_PropiedadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Derecho_Reg_Pub_Propiedad' de la tabla 'dtDatosProvision"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosProvision.Derecho_Reg_Pub_PropiedadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Avaluos_Gastos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosProvision.Avaluos_GastosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Avaluos_Gastos' de la tabla 'dtDatosProvision' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosProvision.Avaluos_GastosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Impuesto_Traslado_Dominio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosProvision.Impuesto_Traslado_DominioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Impuesto_Traslado_Dominio' de la tabla 'dtDatosProvision"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosProvision.Impuesto_Traslado_DominioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosProvision.ISRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ISR' de la tabla 'dtDatosProvision' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosProvision.ISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosProvision.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVA' de la tabla 'dtDatosProvision' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosProvision.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtDatosProvision.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'dtDatosProvision' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDatosProvision.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDerecho_Reg_Pub_PropiedadNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosProvision.Derecho_Reg_Pub_PropiedadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDerecho_Reg_Pub_PropiedadNull()
            Me(Me.tabledtDatosProvision.Derecho_Reg_Pub_PropiedadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvaluos_GastosNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosProvision.Avaluos_GastosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvaluos_GastosNull()
            Me(Me.tabledtDatosProvision.Avaluos_GastosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpuesto_Traslado_DominioNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosProvision.Impuesto_Traslado_DominioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpuesto_Traslado_DominioNull()
            Me(Me.tabledtDatosProvision.Impuesto_Traslado_DominioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISRNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosProvision.ISRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISRNull()
            Me(Me.tabledtDatosProvision.ISRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tabledtDatosProvision.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tabledtDatosProvision.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tabledtDatosProvision.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tabledtDatosProvision.TotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtDatosAdquirienteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtDatosAdquirienteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtDatosAdquirienteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtDatosAdquirienteRow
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
    Public Class dtDatosEnajenanteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtDatosEnajenanteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtDatosEnajenanteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtDatosEnajenanteRow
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
    Public Class dtDatosOperacionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtDatosOperacionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtDatosOperacionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtDatosOperacionRow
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
    Public Class dtDescInmuebleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtDescInmuebleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtDescInmuebleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtDescInmuebleRow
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
    Public Class dtDatosProvisionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtDatosProvisionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtDatosProvisionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtDatosProvisionRow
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
