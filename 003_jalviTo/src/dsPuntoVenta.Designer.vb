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
 Global.System.Xml.Serialization.XmlRootAttribute("dsPuntoVenta"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsPuntoVenta
    Inherits Global.System.Data.DataSet
    
    Private tableSPCorteZTicket As SPCorteZTicketDataTable
    
    Private tableSPCuentaTicket As SPCuentaTicketDataTable
    
    Private tableSPTicketFormaPago As SPTicketFormaPagoDataTable
    
    Private tableSPReportePuntoVentaProductosVendidos As SPReportePuntoVentaProductosVendidosDataTable
    
    Private tableSPImprimeOperacionCaja As SPImprimeOperacionCajaDataTable
    
    Private tableSPBilletes As SPBilletesDataTable
    
    Private tableSPMedicamentosReceta As SPMedicamentosRecetaDataTable
    
    Private tableSPOperacionesCaja As SPOperacionesCajaDataTable
    
    Private tableSPVentasParaRutas As SPVentasParaRutasDataTable
    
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
            If (Not (ds.Tables("SPCorteZTicket")) Is Nothing) Then
                MyBase.Tables.Add(New SPCorteZTicketDataTable(ds.Tables("SPCorteZTicket")))
            End If
            If (Not (ds.Tables("SPCuentaTicket")) Is Nothing) Then
                MyBase.Tables.Add(New SPCuentaTicketDataTable(ds.Tables("SPCuentaTicket")))
            End If
            If (Not (ds.Tables("SPTicketFormaPago")) Is Nothing) Then
                MyBase.Tables.Add(New SPTicketFormaPagoDataTable(ds.Tables("SPTicketFormaPago")))
            End If
            If (Not (ds.Tables("SPReportePuntoVentaProductosVendidos")) Is Nothing) Then
                MyBase.Tables.Add(New SPReportePuntoVentaProductosVendidosDataTable(ds.Tables("SPReportePuntoVentaProductosVendidos")))
            End If
            If (Not (ds.Tables("SPImprimeOperacionCaja")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimeOperacionCajaDataTable(ds.Tables("SPImprimeOperacionCaja")))
            End If
            If (Not (ds.Tables("SPBilletes")) Is Nothing) Then
                MyBase.Tables.Add(New SPBilletesDataTable(ds.Tables("SPBilletes")))
            End If
            If (Not (ds.Tables("SPMedicamentosReceta")) Is Nothing) Then
                MyBase.Tables.Add(New SPMedicamentosRecetaDataTable(ds.Tables("SPMedicamentosReceta")))
            End If
            If (Not (ds.Tables("SPOperacionesCaja")) Is Nothing) Then
                MyBase.Tables.Add(New SPOperacionesCajaDataTable(ds.Tables("SPOperacionesCaja")))
            End If
            If (Not (ds.Tables("SPVentasParaRutas")) Is Nothing) Then
                MyBase.Tables.Add(New SPVentasParaRutasDataTable(ds.Tables("SPVentasParaRutas")))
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
    Public ReadOnly Property SPCorteZTicket() As SPCorteZTicketDataTable
        Get
            Return Me.tableSPCorteZTicket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPCuentaTicket() As SPCuentaTicketDataTable
        Get
            Return Me.tableSPCuentaTicket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPTicketFormaPago() As SPTicketFormaPagoDataTable
        Get
            Return Me.tableSPTicketFormaPago
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPReportePuntoVentaProductosVendidos() As SPReportePuntoVentaProductosVendidosDataTable
        Get
            Return Me.tableSPReportePuntoVentaProductosVendidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPImprimeOperacionCaja() As SPImprimeOperacionCajaDataTable
        Get
            Return Me.tableSPImprimeOperacionCaja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPBilletes() As SPBilletesDataTable
        Get
            Return Me.tableSPBilletes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPMedicamentosReceta() As SPMedicamentosRecetaDataTable
        Get
            Return Me.tableSPMedicamentosReceta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPOperacionesCaja() As SPOperacionesCajaDataTable
        Get
            Return Me.tableSPOperacionesCaja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVentasParaRutas() As SPVentasParaRutasDataTable
        Get
            Return Me.tableSPVentasParaRutas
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
        Dim cln As dsPuntoVenta = CType(MyBase.Clone,dsPuntoVenta)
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
            If (Not (ds.Tables("SPCorteZTicket")) Is Nothing) Then
                MyBase.Tables.Add(New SPCorteZTicketDataTable(ds.Tables("SPCorteZTicket")))
            End If
            If (Not (ds.Tables("SPCuentaTicket")) Is Nothing) Then
                MyBase.Tables.Add(New SPCuentaTicketDataTable(ds.Tables("SPCuentaTicket")))
            End If
            If (Not (ds.Tables("SPTicketFormaPago")) Is Nothing) Then
                MyBase.Tables.Add(New SPTicketFormaPagoDataTable(ds.Tables("SPTicketFormaPago")))
            End If
            If (Not (ds.Tables("SPReportePuntoVentaProductosVendidos")) Is Nothing) Then
                MyBase.Tables.Add(New SPReportePuntoVentaProductosVendidosDataTable(ds.Tables("SPReportePuntoVentaProductosVendidos")))
            End If
            If (Not (ds.Tables("SPImprimeOperacionCaja")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimeOperacionCajaDataTable(ds.Tables("SPImprimeOperacionCaja")))
            End If
            If (Not (ds.Tables("SPBilletes")) Is Nothing) Then
                MyBase.Tables.Add(New SPBilletesDataTable(ds.Tables("SPBilletes")))
            End If
            If (Not (ds.Tables("SPMedicamentosReceta")) Is Nothing) Then
                MyBase.Tables.Add(New SPMedicamentosRecetaDataTable(ds.Tables("SPMedicamentosReceta")))
            End If
            If (Not (ds.Tables("SPOperacionesCaja")) Is Nothing) Then
                MyBase.Tables.Add(New SPOperacionesCajaDataTable(ds.Tables("SPOperacionesCaja")))
            End If
            If (Not (ds.Tables("SPVentasParaRutas")) Is Nothing) Then
                MyBase.Tables.Add(New SPVentasParaRutasDataTable(ds.Tables("SPVentasParaRutas")))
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
        Me.tableSPCorteZTicket = CType(MyBase.Tables("SPCorteZTicket"),SPCorteZTicketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPCorteZTicket) Is Nothing) Then
                Me.tableSPCorteZTicket.InitVars
            End If
        End If
        Me.tableSPCuentaTicket = CType(MyBase.Tables("SPCuentaTicket"),SPCuentaTicketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPCuentaTicket) Is Nothing) Then
                Me.tableSPCuentaTicket.InitVars
            End If
        End If
        Me.tableSPTicketFormaPago = CType(MyBase.Tables("SPTicketFormaPago"),SPTicketFormaPagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPTicketFormaPago) Is Nothing) Then
                Me.tableSPTicketFormaPago.InitVars
            End If
        End If
        Me.tableSPReportePuntoVentaProductosVendidos = CType(MyBase.Tables("SPReportePuntoVentaProductosVendidos"),SPReportePuntoVentaProductosVendidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPReportePuntoVentaProductosVendidos) Is Nothing) Then
                Me.tableSPReportePuntoVentaProductosVendidos.InitVars
            End If
        End If
        Me.tableSPImprimeOperacionCaja = CType(MyBase.Tables("SPImprimeOperacionCaja"),SPImprimeOperacionCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPImprimeOperacionCaja) Is Nothing) Then
                Me.tableSPImprimeOperacionCaja.InitVars
            End If
        End If
        Me.tableSPBilletes = CType(MyBase.Tables("SPBilletes"),SPBilletesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPBilletes) Is Nothing) Then
                Me.tableSPBilletes.InitVars
            End If
        End If
        Me.tableSPMedicamentosReceta = CType(MyBase.Tables("SPMedicamentosReceta"),SPMedicamentosRecetaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPMedicamentosReceta) Is Nothing) Then
                Me.tableSPMedicamentosReceta.InitVars
            End If
        End If
        Me.tableSPOperacionesCaja = CType(MyBase.Tables("SPOperacionesCaja"),SPOperacionesCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPOperacionesCaja) Is Nothing) Then
                Me.tableSPOperacionesCaja.InitVars
            End If
        End If
        Me.tableSPVentasParaRutas = CType(MyBase.Tables("SPVentasParaRutas"),SPVentasParaRutasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVentasParaRutas) Is Nothing) Then
                Me.tableSPVentasParaRutas.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsPuntoVenta"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsPuntoVenta.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSPCorteZTicket = New SPCorteZTicketDataTable()
        MyBase.Tables.Add(Me.tableSPCorteZTicket)
        Me.tableSPCuentaTicket = New SPCuentaTicketDataTable()
        MyBase.Tables.Add(Me.tableSPCuentaTicket)
        Me.tableSPTicketFormaPago = New SPTicketFormaPagoDataTable()
        MyBase.Tables.Add(Me.tableSPTicketFormaPago)
        Me.tableSPReportePuntoVentaProductosVendidos = New SPReportePuntoVentaProductosVendidosDataTable()
        MyBase.Tables.Add(Me.tableSPReportePuntoVentaProductosVendidos)
        Me.tableSPImprimeOperacionCaja = New SPImprimeOperacionCajaDataTable()
        MyBase.Tables.Add(Me.tableSPImprimeOperacionCaja)
        Me.tableSPBilletes = New SPBilletesDataTable()
        MyBase.Tables.Add(Me.tableSPBilletes)
        Me.tableSPMedicamentosReceta = New SPMedicamentosRecetaDataTable()
        MyBase.Tables.Add(Me.tableSPMedicamentosReceta)
        Me.tableSPOperacionesCaja = New SPOperacionesCajaDataTable()
        MyBase.Tables.Add(Me.tableSPOperacionesCaja)
        Me.tableSPVentasParaRutas = New SPVentasParaRutasDataTable()
        MyBase.Tables.Add(Me.tableSPVentasParaRutas)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPCorteZTicket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPCuentaTicket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPTicketFormaPago() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPReportePuntoVentaProductosVendidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPImprimeOperacionCaja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPBilletes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPMedicamentosReceta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPOperacionesCaja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVentasParaRutas() As Boolean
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
        Dim ds As dsPuntoVenta = New dsPuntoVenta()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPCorteZTicketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnTipoDocumento As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnCobrado As Global.System.Data.DataColumn
        
        Private columnSaldo As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnMetodoPago As Global.System.Data.DataColumn
        
        Private columnFormaPago As Global.System.Data.DataColumn
        
        Private columnCondicionesPago As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnLogotipo As Global.System.Data.DataColumn
        
        Private columnFacturado As Global.System.Data.DataColumn
        
        Private columnFechaInicial As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        Private columnidUsuario As Global.System.Data.DataColumn
        
        Private columnUsuario As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPCorteZTicket"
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
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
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
        Public ReadOnly Property CobradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCobrado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetodoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodoPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CondicionesPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondicionesPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogotipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogotipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FacturadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturado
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
        Public ReadOnly Property idUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SPCorteZTicketRowChanging As SPCorteZTicketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SPCorteZTicketRowChanged As SPCorteZTicketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SPCorteZTicketRowDeleting As SPCorteZTicketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SPCorteZTicketRowDeleted As SPCorteZTicketRowChangeEventHandler
        
    End Class
    
End Class
