'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRecargas"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsRecargas
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the only table this DataSet defines. InitClass sets it for a new
    ''' instance, and InitVars re-reads it from Tables by name after deserialization, cloning, XML
    ''' reading or a removal. It is Nothing whenever Tables holds no table with that name, so code
    ''' that reads it after removing the table must expect Nothing.
    ''' </summary>
    Private tableSERVICIOS_ImprimeRecarga As SERVICIOS_ImprimeRecargaDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, so unless a caller changes the mode, serialized output carries its
    ''' own schema. The deserializing constructor and ReadXmlSerializable then take their
    ''' IncludeSchema branch, which rebuilds the typed table from that schema.
    ''' </summary>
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
        ' Binary payload: the base has already restored the tables with their columns.
        ' InitVars(false) therefore only re-binds the typed table field. The column fields are
        ' bound by the table's own deserializing constructor, which calls its InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' The handlers below are attached before the early Return, because the shared tail at
            ' the end of this constructor is skipped on the binary path.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' Both XML paths start from the schema text stored in the serialization info under
        ' "XmlSchema".
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With an embedded schema, the text is first read into a plain DataSet. Its table can then
        ' be recreated as the typed table class, instead of being read straight in as a plain
        ' DataTable that the cast in InitVars would reject.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SERVICIOS_ImprimeRecarga")) Is Nothing) Then
                ' New(table) copies only table-level settings, not columns. The Merge below, with
                ' MissingSchemaAction.Add, copies the columns into the typed table, and InitVars
                ' then binds the column fields. If the schema has no table with that name, nothing
                ' is added and the typed field stays Nothing.
                MyBase.Tables.Add(New SERVICIOS_ImprimeRecargaDataTable(ds.Tables("SERVICIOS_ImprimeRecarga")))
            End If
            ' The DataSet-level settings are copied before the merge, so the merge runs under the
            ' same name, namespace, locale, case sensitivity and constraint enforcement as the
            ' schema describes.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The plain DataSet holds only schema at this point. Merging with preserveChanges
            ' false and MissingSchemaAction.Add therefore brings over structure, chiefly the
            ' columns the typed table still lacks.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema, the schema text is read directly into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, because the incoming rows must
        ' match existing columns.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so none of the table additions made above re-enter
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field with no lookup. After the table is removed from Tables,
    ''' SchemaChanged re-runs InitVars and this returns Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SERVICIOS_ImprimeRecarga() As SERVICIOS_ImprimeRecargaDataTable
        Get
            Return Me.tableSERVICIOS_ImprimeRecarga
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
        Dim cln As dsRecargas = CType(MyBase.Clone,dsRecargas)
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
            ' The whole document is read into a plain DataSet, both schema and data. The Merge
            ' that follows brings the rows into the typed table as well as the columns.
            ds.ReadXml(reader)
            If (Not (ds.Tables("SERVICIOS_ImprimeRecarga")) Is Nothing) Then
                MyBase.Tables.Add(New SERVICIOS_ImprimeRecargaDataTable(ds.Tables("SERVICIOS_ImprimeRecarga")))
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
            ' Without an embedded schema, the XML is read against the existing typed schema.
            ' InitVars then re-binds the field in case ReadXml changed the tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required. After writing, the stream sits at its end, and a reader starting
        ' there would see no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSERVICIOS_ImprimeRecarga = CType(MyBase.Tables("SERVICIOS_ImprimeRecarga"),SERVICIOS_ImprimeRecargaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSERVICIOS_ImprimeRecarga) Is Nothing) Then
                Me.tableSERVICIOS_ImprimeRecarga.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsRecargas"
        Me.Prefix = ""
        ' This namespace is reused as the xs:any namespace in GetTypedDataSetSchema and as the
        ' fixed "namespace" attribute in GetTypedTableSchema, so changing it changes both schema
        ' descriptions.
        Me.Namespace = "http://tempuri.org/dsRecargas.xsd"
        ' With EnforceConstraints True, the idRecarga key and the non-null rules are checked on
        ' every change, not just at the end of a load.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSERVICIOS_ImprimeRecarga = New SERVICIOS_ImprimeRecargaDataTable()
        MyBase.Tables.Add(Me.tableSERVICIOS_ImprimeRecarga)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSERVICIOS_ImprimeRecarga() As Boolean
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
        Dim ds As dsRecargas = New dsRecargas()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The duplicate check runs only when xs already holds a schema for the same target
        ' namespace. The new schema is serialized once into s1, and each existing one is
        ' serialized into s2 for comparison.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 so each candidate is written from the start without
                    ' leftover bytes from the previous one. Comparing lengths first skips the byte
                    ' loop on an obvious mismatch. For example, a 1200-byte s1 against an
                    ' 1180-byte candidate goes straight to the next schema.
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each pass reads one byte from each stream. The loop stops at the first
                        ' pair that differs or when s1's position reaches its length.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When s1 has been read to its end, the candidate is treated as identical
                        ' and the type is returned without adding dsSchema. This stops the same
                        ' schema from being registered twice in the set.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit, including the early
                ' Return inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema exists for the namespace or no existing one matched, so the
        ' schema is added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the typed row and the
    ''' DataRowAction, so handlers need no cast.
    ''' </summary>
    Public Delegate Sub SERVICIOS_ImprimeRecargaRowChangeEventHandler(ByVal sender As Object, ByVal e As SERVICIOS_ImprimeRecargaRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SERVICIOS_ImprimeRecargaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field holds a DataColumn object, created in InitClass or re-read by name in
        ''' InitVars. Every typed row property indexes through these fields, so they must be bound
        ''' before any row property is used on a deserialized or cloned table.
        ''' </summary>
        Private columnidRecarga As Global.System.Data.DataColumn
        
        Private columnidEmpresa As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnidProducto As Global.System.Data.DataColumn
        
        Private columnProducto As Global.System.Data.DataColumn
        
        Private columnComision As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnReferencia As Global.System.Data.DataColumn
        
        Private columnRecibido As Global.System.Data.DataColumn
        
        Private columnCambio As Global.System.Data.DataColumn
        
        Private columnFormaPago As Global.System.Data.DataColumn
        
        Private columnTransID As Global.System.Data.DataColumn
        
        Private columnFechaTrans As Global.System.Data.DataColumn
        
        Private columnCarrier As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnRecargaEstatus As Global.System.Data.DataColumn
        
        Private columnEstatus As Global.System.Data.DataColumn
        
        Private columnMonto As Global.System.Data.DataColumn
        
        Private columnCargo As Global.System.Data.DataColumn
        
        Private columnAbono As Global.System.Data.DataColumn
        
        Private columnVia As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columnTimeout As Global.System.Data.DataColumn
        
        Private columnIP As Global.System.Data.DataColumn
        
        Private columnBolsa As Global.System.Data.DataColumn
        
        Private columnSaldoFinal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SERVICIOS_ImprimeRecarga"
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
            ' Locales are compared through ToString, so two culture objects with the same name
            ' count as equal and nothing is copied.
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
        Public ReadOnly Property idRecargaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidRecarga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecibidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CarrierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarrier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecargaEstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargaEstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AbonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ViaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BolsaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBolsa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaldoFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoFinal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SERVICIOS_ImprimeRecargaRow
            Get
                Return CType(Me.Rows(index),SERVICIOS_ImprimeRecargaRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised from the OnRow overrides below, each after the base's
        ''' untyped event has been raised.
        ''' </summary>
        Public Event SERVICIOS_ImprimeRecargaRowChanging As SERVICIOS_ImprimeRecargaRowChangeEventHandler
        
        Public Event SERVICIOS_ImprimeRecargaRowChanged As SERVICIOS_ImprimeRecargaRowChangeEventHandler
        
        Public Event SERVICIOS_ImprimeRecargaRowDeleting As SERVICIOS_ImprimeRecargaRowChangeEventHandler
        
        Public Event SERVICIOS_ImprimeRecargaRowDeleted As SERVICIOS_ImprimeRecargaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSERVICIOS_ImprimeRecargaRow(ByVal row As SERVICIOS_ImprimeRecargaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSERVICIOS_ImprimeRecargaRow(ByVal idEmpresa As Integer, ByVal Fecha As Date, ByVal idProducto As Integer, ByVal Producto As String, ByVal Comision As Decimal, ByVal Total As Decimal, ByVal Referencia As String, ByVal Recibido As Decimal, ByVal Cambio As Decimal, ByVal FormaPago As String, ByVal TransID As String, ByVal FechaTrans As Date, ByVal Carrier As String, ByVal Telefono As String, ByVal Folio As String, ByVal RecargaEstatus As String, ByVal Estatus As String, ByVal Monto As Decimal, ByVal Cargo As Decimal, ByVal Abono As Decimal, ByVal Via As String, ByVal _Region As String, ByVal Timeout As String, ByVal IP As String, ByVal Bolsa As String, ByVal SaldoFinal As Decimal) As SERVICIOS_ImprimeRecargaRow
            Dim rowSERVICIOS_ImprimeRecargaRow As SERVICIOS_ImprimeRecargaRow = CType(Me.NewRow,SERVICIOS_ImprimeRecargaRow)
            ' The array holds 27 entries, the Nothing slot plus 26 parameters, one for each column
            ' defined in InitClass.
            Dim columnValuesArray() As Object = New Object() {Nothing, idEmpresa, Fecha, idProducto, Producto, Comision, Total, Referencia, Recibido, Cambio, FormaPago, TransID, FechaTrans, Carrier, Telefono, Folio, RecargaEstatus, Estatus, Monto, Cargo, Abono, Via, _Region, Timeout, IP, Bolsa, SaldoFinal}
            rowSERVICIOS_ImprimeRecargaRow.ItemArray = columnValuesArray
            ' The row is attached only after all values are set, so the constraint and non-null
            ' checks see the complete row.
            Me.Rows.Add(rowSERVICIOS_ImprimeRecargaRow)
            Return rowSERVICIOS_ImprimeRecargaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidRecarga(ByVal idRecarga As Integer) As SERVICIOS_ImprimeRecargaRow
            Return CType(Me.Rows.Find(New Object() {idRecarga}),SERVICIOS_ImprimeRecargaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SERVICIOS_ImprimeRecargaDataTable = CType(MyBase.Clone,SERVICIOS_ImprimeRecargaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SERVICIOS_ImprimeRecargaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidRecarga = MyBase.Columns("idRecarga")
            Me.columnidEmpresa = MyBase.Columns("idEmpresa")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnidProducto = MyBase.Columns("idProducto")
            Me.columnProducto = MyBase.Columns("Producto")
            Me.columnComision = MyBase.Columns("Comision")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnRecibido = MyBase.Columns("Recibido")
            Me.columnCambio = MyBase.Columns("Cambio")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnTransID = MyBase.Columns("TransID")
            Me.columnFechaTrans = MyBase.Columns("FechaTrans")
            Me.columnCarrier = MyBase.Columns("Carrier")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnRecargaEstatus = MyBase.Columns("RecargaEstatus")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnMonto = MyBase.Columns("Monto")
            Me.columnCargo = MyBase.Columns("Cargo")
            Me.columnAbono = MyBase.Columns("Abono")
            Me.columnVia = MyBase.Columns("Via")
            Me.columnRegion = MyBase.Columns("Region")
            Me.columnTimeout = MyBase.Columns("Timeout")
            Me.columnIP = MyBase.Columns("IP")
            Me.columnBolsa = MyBase.Columns("Bolsa")
            Me.columnSaldoFinal = MyBase.Columns("SaldoFinal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidRecarga = New Global.System.Data.DataColumn("idRecarga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidRecarga)
            Me.columnidEmpresa = New Global.System.Data.DataColumn("idEmpresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidEmpresa)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnidProducto = New Global.System.Data.DataColumn("idProducto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidProducto)
            Me.columnProducto = New Global.System.Data.DataColumn("Producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto)
            Me.columnComision = New Global.System.Data.DataColumn("Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnRecibido = New Global.System.Data.DataColumn("Recibido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibido)
            Me.columnCambio = New Global.System.Data.DataColumn("Cambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambio)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnTransID = New Global.System.Data.DataColumn("TransID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransID)
            Me.columnFechaTrans = New Global.System.Data.DataColumn("FechaTrans", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaTrans)
            Me.columnCarrier = New Global.System.Data.DataColumn("Carrier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrier)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnRecargaEstatus = New Global.System.Data.DataColumn("RecargaEstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargaEstatus)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatus)
            Me.columnMonto = New Global.System.Data.DataColumn("Monto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonto)
            Me.columnCargo = New Global.System.Data.DataColumn("Cargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargo)
            Me.columnAbono = New Global.System.Data.DataColumn("Abono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbono)
            Me.columnVia = New Global.System.Data.DataColumn("Via", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVia)
            Me.columnRegion = New Global.System.Data.DataColumn("Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties record the names used for the column property, the field
            ' and the user column. The row property for this column is _Region, not Region.
            Me.columnRegion.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "RegionColumn")
            Me.columnRegion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnRegion")
            Me.columnRegion.ExtendedProperties.Add("Generator_UserColumnName", "Region")
            MyBase.Columns.Add(Me.columnRegion)
            Me.columnTimeout = New Global.System.Data.DataColumn("Timeout", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeout)
            Me.columnIP = New Global.System.Data.DataColumn("IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP)
            Me.columnBolsa = New Global.System.Data.DataColumn("Bolsa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBolsa)
            Me.columnSaldoFinal = New Global.System.Data.DataColumn("SaldoFinal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoFinal)
            ' Passing True as the last argument marks the constraint as the primary key, which
            ' gives FindByidRecarga a key to search. It is added once the columns exist and before
            ' the column-level settings below.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidRecarga}, true))
            ' idRecarga values come from the table's counter. Because the column is also ReadOnly,
            ' the value cannot be changed once the row is in the table.
            Me.columnidRecarga.AutoIncrement = true
            Me.columnidRecarga.AllowDBNull = false
            Me.columnidRecarga.ReadOnly = true
            Me.columnidRecarga.Unique = true
            ' The non-null columns are idEmpresa, Fecha, idProducto, Producto, Total, Referencia
            ' and idRecarga. Their row getters do not wrap DBNull errors. The other 20 columns
            ' accept DBNull and have IsXNull and SetXNull helpers on the row class.
            Me.columnidEmpresa.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnidProducto.AllowDBNull = false
            Me.columnProducto.AllowDBNull = false
            ' MaxLength applies to string values. Assigning a longer string raises an error.
            ' Example: a 501-character Producto is rejected, while one of 500 characters is
            ' accepted.
            Me.columnProducto.MaxLength = 500
            Me.columnTotal.AllowDBNull = false
            Me.columnReferencia.AllowDBNull = false
            Me.columnReferencia.MaxLength = 50
            ' FormaPago is ReadOnly, so assigning it on a row already in the table raises an
            ' error. Its MaxLength equals Integer.MaxValue, so length does not limit it in
            ' practice.
            Me.columnFormaPago.ReadOnly = true
            Me.columnFormaPago.MaxLength = 2147483647
            Me.columnTransID.MaxLength = 50
            Me.columnCarrier.MaxLength = 50
            Me.columnTelefono.MaxLength = 50
            Me.columnFolio.MaxLength = 50
            Me.columnRecargaEstatus.MaxLength = 500
            Me.columnEstatus.MaxLength = 500
            Me.columnVia.MaxLength = 50
            Me.columnRegion.MaxLength = 50
            Me.columnTimeout.MaxLength = 50
            Me.columnIP.MaxLength = 50
            Me.columnBolsa.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSERVICIOS_ImprimeRecargaRow() As SERVICIOS_ImprimeRecargaRow
            Return CType(Me.NewRow,SERVICIOS_ImprimeRecargaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SERVICIOS_ImprimeRecargaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SERVICIOS_ImprimeRecargaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SERVICIOS_ImprimeRecargaRowChanged(Me, New SERVICIOS_ImprimeRecargaRowChangeEvent(CType(e.Row,SERVICIOS_ImprimeRecargaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a change is applied. An exception thrown by a handler of either event
            ' stops the change.
            MyBase.OnRowChanging(e)
            RaiseEvent SERVICIOS_ImprimeRecargaRowChanging(Me, New SERVICIOS_ImprimeRecargaRowChangeEvent(CType(e.Row,SERVICIOS_ImprimeRecargaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after deletion, while the row is marked Deleted. Reading its current values
            ' in a handler fails, so handlers should use the row's reference or original values
            ' only.
            MyBase.OnRowDeleted(e)
            RaiseEvent SERVICIOS_ImprimeRecargaRowDeleted(Me, New SERVICIOS_ImprimeRecargaRowChangeEvent(CType(e.Row,SERVICIOS_ImprimeRecargaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SERVICIOS_ImprimeRecargaRowDeleting(Me, New SERVICIOS_ImprimeRecargaRowChangeEvent(CType(e.Row,SERVICIOS_ImprimeRecargaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSERVICIOS_ImprimeRecargaRow(ByVal row As SERVICIOS_ImprimeRecargaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRecargas = New dsRecargas()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Lax processing from the XML Schema namespace, between zero and unbounded times,
            ' allows an inline schema without requiring one.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs 1 makes the diffgram element required; it carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace value is read from a freshly constructed dsRecargas, so it
            ' always equals the namespace set in InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SERVICIOS_ImprimeRecargaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A new dsRecargas supplies the full schema. The table type refers to it through the
            ' fixed attributes rather than embedding it.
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
                            
                            ' The same comparison as in GetTypedDataSetSchema: the loop stops at a
                            ' differing byte or at s1's end, and reaching the end counts as a
                            ' match.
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
            ' Adds the DataSet schema only when no byte-identical schema for its namespace is
            ' already in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SERVICIOS_ImprimeRecargaRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cast once at construction. Each property reaches its column
        ''' through this field rather than looking the column up by name.
        ''' </summary>
        Private tableSERVICIOS_ImprimeRecarga As SERVICIOS_ImprimeRecargaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSERVICIOS_ImprimeRecarga = CType(Me.Table,SERVICIOS_ImprimeRecargaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idRecarga() As Integer
            Get
                Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.idRecargaColumn),Integer)
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.idRecargaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idEmpresa() As Integer
            Get
                Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.idEmpresaColumn),Integer)
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.idEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idProducto() As Integer
            Get
                Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.idProductoColumn),Integer)
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.idProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.ProductoColumn),String)
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Comision' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.ComisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.TotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Referencia() As String
            Get
                Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.ReferenciaColumn),String)
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.ReferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Recibido() As Decimal
            Get
                ' Same DBNull handling as Comision. A row that has never had Recibido assigned
                ' throws here.
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.RecibidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Recibido' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.RecibidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.CambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cambio' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.CambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.FormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago' de la tabla 'SERVICIOS_ImprimeRecarga' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.FormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.TransIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TransID' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.TransIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaTrans() As Date
            Get
                ' A Date cannot represent DBNull, so an unset FechaTrans surfaces as
                ' StrongTypingException rather than as a default date.
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.FechaTransColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaTrans' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.FechaTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Carrier() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.CarrierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Carrier' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.CarrierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefono' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.FolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecargaEstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.RecargaEstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargaEstatus' de la tabla 'SERVICIOS_ImprimeRecarga' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.RecargaEstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.EstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estatus' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.EstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monto() As Decimal
            Get
                ' Monto, Cargo and Abono each accept DBNull independently. A row can have any one
                ' of them set while the others stay null.
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.MontoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Monto' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.MontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.CargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cargo' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.CargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Abono() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.AbonoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Abono' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.AbonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Via() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.ViaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Via' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.ViaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Region() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.RegionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Region' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.RegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Timeout() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.TimeoutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Timeout' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.TimeoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.IPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IP' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.IPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bolsa() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.BolsaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Bolsa' de la tabla 'SERVICIOS_ImprimeRecarga' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.BolsaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaldoFinal() As Decimal
            Get
                Try 
                    ' SaldoFinal accepts DBNull. Read it only after IsSaldoFinalNull returns
                    ' False.
                    Return CType(Me(Me.tableSERVICIOS_ImprimeRecarga.SaldoFinalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SaldoFinal' de la tabla 'SERVICIOS_ImprimeRecarga' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVICIOS_ImprimeRecarga.SaldoFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComisionNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.ComisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComisionNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.ComisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecibidoNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.RecibidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecibidoNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.RecibidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCambioNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.CambioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCambioNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.CambioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.FormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaPagoNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransIDNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.TransIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransIDNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.TransIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaTransNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.FechaTransColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaTransNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.FechaTransColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCarrierNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.CarrierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCarrierNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.CarrierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonoNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.TelefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonoNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.TelefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecargaEstatusNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.RecargaEstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecargaEstatusNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.RecargaEstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstatusNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.EstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstatusNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.EstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontoNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.MontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontoNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.MontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCargoNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.CargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCargoNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.CargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbonoNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.AbonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbonoNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.AbonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsViaNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.ViaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetViaNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.ViaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_RegionNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.RegionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_RegionNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.RegionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeoutNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.TimeoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeoutNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.TimeoutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIPNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.IPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIPNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.IPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBolsaNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.BolsaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBolsaNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.BolsaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoFinalNull() As Boolean
            Return Me.IsNull(Me.tableSERVICIOS_ImprimeRecarga.SaldoFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoFinalNull()
            Me(Me.tableSERVICIOS_ImprimeRecarga.SaldoFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SERVICIOS_ImprimeRecargaRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are fixed when the event object is created and exposed read-only, so
        ''' every handler of one event sees the same values.
        ''' </summary>
        Private eventRow As SERVICIOS_ImprimeRecargaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SERVICIOS_ImprimeRecargaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SERVICIOS_ImprimeRecargaRow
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
