'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsReportes"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsReportes
    Inherits Global.System.Data.DataSet
    
    Private tableSPBitacoraComisionista As SPBitacoraComisionistaDataTable
    
    Private tableSPOperacionesCajaPorFecha As SPOperacionesCajaPorFechaDataTable
    
    Private tableSPLotesCaducos As SPLotesCaducosDataTable
    
    Private tableSPExistenciaTallaColor As SPExistenciaTallaColorDataTable
    
    Private tableSPComprobantesPagoEmitidosYCancelados As SPComprobantesPagoEmitidosYCanceladosDataTable
    
    Private tableSPClientesSinVentas As SPClientesSinVentasDataTable
    
    Private tableSPClientesNuevos As SPClientesNuevosDataTable
    
    Private tableSPContratosProximosVencer As SPContratosProximosVencerDataTable
    
    Private tableSPVentasArtesanos As SPVentasArtesanosDataTable
    
    Private tableSPVentasGlobalesAgrupadasPorCliente As SPVentasGlobalesAgrupadasPorClienteDataTable
    
    Private tableSPVentasProductosConExistencia As SPVentasProductosConExistenciaDataTable
    
    Private tableSPVentasProductosAgrupadasPorCliente As SPVentasProductosAgrupadasPorClienteDataTable
    
    Private tableSPVentasPorFamiliaAgrupado As SPVentasPorFamiliaAgrupadoDataTable
    
    Private tableSPSolicitudCancelacionesEmitidas As SPSolicitudCancelacionesEmitidasDataTable
    
    Private tableSPVentasNoCFDiPorFecha As SPVentasNoCFDiPorFechaDataTable
    
    Private tableSPReporteContabilidadInventarios As SPReporteContabilidadInventariosDataTable
    
    Private tableSPBitacoraCliente As SPBitacoraClienteDataTable
    
    Private tableSPReporteEspecialUtilidad As SPReporteEspecialUtilidadDataTable
    
    Private tableSPProductosMasVendidos As SPProductosMasVendidosDataTable
    
    Private tableSPPedidosPorFecha As SPPedidosPorFechaDataTable
    
    Private tableSPVentasProductosUnidadConversion As SPVentasProductosUnidadConversionDataTable
    
    Private tableSPCostoDeLoComprado As SPCostoDeLoCompradoDataTable
    
    Private tableSPProductosMasVendidosNuevo As SPProductosMasVendidosNuevoDataTable
    
    Private tableSPComprasMensuales As SPComprasMensualesDataTable
    
    Private tableSPCostoDeLoVendido As SPCostoDeLoVendidoDataTable
    
    Private tableSPreporteMejoresClientes As SPreporteMejoresClientesDataTable
    
    Private tableSPImprimeCodigoBarrasCompras As SPImprimeCodigoBarrasComprasDataTable
    
    Private tableSPMovimientosPorFamilia As SPMovimientosPorFamiliaDataTable
    
    Private tableSPReporteProductosConExistencia As SPReporteProductosConExistenciaDataTable
    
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
            If (Not (ds.Tables("SPBitacoraComisionista")) Is Nothing) Then
                MyBase.Tables.Add(New SPBitacoraComisionistaDataTable(ds.Tables("SPBitacoraComisionista")))
            End If
            If (Not (ds.Tables("SPOperacionesCajaPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPOperacionesCajaPorFechaDataTable(ds.Tables("SPOperacionesCajaPorFecha")))
            End If
            If (Not (ds.Tables("SPLotesCaducos")) Is Nothing) Then
                MyBase.Tables.Add(New SPLotesCaducosDataTable(ds.Tables("SPLotesCaducos")))
            End If
            If (Not (ds.Tables("SPExistenciaTallaColor")) Is Nothing) Then
                MyBase.Tables.Add(New SPExistenciaTallaColorDataTable(ds.Tables("SPExistenciaTallaColor")))
            End If
            If (Not (ds.Tables("SPComprobantesPagoEmitidosYCancelados")) Is Nothing) Then
                MyBase.Tables.Add(New SPComprobantesPagoEmitidosYCanceladosDataTable(ds.Tables("SPComprobantesPagoEmitidosYCancelados")))
            End If
            If (Not (ds.Tables("SPClientesSinVentas")) Is Nothing) Then
                MyBase.Tables.Add(New SPClientesSinVentasDataTable(ds.Tables("SPClientesSinVentas")))
            End If
            If (Not (ds.Tables("SPClientesNuevos")) Is Nothing) Then
                MyBase.Tables.Add(New SPClientesNuevosDataTable(ds.Tables("SPClientesNuevos")))
            End If
            If (Not (ds.Tables("SPContratosProximosVencer")) Is Nothing) Then
                MyBase.Tables.Add(New SPContratosProximosVencerDataTable(ds.Tables("SPContratosProximosVencer")))
            End If
            If (Not (ds.Tables("SPVentasArtesanos")) Is Nothing) Then
                MyBase.Tables.Add(New SPVentasArtesanosDataTable(ds.Tables("SPVentasArtesanos")))
            End If
            If (Not (ds.Tables("SPVentasGlobalesAgrupadasPorCliente")) Is Nothing) Then
                MyBase.Tables.Add(New SPVentasGlobalesAgrupadasPorClienteDataTable(ds.Tables("SPVentasGlobalesAgrupadasPorCliente")))
            End If
            If (Not (ds.Tables("SPVentasProductosConExistencia")) Is Nothing) Then
                MyBase.Tables.Add(New SPVentasProductosConExistenciaDataTable(ds.Tables("SPVentasProductosConExistencia")))
            End If
            If (Not (ds.Tables("SPVentasProductosAgrupadasPorCliente")) Is Nothing) Then
                MyBase.Tables.Add(New SPVentasProductosAgrupadasPorClienteDataTable(ds.Tables("SPVentasProductosAgrupadasPorCliente")))
            End If
            If (Not (ds.Tables("SPVentasPorFamiliaAgrupado")) Is Nothing) Then
                MyBase.Tables.Add(New SPVentasPorFamiliaAgrupadoDataTable(ds.Tables("SPVentasPorFamiliaAgrupado")))
            End If
            If (Not (ds.Tables("SPSolicitudCancelacionesEmitidas")) Is Nothing) Then
                MyBase.Tables.Add(New SPSolicitudCancelacionesEmitidasDataTable(ds.Tables("SPSolicitudCancelacionesEmitidas")))
            End If
            If (Not (ds.Tables("SPVentasNoCFDiPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPVentasNoCFDiPorFechaDataTable(ds.Tables("SPVentasNoCFDiPorFecha")))
            End If
            If (Not (ds.Tables("SPReporteContabilidadInventarios")) Is Nothing) Then
                MyBase.Tables.Add(New SPReporteContabilidadInventariosDataTable(ds.Tables("SPReporteContabilidadInventarios")))
            End If
            If (Not (ds.Tables("SPBitacoraCliente")) Is Nothing) Then
                MyBase.Tables.Add(New SPBitacoraClienteDataTable(ds.Tables("SPBitacoraCliente")))
            End If
            If (Not (ds.Tables("SPReporteEspecialUtilidad")) Is Nothing) Then
                MyBase.Tables.Add(New SPReporteEspecialUtilidadDataTable(ds.Tables("SPReporteEspecialUtilidad")))
            End If
            If (Not (ds.Tables("SPProductosMasVendidos")) Is Nothing) Then
                MyBase.Tables.Add(New SPProductosMasVendidosDataTable(ds.Tables("SPProductosMasVendidos")))
            End If
            If (Not (ds.Tables("SPPedidosPorFecha")) Is Nothing) Then
                MyBase.Tables.Add(New SPPedidosPorFechaDataTable(ds.Tables("SPPedidosPorFecha")))
            End If
            If (Not (ds.Tables("SPVentasProductosUnidadConversion")) Is Nothing) Then
                MyBase.Tables.Add(New SPVentasProductosUnidadConversionDataTable(ds.Tables("SPVentasProductosUnidadConversion")))
            End If
            If (Not (ds.Tables("SPCostoDeLoComprado")) Is Nothing) Then
                MyBase.Tables.Add(New SPCostoDeLoCompradoDataTable(ds.Tables("SPCostoDeLoComprado")))
            End If
            If (Not (ds.Tables("SPProductosMasVendidosNuevo")) Is Nothing) Then
                MyBase.Tables.Add(New SPProductosMasVendidosNuevoDataTable(ds.Tables("SPProductosMasVendidosNuevo")))
            End If
            If (Not (ds.Tables("SPComprasMensuales")) Is Nothing) Then
                MyBase.Tables.Add(New SPComprasMensualesDataTable(ds.Tables("SPComprasMensuales")))
            End If
            If (Not (ds.Tables("SPCostoDeLoVendido")) Is Nothing) Then
                MyBase.Tables.Add(New SPCostoDeLoVendidoDataTable(ds.Tables("SPCostoDeLoVendido")))
            End If
            If (Not (ds.Tables("SPreporteMejoresClientes")) Is Nothing) Then
                MyBase.Tables.Add(New SPreporteMejoresClientesDataTable(ds.Tables("SPreporteMejoresClientes")))
            End If
            If (Not (ds.Tables("SPImprimeCodigoBarrasCompras")) Is Nothing) Then
                MyBase.Tables.Add(New SPImprimeCodigoBarrasComprasDataTable(ds.Tables("SPImprimeCodigoBarrasCompras")))
            End If
            If (Not (ds.Tables("SPMovimientosPorFamilia")) Is Nothing) Then
                MyBase.Tables.Add(New SPMovimientosPorFamiliaDataTable(ds.Tables("SPMovimientosPorFamilia")))
            End If
            If (Not (ds.Tables("SPReporteProductosConExistencia")) Is Nothing) Then
                MyBase.Tables.Add(New SPReporteProductosConExistenciaDataTable(ds.Tables("SPReporteProductosConExistencia")))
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
    Public ReadOnly Property SPBitacoraComisionista() As SPBitacoraComisionistaDataTable
        Get
            Return Me.tableSPBitacoraComisionista
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPOperacionesCajaPorFecha() As SPOperacionesCajaPorFechaDataTable
        Get
            Return Me.tableSPOperacionesCajaPorFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPLotesCaducos() As SPLotesCaducosDataTable
        Get
            Return Me.tableSPLotesCaducos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPExistenciaTallaColor() As SPExistenciaTallaColorDataTable
        Get
            Return Me.tableSPExistenciaTallaColor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPComprobantesPagoEmitidosYCancelados() As SPComprobantesPagoEmitidosYCanceladosDataTable
        Get
            Return Me.tableSPComprobantesPagoEmitidosYCancelados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPClientesSinVentas() As SPClientesSinVentasDataTable
        Get
            Return Me.tableSPClientesSinVentas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPClientesNuevos() As SPClientesNuevosDataTable
        Get
            Return Me.tableSPClientesNuevos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPContratosProximosVencer() As SPContratosProximosVencerDataTable
        Get
            Return Me.tableSPContratosProximosVencer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVentasArtesanos() As SPVentasArtesanosDataTable
        Get
            Return Me.tableSPVentasArtesanos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVentasGlobalesAgrupadasPorCliente() As SPVentasGlobalesAgrupadasPorClienteDataTable
        Get
            Return Me.tableSPVentasGlobalesAgrupadasPorCliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVentasProductosConExistencia() As SPVentasProductosConExistenciaDataTable
        Get
            Return Me.tableSPVentasProductosConExistencia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVentasProductosAgrupadasPorCliente() As SPVentasProductosAgrupadasPorClienteDataTable
        Get
            Return Me.tableSPVentasProductosAgrupadasPorCliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVentasPorFamiliaAgrupado() As SPVentasPorFamiliaAgrupadoDataTable
        Get
            Return Me.tableSPVentasPorFamiliaAgrupado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPSolicitudCancelacionesEmitidas() As SPSolicitudCancelacionesEmitidasDataTable
        Get
            Return Me.tableSPSolicitudCancelacionesEmitidas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVentasNoCFDiPorFecha() As SPVentasNoCFDiPorFechaDataTable
        Get
            Return Me.tableSPVentasNoCFDiPorFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPReporteContabilidadInventarios() As SPReporteContabilidadInventariosDataTable
        Get
            Return Me.tableSPReporteContabilidadInventarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPBitacoraCliente() As SPBitacoraClienteDataTable
        Get
            Return Me.tableSPBitacoraCliente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPReporteEspecialUtilidad() As SPReporteEspecialUtilidadDataTable
        Get
            Return Me.tableSPReporteEspecialUtilidad
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPProductosMasVendidos() As SPProductosMasVendidosDataTable
        Get
            Return Me.tableSPProductosMasVendidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPPedidosPorFecha() As SPPedidosPorFechaDataTable
        Get
            Return Me.tableSPPedidosPorFecha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPVentasProductosUnidadConversion() As SPVentasProductosUnidadConversionDataTable
        Get
            Return Me.tableSPVentasProductosUnidadConversion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPCostoDeLoComprado() As SPCostoDeLoCompradoDataTable
        Get
            Return Me.tableSPCostoDeLoComprado
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPProductosMasVendidosNuevo() As SPProductosMasVendidosNuevoDataTable
        Get
            Return Me.tableSPProductosMasVendidosNuevo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPComprasMensuales() As SPComprasMensualesDataTable
        Get
            Return Me.tableSPComprasMensuales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPCostoDeLoVendido() As SPCostoDeLoVendidoDataTable
        Get
            Return Me.tableSPCostoDeLoVendido
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPreporteMejoresClientes() As SPreporteMejoresClientesDataTable
        Get
            Return Me.tableSPreporteMejoresClientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPImprimeCodigoBarrasCompras() As SPImprimeCodigoBarrasComprasDataTable
        Get
            Return Me.tableSPImprimeCodigoBarrasCompras
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPMovimientosPorFamilia() As SPMovimientosPorFamiliaDataTable
        Get
            Return Me.tableSPMovimientosPorFamilia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPReporteProductosConExistencia() As SPReporteProductosConExistenciaDataTable
        Get
            Return Me.tableSPReporteProductosConExistencia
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
        Dim cln As dsReportes = CType(MyBase.Clone,dsReportes)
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
    
End Class
