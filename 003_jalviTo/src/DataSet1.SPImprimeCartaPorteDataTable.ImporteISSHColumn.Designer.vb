Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeCartaPorteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteISSHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteISSH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetodoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodoPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SelloSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelloSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property noCertificadoSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnoCertificadoSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaTimbradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaTimbrado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoBarras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IvaVigenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaVigente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RetencionIvaVigenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetencionIvaVigente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RetencionISRVigenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetencionISRVigente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CedulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCedula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoCambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCambio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DomicilioRemitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomicilioRemitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCremitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCremitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DomicilioDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomicilioDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConductorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConductor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlacasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrdenCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdenCompra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlantaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumCtaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCtaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LugarExpedicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugarExpedicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsoCFDiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsoCFDi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveProdServColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveProdServ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetISRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetISR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetIvaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetIvaDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoRetISRDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoRetISRDetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoIVADetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoIVADetalle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcientoIEPSDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoIEPSDetalle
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPImprimeCartaPorteRow
            Get
                Return CType(Me.Rows(index),SPImprimeCartaPorteRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPImprimeCartaPorteRow(ByVal row As SPImprimeCartaPorteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPImprimeCartaPorteRow( _
                    ByVal Serie As String,  _
                    ByVal Folio As Integer,  _
                    ByVal Fecha As Date,  _
                    ByVal SerieCertificado As String,  _
                    ByVal CadenaOriginal As String,  _
                    ByVal CadenaOriginalTFD As String,  _
                    ByVal SelloDigital As String,  _
                    ByVal PorcentajeDescuento As Decimal,  _
                    ByVal SubTotalAntesDescuento As Decimal,  _
                    ByVal ImporteDescuento As Decimal,  _
                    ByVal ImporteIVA As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal DatosEnvio As String,  _
                    ByVal Cantidad As Decimal,  _
                    ByVal PrecioFinal As Decimal,  _
                    ByVal PrecioInicial As Decimal,  _
                    ByVal DetallePorcentajeDescuento As Decimal,  _
                    ByVal DetalleImporteIVA As Decimal,  _
                    ByVal ClienteNombre As String,  _
                    ByVal DireccionCliente As String,  _
                    ByVal EmisorNombre As String,  _
                    ByVal DireccionEmisor As String,  _
                    ByVal EmisorTelefonos As String,  _
                    ByVal Emisoremail As String,  _
                    ByVal EmisorPaginaWeb As String,  _
                    ByVal Producto As String,  _
                    ByVal ObservacionesProducto As String,  _
                    ByVal UnidadMedida As String,  _
                    ByVal Logotipo() As Byte,  _
                    ByVal idTipoDocumento As Integer,  _
                    ByVal TipoDocumento As String,  _
                    ByVal TotalLetras As String,  _
                    ByVal ExpedicionDireccion As String,  _
                    ByVal Leyenda As String,  _
                    ByVal RetencionIVA As Decimal,  _
                    ByVal RetencionISR As Decimal,  _
                    ByVal ImporteIEPS As Decimal,  _
                    ByVal ImporteIMCD As Decimal,  _
                    ByVal ImporteISSH As Decimal,  _
                    ByVal Identificador As String,  _
                    ByVal Municipio As String,  _
                    ByVal Localidad As String,  _
                    ByVal Estado As String,  _
                    ByVal FormaPago As String,  _
                    ByVal MetodoPago As String,  _
                    ByVal FechaSAT As Date,  _
                    ByVal UUID As String,  _
                    ByVal SelloSAT As String,  _
                    ByVal noCertificadoSAT As String,  _
                    ByVal FechaTimbrado As String,  _
                    ByVal CodigoBarras() As Byte,  _
                    ByVal IvaVigente As Decimal,  _
                    ByVal RetencionIvaVigente As Decimal,  _
                    ByVal RetencionISRVigente As Decimal,  _
                    ByVal Cedula() As Byte,  _
                    ByVal TipoCambio As Decimal,  _
                    ByVal Remitente As String,  _
                    ByVal DomicilioRemitente As String,  _
                    ByVal RFCremitente As String,  _
                    ByVal Destinatario As String,  _
                    ByVal DomicilioDestinatario As String,  _
                    ByVal RFCDestinatario As String,  _
                    ByVal Conductor As String,  _
                    ByVal Placas As String,  _
                    ByVal OrdenCompra As String,  _
                    ByVal Referencia As String,  _
                    ByVal Partida As String,  _
                    ByVal Planta As String,  _
                    ByVal NumCtaPago As String,  _
                    ByVal _Alias As String,  _
                    ByVal LugarExpedicion As String,  _
                    ByVal UsoCFDi As String,  _
                    ByVal Moneda As String,  _
                    ByVal ClaveProdServ As String,  _
                    ByVal PorcientoRetIva As Decimal,  _
                    ByVal PorcientoRetISR As Decimal,  _
                    ByVal PorcientoRetIvaDetalle As Decimal,  _
                    ByVal PorcientoRetISRDetalle As Decimal,  _
                    ByVal PorcientoIVADetalle As Decimal,  _
                    ByVal PorcientoIEPSDetalle As Decimal) As SPImprimeCartaPorteRow
            Dim rowSPImprimeCartaPorteRow As SPImprimeCartaPorteRow = CType(Me.NewRow,SPImprimeCartaPorteRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Folio, Fecha, SerieCertificado, CadenaOriginal, CadenaOriginalTFD, SelloDigital, PorcentajeDescuento, SubTotalAntesDescuento, ImporteDescuento, ImporteIVA, Total, DatosEnvio, Cantidad, PrecioFinal, PrecioInicial, DetallePorcentajeDescuento, DetalleImporteIVA, ClienteNombre, DireccionCliente, EmisorNombre, DireccionEmisor, EmisorTelefonos, Emisoremail, EmisorPaginaWeb, Producto, ObservacionesProducto, UnidadMedida, Logotipo, idTipoDocumento, TipoDocumento, TotalLetras, ExpedicionDireccion, Leyenda, RetencionIVA, RetencionISR, ImporteIEPS, ImporteIMCD, ImporteISSH, Identificador, Municipio, Localidad, Estado, FormaPago, MetodoPago, FechaSAT, UUID, SelloSAT, noCertificadoSAT, FechaTimbrado, CodigoBarras, IvaVigente, RetencionIvaVigente, RetencionISRVigente, Cedula, TipoCambio, Remitente, DomicilioRemitente, RFCremitente, Destinatario, DomicilioDestinatario, RFCDestinatario, Conductor, Placas, OrdenCompra, Referencia, Partida, Planta, NumCtaPago, _Alias, LugarExpedicion, UsoCFDi, Moneda, ClaveProdServ, PorcientoRetIva, PorcientoRetISR, PorcientoRetIvaDetalle, PorcientoRetISRDetalle, PorcientoIVADetalle, PorcientoIEPSDetalle}
            rowSPImprimeCartaPorteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPImprimeCartaPorteRow)
            Return rowSPImprimeCartaPorteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPImprimeCartaPorteDataTable = CType(MyBase.Clone,SPImprimeCartaPorteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPImprimeCartaPorteDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnSerieCertificado = MyBase.Columns("SerieCertificado")
            Me.columnCadenaOriginal = MyBase.Columns("CadenaOriginal")
            Me.columnCadenaOriginalTFD = MyBase.Columns("CadenaOriginalTFD")
            Me.columnSelloDigital = MyBase.Columns("SelloDigital")
            Me.columnPorcentajeDescuento = MyBase.Columns("PorcentajeDescuento")
            Me.columnSubTotalAntesDescuento = MyBase.Columns("SubTotalAntesDescuento")
            Me.columnImporteDescuento = MyBase.Columns("ImporteDescuento")
            Me.columnImporteIVA = MyBase.Columns("ImporteIVA")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnDatosEnvio = MyBase.Columns("DatosEnvio")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnPrecioFinal = MyBase.Columns("PrecioFinal")
            Me.columnPrecioInicial = MyBase.Columns("PrecioInicial")
            Me.columnDetallePorcentajeDescuento = MyBase.Columns("DetallePorcentajeDescuento")
            Me.columnDetalleImporteIVA = MyBase.Columns("DetalleImporteIVA")
            Me.columnClienteNombre = MyBase.Columns("ClienteNombre")
            Me.columnDireccionCliente = MyBase.Columns("DireccionCliente")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnDireccionEmisor = MyBase.Columns("DireccionEmisor")
            Me.columnEmisorTelefonos = MyBase.Columns("EmisorTelefonos")
            Me.columnEmisoremail = MyBase.Columns("Emisoremail")
            Me.columnEmisorPaginaWeb = MyBase.Columns("EmisorPaginaWeb")
            Me.columnProducto = MyBase.Columns("Producto")
            Me.columnObservacionesProducto = MyBase.Columns("ObservacionesProducto")
            Me.columnUnidadMedida = MyBase.Columns("UnidadMedida")
            Me.columnLogotipo = MyBase.Columns("Logotipo")
            Me.columnidTipoDocumento = MyBase.Columns("idTipoDocumento")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnTotalLetras = MyBase.Columns("TotalLetras")
            Me.columnExpedicionDireccion = MyBase.Columns("ExpedicionDireccion")
            Me.columnLeyenda = MyBase.Columns("Leyenda")
            Me.columnRetencionIVA = MyBase.Columns("RetencionIVA")
            Me.columnRetencionISR = MyBase.Columns("RetencionISR")
            Me.columnImporteIEPS = MyBase.Columns("ImporteIEPS")
            Me.columnImporteIMCD = MyBase.Columns("ImporteIMCD")
            Me.columnImporteISSH = MyBase.Columns("ImporteISSH")
            Me.columnIdentificador = MyBase.Columns("Identificador")
            Me.columnMunicipio = MyBase.Columns("Municipio")
            Me.columnLocalidad = MyBase.Columns("Localidad")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnMetodoPago = MyBase.Columns("MetodoPago")
            Me.columnFechaSAT = MyBase.Columns("FechaSAT")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columnSelloSAT = MyBase.Columns("SelloSAT")
            Me.columnnoCertificadoSAT = MyBase.Columns("noCertificadoSAT")
            Me.columnFechaTimbrado = MyBase.Columns("FechaTimbrado")
            Me.columnCodigoBarras = MyBase.Columns("CodigoBarras")
            Me.columnIvaVigente = MyBase.Columns("IvaVigente")
            Me.columnRetencionIvaVigente = MyBase.Columns("RetencionIvaVigente")
            Me.columnRetencionISRVigente = MyBase.Columns("RetencionISRVigente")
            Me.columnCedula = MyBase.Columns("Cedula")
            Me.columnTipoCambio = MyBase.Columns("TipoCambio")
            Me.columnRemitente = MyBase.Columns("Remitente")
            Me.columnDomicilioRemitente = MyBase.Columns("DomicilioRemitente")
            Me.columnRFCremitente = MyBase.Columns("RFCremitente")
            Me.columnDestinatario = MyBase.Columns("Destinatario")
            Me.columnDomicilioDestinatario = MyBase.Columns("DomicilioDestinatario")
            Me.columnRFCDestinatario = MyBase.Columns("RFCDestinatario")
            Me.columnConductor = MyBase.Columns("Conductor")
            Me.columnPlacas = MyBase.Columns("Placas")
            Me.columnOrdenCompra = MyBase.Columns("OrdenCompra")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnPartida = MyBase.Columns("Partida")
            Me.columnPlanta = MyBase.Columns("Planta")
            Me.columnNumCtaPago = MyBase.Columns("NumCtaPago")
            Me.columnAlias = MyBase.Columns("Alias")
            Me.columnLugarExpedicion = MyBase.Columns("LugarExpedicion")
            Me.columnUsoCFDi = MyBase.Columns("UsoCFDi")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnClaveProdServ = MyBase.Columns("ClaveProdServ")
            Me.columnPorcientoRetIva = MyBase.Columns("PorcientoRetIva")
            Me.columnPorcientoRetISR = MyBase.Columns("PorcientoRetISR")
            Me.columnPorcientoRetIvaDetalle = MyBase.Columns("PorcientoRetIvaDetalle")
            Me.columnPorcientoRetISRDetalle = MyBase.Columns("PorcientoRetISRDetalle")
            Me.columnPorcientoIVADetalle = MyBase.Columns("PorcientoIVADetalle")
            Me.columnPorcientoIEPSDetalle = MyBase.Columns("PorcientoIEPSDetalle")
        End Sub
        
    End Class
    
End Class
