'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsNomina"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsNomina
    Inherits Global.System.Data.DataSet
    
    Private tableSPNominaMovimientoHorasExtra As SPNominaMovimientoHorasExtraDataTable
    
    Private tableSPNominaMovimientoIncapacidad As SPNominaMovimientoIncapacidadDataTable
    
    Private tableSPNominaMovimientoDeducciones As SPNominaMovimientoDeduccionesDataTable
    
    Private tableSPNominaRecibosxFechaPago As SPNominaRecibosxFechaPagoDataTable
    
    Private tableSPNominaRecibosCanceladosxFechaPago As SPNominaRecibosCanceladosxFechaPagoDataTable
    
    Private tableSPNominaMovimientoPercepciones As SPNominaMovimientoPercepcionesDataTable
    
    Private tableSPNominaMovimientoOtrosPagos As SPNominaMovimientoOtrosPagosDataTable
    
    Private tableSPNominaMovimiento12 As SPNominaMovimiento12DataTable
    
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
            If (Not (ds.Tables("SPNominaMovimientoHorasExtra")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimientoHorasExtraDataTable(ds.Tables("SPNominaMovimientoHorasExtra")))
            End If
            If (Not (ds.Tables("SPNominaMovimientoIncapacidad")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimientoIncapacidadDataTable(ds.Tables("SPNominaMovimientoIncapacidad")))
            End If
            If (Not (ds.Tables("SPNominaMovimientoDeducciones")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimientoDeduccionesDataTable(ds.Tables("SPNominaMovimientoDeducciones")))
            End If
            If (Not (ds.Tables("SPNominaRecibosxFechaPago")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaRecibosxFechaPagoDataTable(ds.Tables("SPNominaRecibosxFechaPago")))
            End If
            If (Not (ds.Tables("SPNominaRecibosCanceladosxFechaPago")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaRecibosCanceladosxFechaPagoDataTable(ds.Tables("SPNominaRecibosCanceladosxFechaPago")))
            End If
            If (Not (ds.Tables("SPNominaMovimientoPercepciones")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimientoPercepcionesDataTable(ds.Tables("SPNominaMovimientoPercepciones")))
            End If
            If (Not (ds.Tables("SPNominaMovimientoOtrosPagos")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimientoOtrosPagosDataTable(ds.Tables("SPNominaMovimientoOtrosPagos")))
            End If
            If (Not (ds.Tables("SPNominaMovimiento12")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimiento12DataTable(ds.Tables("SPNominaMovimiento12")))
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
    Public ReadOnly Property SPNominaMovimientoHorasExtra() As SPNominaMovimientoHorasExtraDataTable
        Get
            Return Me.tableSPNominaMovimientoHorasExtra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPNominaMovimientoIncapacidad() As SPNominaMovimientoIncapacidadDataTable
        Get
            Return Me.tableSPNominaMovimientoIncapacidad
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPNominaMovimientoDeducciones() As SPNominaMovimientoDeduccionesDataTable
        Get
            Return Me.tableSPNominaMovimientoDeducciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPNominaRecibosxFechaPago() As SPNominaRecibosxFechaPagoDataTable
        Get
            Return Me.tableSPNominaRecibosxFechaPago
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPNominaRecibosCanceladosxFechaPago() As SPNominaRecibosCanceladosxFechaPagoDataTable
        Get
            Return Me.tableSPNominaRecibosCanceladosxFechaPago
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPNominaMovimientoPercepciones() As SPNominaMovimientoPercepcionesDataTable
        Get
            Return Me.tableSPNominaMovimientoPercepciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPNominaMovimientoOtrosPagos() As SPNominaMovimientoOtrosPagosDataTable
        Get
            Return Me.tableSPNominaMovimientoOtrosPagos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPNominaMovimiento12() As SPNominaMovimiento12DataTable
        Get
            Return Me.tableSPNominaMovimiento12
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
        Dim cln As dsNomina = CType(MyBase.Clone,dsNomina)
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
            If (Not (ds.Tables("SPNominaMovimientoHorasExtra")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimientoHorasExtraDataTable(ds.Tables("SPNominaMovimientoHorasExtra")))
            End If
            If (Not (ds.Tables("SPNominaMovimientoIncapacidad")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimientoIncapacidadDataTable(ds.Tables("SPNominaMovimientoIncapacidad")))
            End If
            If (Not (ds.Tables("SPNominaMovimientoDeducciones")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimientoDeduccionesDataTable(ds.Tables("SPNominaMovimientoDeducciones")))
            End If
            If (Not (ds.Tables("SPNominaRecibosxFechaPago")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaRecibosxFechaPagoDataTable(ds.Tables("SPNominaRecibosxFechaPago")))
            End If
            If (Not (ds.Tables("SPNominaRecibosCanceladosxFechaPago")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaRecibosCanceladosxFechaPagoDataTable(ds.Tables("SPNominaRecibosCanceladosxFechaPago")))
            End If
            If (Not (ds.Tables("SPNominaMovimientoPercepciones")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimientoPercepcionesDataTable(ds.Tables("SPNominaMovimientoPercepciones")))
            End If
            If (Not (ds.Tables("SPNominaMovimientoOtrosPagos")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimientoOtrosPagosDataTable(ds.Tables("SPNominaMovimientoOtrosPagos")))
            End If
            If (Not (ds.Tables("SPNominaMovimiento12")) Is Nothing) Then
                MyBase.Tables.Add(New SPNominaMovimiento12DataTable(ds.Tables("SPNominaMovimiento12")))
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
        Me.tableSPNominaMovimientoHorasExtra = CType(MyBase.Tables("SPNominaMovimientoHorasExtra"),SPNominaMovimientoHorasExtraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPNominaMovimientoHorasExtra) Is Nothing) Then
                Me.tableSPNominaMovimientoHorasExtra.InitVars
            End If
        End If
        Me.tableSPNominaMovimientoIncapacidad = CType(MyBase.Tables("SPNominaMovimientoIncapacidad"),SPNominaMovimientoIncapacidadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPNominaMovimientoIncapacidad) Is Nothing) Then
                Me.tableSPNominaMovimientoIncapacidad.InitVars
            End If
        End If
        Me.tableSPNominaMovimientoDeducciones = CType(MyBase.Tables("SPNominaMovimientoDeducciones"),SPNominaMovimientoDeduccionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPNominaMovimientoDeducciones) Is Nothing) Then
                Me.tableSPNominaMovimientoDeducciones.InitVars
            End If
        End If
        Me.tableSPNominaRecibosxFechaPago = CType(MyBase.Tables("SPNominaRecibosxFechaPago"),SPNominaRecibosxFechaPagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPNominaRecibosxFechaPago) Is Nothing) Then
                Me.tableSPNominaRecibosxFechaPago.InitVars
            End If
        End If
        Me.tableSPNominaRecibosCanceladosxFechaPago = CType(MyBase.Tables("SPNominaRecibosCanceladosxFechaPago"),SPNominaRecibosCanceladosxFechaPagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPNominaRecibosCanceladosxFechaPago) Is Nothing) Then
                Me.tableSPNominaRecibosCanceladosxFechaPago.InitVars
            End If
        End If
        Me.tableSPNominaMovimientoPercepciones = CType(MyBase.Tables("SPNominaMovimientoPercepciones"),SPNominaMovimientoPercepcionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPNominaMovimientoPercepciones) Is Nothing) Then
                Me.tableSPNominaMovimientoPercepciones.InitVars
            End If
        End If
        Me.tableSPNominaMovimientoOtrosPagos = CType(MyBase.Tables("SPNominaMovimientoOtrosPagos"),SPNominaMovimientoOtrosPagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPNominaMovimientoOtrosPagos) Is Nothing) Then
                Me.tableSPNominaMovimientoOtrosPagos.InitVars
            End If
        End If
        Me.tableSPNominaMovimiento12 = CType(MyBase.Tables("SPNominaMovimiento12"),SPNominaMovimiento12DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPNominaMovimiento12) Is Nothing) Then
                Me.tableSPNominaMovimiento12.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsNomina"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsNomina.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSPNominaMovimientoHorasExtra = New SPNominaMovimientoHorasExtraDataTable()
        MyBase.Tables.Add(Me.tableSPNominaMovimientoHorasExtra)
        Me.tableSPNominaMovimientoIncapacidad = New SPNominaMovimientoIncapacidadDataTable()
        MyBase.Tables.Add(Me.tableSPNominaMovimientoIncapacidad)
        Me.tableSPNominaMovimientoDeducciones = New SPNominaMovimientoDeduccionesDataTable()
        MyBase.Tables.Add(Me.tableSPNominaMovimientoDeducciones)
        Me.tableSPNominaRecibosxFechaPago = New SPNominaRecibosxFechaPagoDataTable()
        MyBase.Tables.Add(Me.tableSPNominaRecibosxFechaPago)
        Me.tableSPNominaRecibosCanceladosxFechaPago = New SPNominaRecibosCanceladosxFechaPagoDataTable()
        MyBase.Tables.Add(Me.tableSPNominaRecibosCanceladosxFechaPago)
        Me.tableSPNominaMovimientoPercepciones = New SPNominaMovimientoPercepcionesDataTable()
        MyBase.Tables.Add(Me.tableSPNominaMovimientoPercepciones)
        Me.tableSPNominaMovimientoOtrosPagos = New SPNominaMovimientoOtrosPagosDataTable()
        MyBase.Tables.Add(Me.tableSPNominaMovimientoOtrosPagos)
        Me.tableSPNominaMovimiento12 = New SPNominaMovimiento12DataTable()
        MyBase.Tables.Add(Me.tableSPNominaMovimiento12)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPNominaMovimientoHorasExtra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPNominaMovimientoIncapacidad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPNominaMovimientoDeducciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPNominaRecibosxFechaPago() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPNominaRecibosCanceladosxFechaPago() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPNominaMovimientoPercepciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPNominaMovimientoOtrosPagos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPNominaMovimiento12() As Boolean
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
        Dim ds As dsNomina = New dsNomina()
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
    
    Public Delegate Sub SPNominaMovimientoHorasExtraRowChangeEventHandler(ByVal sender As Object, ByVal e As SPNominaMovimientoHorasExtraRowChangeEvent)
    
    Public Delegate Sub SPNominaMovimientoIncapacidadRowChangeEventHandler(ByVal sender As Object, ByVal e As SPNominaMovimientoIncapacidadRowChangeEvent)
    
    Public Delegate Sub SPNominaMovimientoDeduccionesRowChangeEventHandler(ByVal sender As Object, ByVal e As SPNominaMovimientoDeduccionesRowChangeEvent)
    
    Public Delegate Sub SPNominaRecibosxFechaPagoRowChangeEventHandler(ByVal sender As Object, ByVal e As SPNominaRecibosxFechaPagoRowChangeEvent)
    
    Public Delegate Sub SPNominaRecibosCanceladosxFechaPagoRowChangeEventHandler(ByVal sender As Object, ByVal e As SPNominaRecibosCanceladosxFechaPagoRowChangeEvent)
    
    Public Delegate Sub SPNominaMovimientoPercepcionesRowChangeEventHandler(ByVal sender As Object, ByVal e As SPNominaMovimientoPercepcionesRowChangeEvent)
    
    Public Delegate Sub SPNominaMovimientoOtrosPagosRowChangeEventHandler(ByVal sender As Object, ByVal e As SPNominaMovimientoOtrosPagosRowChangeEvent)
    
    Public Delegate Sub SPNominaMovimiento12RowChangeEventHandler(ByVal sender As Object, ByVal e As SPNominaMovimiento12RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPNominaMovimientoHorasExtraDataTable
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
            Me.TableName = "SPNominaMovimientoHorasExtra"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPNominaMovimientoHorasExtraRow
            Get
                Return CType(Me.Rows(index),SPNominaMovimientoHorasExtraRow)
            End Get
        End Property
        
        Public Event SPNominaMovimientoHorasExtraRowChanging As SPNominaMovimientoHorasExtraRowChangeEventHandler
        
        Public Event SPNominaMovimientoHorasExtraRowChanged As SPNominaMovimientoHorasExtraRowChangeEventHandler
        
        Public Event SPNominaMovimientoHorasExtraRowDeleting As SPNominaMovimientoHorasExtraRowChangeEventHandler
        
    End Class
    
End Class
