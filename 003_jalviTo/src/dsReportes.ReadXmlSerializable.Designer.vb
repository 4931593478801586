Option Strict Off
Option Explicit On

Partial Public Class dsReportes
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableSPBitacoraComisionista = CType(MyBase.Tables("SPBitacoraComisionista"),SPBitacoraComisionistaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPBitacoraComisionista) Is Nothing) Then
                Me.tableSPBitacoraComisionista.InitVars
            End If
        End If
        Me.tableSPOperacionesCajaPorFecha = CType(MyBase.Tables("SPOperacionesCajaPorFecha"),SPOperacionesCajaPorFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPOperacionesCajaPorFecha) Is Nothing) Then
                Me.tableSPOperacionesCajaPorFecha.InitVars
            End If
        End If
        Me.tableSPLotesCaducos = CType(MyBase.Tables("SPLotesCaducos"),SPLotesCaducosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPLotesCaducos) Is Nothing) Then
                Me.tableSPLotesCaducos.InitVars
            End If
        End If
        Me.tableSPExistenciaTallaColor = CType(MyBase.Tables("SPExistenciaTallaColor"),SPExistenciaTallaColorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPExistenciaTallaColor) Is Nothing) Then
                Me.tableSPExistenciaTallaColor.InitVars
            End If
        End If
        Me.tableSPComprobantesPagoEmitidosYCancelados = CType(MyBase.Tables("SPComprobantesPagoEmitidosYCancelados"),SPComprobantesPagoEmitidosYCanceladosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPComprobantesPagoEmitidosYCancelados) Is Nothing) Then
                Me.tableSPComprobantesPagoEmitidosYCancelados.InitVars
            End If
        End If
        Me.tableSPClientesSinVentas = CType(MyBase.Tables("SPClientesSinVentas"),SPClientesSinVentasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPClientesSinVentas) Is Nothing) Then
                Me.tableSPClientesSinVentas.InitVars
            End If
        End If
        Me.tableSPClientesNuevos = CType(MyBase.Tables("SPClientesNuevos"),SPClientesNuevosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPClientesNuevos) Is Nothing) Then
                Me.tableSPClientesNuevos.InitVars
            End If
        End If
        Me.tableSPContratosProximosVencer = CType(MyBase.Tables("SPContratosProximosVencer"),SPContratosProximosVencerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPContratosProximosVencer) Is Nothing) Then
                Me.tableSPContratosProximosVencer.InitVars
            End If
        End If
        Me.tableSPVentasArtesanos = CType(MyBase.Tables("SPVentasArtesanos"),SPVentasArtesanosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVentasArtesanos) Is Nothing) Then
                Me.tableSPVentasArtesanos.InitVars
            End If
        End If
        Me.tableSPVentasGlobalesAgrupadasPorCliente = CType(MyBase.Tables("SPVentasGlobalesAgrupadasPorCliente"),SPVentasGlobalesAgrupadasPorClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVentasGlobalesAgrupadasPorCliente) Is Nothing) Then
                Me.tableSPVentasGlobalesAgrupadasPorCliente.InitVars
            End If
        End If
        Me.tableSPVentasProductosConExistencia = CType(MyBase.Tables("SPVentasProductosConExistencia"),SPVentasProductosConExistenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVentasProductosConExistencia) Is Nothing) Then
                Me.tableSPVentasProductosConExistencia.InitVars
            End If
        End If
        Me.tableSPVentasProductosAgrupadasPorCliente = CType(MyBase.Tables("SPVentasProductosAgrupadasPorCliente"),SPVentasProductosAgrupadasPorClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVentasProductosAgrupadasPorCliente) Is Nothing) Then
                Me.tableSPVentasProductosAgrupadasPorCliente.InitVars
            End If
        End If
        Me.tableSPVentasPorFamiliaAgrupado = CType(MyBase.Tables("SPVentasPorFamiliaAgrupado"),SPVentasPorFamiliaAgrupadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVentasPorFamiliaAgrupado) Is Nothing) Then
                Me.tableSPVentasPorFamiliaAgrupado.InitVars
            End If
        End If
        Me.tableSPSolicitudCancelacionesEmitidas = CType(MyBase.Tables("SPSolicitudCancelacionesEmitidas"),SPSolicitudCancelacionesEmitidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPSolicitudCancelacionesEmitidas) Is Nothing) Then
                Me.tableSPSolicitudCancelacionesEmitidas.InitVars
            End If
        End If
        Me.tableSPVentasNoCFDiPorFecha = CType(MyBase.Tables("SPVentasNoCFDiPorFecha"),SPVentasNoCFDiPorFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVentasNoCFDiPorFecha) Is Nothing) Then
                Me.tableSPVentasNoCFDiPorFecha.InitVars
            End If
        End If
        Me.tableSPReporteContabilidadInventarios = CType(MyBase.Tables("SPReporteContabilidadInventarios"),SPReporteContabilidadInventariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPReporteContabilidadInventarios) Is Nothing) Then
                Me.tableSPReporteContabilidadInventarios.InitVars
            End If
        End If
        Me.tableSPBitacoraCliente = CType(MyBase.Tables("SPBitacoraCliente"),SPBitacoraClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPBitacoraCliente) Is Nothing) Then
                Me.tableSPBitacoraCliente.InitVars
            End If
        End If
        Me.tableSPReporteEspecialUtilidad = CType(MyBase.Tables("SPReporteEspecialUtilidad"),SPReporteEspecialUtilidadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPReporteEspecialUtilidad) Is Nothing) Then
                Me.tableSPReporteEspecialUtilidad.InitVars
            End If
        End If
        Me.tableSPProductosMasVendidos = CType(MyBase.Tables("SPProductosMasVendidos"),SPProductosMasVendidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPProductosMasVendidos) Is Nothing) Then
                Me.tableSPProductosMasVendidos.InitVars
            End If
        End If
        Me.tableSPPedidosPorFecha = CType(MyBase.Tables("SPPedidosPorFecha"),SPPedidosPorFechaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPPedidosPorFecha) Is Nothing) Then
                Me.tableSPPedidosPorFecha.InitVars
            End If
        End If
        Me.tableSPVentasProductosUnidadConversion = CType(MyBase.Tables("SPVentasProductosUnidadConversion"),SPVentasProductosUnidadConversionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPVentasProductosUnidadConversion) Is Nothing) Then
                Me.tableSPVentasProductosUnidadConversion.InitVars
            End If
        End If
        Me.tableSPCostoDeLoComprado = CType(MyBase.Tables("SPCostoDeLoComprado"),SPCostoDeLoCompradoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPCostoDeLoComprado) Is Nothing) Then
                Me.tableSPCostoDeLoComprado.InitVars
            End If
        End If
        Me.tableSPProductosMasVendidosNuevo = CType(MyBase.Tables("SPProductosMasVendidosNuevo"),SPProductosMasVendidosNuevoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPProductosMasVendidosNuevo) Is Nothing) Then
                Me.tableSPProductosMasVendidosNuevo.InitVars
            End If
        End If
        Me.tableSPComprasMensuales = CType(MyBase.Tables("SPComprasMensuales"),SPComprasMensualesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPComprasMensuales) Is Nothing) Then
                Me.tableSPComprasMensuales.InitVars
            End If
        End If
        Me.tableSPCostoDeLoVendido = CType(MyBase.Tables("SPCostoDeLoVendido"),SPCostoDeLoVendidoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPCostoDeLoVendido) Is Nothing) Then
                Me.tableSPCostoDeLoVendido.InitVars
            End If
        End If
        Me.tableSPreporteMejoresClientes = CType(MyBase.Tables("SPreporteMejoresClientes"),SPreporteMejoresClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPreporteMejoresClientes) Is Nothing) Then
                Me.tableSPreporteMejoresClientes.InitVars
            End If
        End If
        Me.tableSPImprimeCodigoBarrasCompras = CType(MyBase.Tables("SPImprimeCodigoBarrasCompras"),SPImprimeCodigoBarrasComprasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPImprimeCodigoBarrasCompras) Is Nothing) Then
                Me.tableSPImprimeCodigoBarrasCompras.InitVars
            End If
        End If
        Me.tableSPMovimientosPorFamilia = CType(MyBase.Tables("SPMovimientosPorFamilia"),SPMovimientosPorFamiliaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPMovimientosPorFamilia) Is Nothing) Then
                Me.tableSPMovimientosPorFamilia.InitVars
            End If
        End If
        Me.tableSPReporteProductosConExistencia = CType(MyBase.Tables("SPReporteProductosConExistencia"),SPReporteProductosConExistenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPReporteProductosConExistencia) Is Nothing) Then
                Me.tableSPReporteProductosConExistencia.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsReportes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsReportes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSPBitacoraComisionista = New SPBitacoraComisionistaDataTable
        MyBase.Tables.Add(Me.tableSPBitacoraComisionista)
        Me.tableSPOperacionesCajaPorFecha = New SPOperacionesCajaPorFechaDataTable
        MyBase.Tables.Add(Me.tableSPOperacionesCajaPorFecha)
        Me.tableSPLotesCaducos = New SPLotesCaducosDataTable
        MyBase.Tables.Add(Me.tableSPLotesCaducos)
        Me.tableSPExistenciaTallaColor = New SPExistenciaTallaColorDataTable
        MyBase.Tables.Add(Me.tableSPExistenciaTallaColor)
        Me.tableSPComprobantesPagoEmitidosYCancelados = New SPComprobantesPagoEmitidosYCanceladosDataTable
        MyBase.Tables.Add(Me.tableSPComprobantesPagoEmitidosYCancelados)
        Me.tableSPClientesSinVentas = New SPClientesSinVentasDataTable
        MyBase.Tables.Add(Me.tableSPClientesSinVentas)
        Me.tableSPClientesNuevos = New SPClientesNuevosDataTable
        MyBase.Tables.Add(Me.tableSPClientesNuevos)
        Me.tableSPContratosProximosVencer = New SPContratosProximosVencerDataTable
        MyBase.Tables.Add(Me.tableSPContratosProximosVencer)
        Me.tableSPVentasArtesanos = New SPVentasArtesanosDataTable
        MyBase.Tables.Add(Me.tableSPVentasArtesanos)
        Me.tableSPVentasGlobalesAgrupadasPorCliente = New SPVentasGlobalesAgrupadasPorClienteDataTable
        MyBase.Tables.Add(Me.tableSPVentasGlobalesAgrupadasPorCliente)
        Me.tableSPVentasProductosConExistencia = New SPVentasProductosConExistenciaDataTable
        MyBase.Tables.Add(Me.tableSPVentasProductosConExistencia)
        Me.tableSPVentasProductosAgrupadasPorCliente = New SPVentasProductosAgrupadasPorClienteDataTable
        MyBase.Tables.Add(Me.tableSPVentasProductosAgrupadasPorCliente)
        Me.tableSPVentasPorFamiliaAgrupado = New SPVentasPorFamiliaAgrupadoDataTable
        MyBase.Tables.Add(Me.tableSPVentasPorFamiliaAgrupado)
        Me.tableSPSolicitudCancelacionesEmitidas = New SPSolicitudCancelacionesEmitidasDataTable
        MyBase.Tables.Add(Me.tableSPSolicitudCancelacionesEmitidas)
        Me.tableSPVentasNoCFDiPorFecha = New SPVentasNoCFDiPorFechaDataTable
        MyBase.Tables.Add(Me.tableSPVentasNoCFDiPorFecha)
        Me.tableSPReporteContabilidadInventarios = New SPReporteContabilidadInventariosDataTable
        MyBase.Tables.Add(Me.tableSPReporteContabilidadInventarios)
        Me.tableSPBitacoraCliente = New SPBitacoraClienteDataTable
        MyBase.Tables.Add(Me.tableSPBitacoraCliente)
        Me.tableSPReporteEspecialUtilidad = New SPReporteEspecialUtilidadDataTable
        MyBase.Tables.Add(Me.tableSPReporteEspecialUtilidad)
        Me.tableSPProductosMasVendidos = New SPProductosMasVendidosDataTable
        MyBase.Tables.Add(Me.tableSPProductosMasVendidos)
        Me.tableSPPedidosPorFecha = New SPPedidosPorFechaDataTable
        MyBase.Tables.Add(Me.tableSPPedidosPorFecha)
        Me.tableSPVentasProductosUnidadConversion = New SPVentasProductosUnidadConversionDataTable
        MyBase.Tables.Add(Me.tableSPVentasProductosUnidadConversion)
        Me.tableSPCostoDeLoComprado = New SPCostoDeLoCompradoDataTable
        MyBase.Tables.Add(Me.tableSPCostoDeLoComprado)
        Me.tableSPProductosMasVendidosNuevo = New SPProductosMasVendidosNuevoDataTable
        MyBase.Tables.Add(Me.tableSPProductosMasVendidosNuevo)
        Me.tableSPComprasMensuales = New SPComprasMensualesDataTable
        MyBase.Tables.Add(Me.tableSPComprasMensuales)
        Me.tableSPCostoDeLoVendido = New SPCostoDeLoVendidoDataTable
        MyBase.Tables.Add(Me.tableSPCostoDeLoVendido)
        Me.tableSPreporteMejoresClientes = New SPreporteMejoresClientesDataTable
        MyBase.Tables.Add(Me.tableSPreporteMejoresClientes)
        Me.tableSPImprimeCodigoBarrasCompras = New SPImprimeCodigoBarrasComprasDataTable
        MyBase.Tables.Add(Me.tableSPImprimeCodigoBarrasCompras)
        Me.tableSPMovimientosPorFamilia = New SPMovimientosPorFamiliaDataTable
        MyBase.Tables.Add(Me.tableSPMovimientosPorFamilia)
        Me.tableSPReporteProductosConExistencia = New SPReporteProductosConExistenciaDataTable
        MyBase.Tables.Add(Me.tableSPReporteProductosConExistencia)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPBitacoraComisionista() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPOperacionesCajaPorFecha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPLotesCaducos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPExistenciaTallaColor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPComprobantesPagoEmitidosYCancelados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPClientesSinVentas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPClientesNuevos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPContratosProximosVencer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVentasArtesanos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVentasGlobalesAgrupadasPorCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVentasProductosConExistencia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVentasProductosAgrupadasPorCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVentasPorFamiliaAgrupado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPSolicitudCancelacionesEmitidas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVentasNoCFDiPorFecha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPReporteContabilidadInventarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPBitacoraCliente() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPReporteEspecialUtilidad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPProductosMasVendidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPPedidosPorFecha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPVentasProductosUnidadConversion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPCostoDeLoComprado() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPProductosMasVendidosNuevo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPComprasMensuales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPCostoDeLoVendido() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPreporteMejoresClientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPImprimeCodigoBarrasCompras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPMovimientosPorFamilia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSPReporteProductosConExistencia() As Boolean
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
        Dim ds As dsReportes = New dsReportes
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
