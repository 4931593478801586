Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeComplementoPagosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property RegimenFiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimenFiscal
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
        Public ReadOnly Property LugarExpedicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugarExpedicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MensajeFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMensajeFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCEmisor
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
        Public ReadOnly Property idComplementoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaPagoComplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagoComplemento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Moneda1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumOperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoCambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCambio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RfcEmisorCtaOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRfcEmisorCtaOrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomBancoOrdExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomBancoOrdExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtaOrdenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtaOrdenante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RfcEmisorCtaBenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRfcEmisorCtaBen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CtaBeneficiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtaBeneficiario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoCadenaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCadenaPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CertPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CadPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SelloPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelloPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idComplementoPagoDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoPagoDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaRelacionadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFacturaRelacionada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UUIDDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUIDDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerieDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolioDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonedaDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonedaDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoCambioDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCambioDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetodoPagoDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodoPagoDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumParcialidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumParcialidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpSaldoAntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpSaldoAnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpPagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPagado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpSaldoInsolutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpSaldoInsoluto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFC_PACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC_PAC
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPImprimeComplementoPagosRow
            Get
                Return CType(Me.Rows(index),SPImprimeComplementoPagosRow)
            End Get
        End Property
        
        Public Event SPImprimeComplementoPagosRowChanging As SPImprimeComplementoPagosRowChangeEventHandler
        
        Public Event SPImprimeComplementoPagosRowChanged As SPImprimeComplementoPagosRowChangeEventHandler
        
        Public Event SPImprimeComplementoPagosRowDeleting As SPImprimeComplementoPagosRowChangeEventHandler
        
        Public Event SPImprimeComplementoPagosRowDeleted As SPImprimeComplementoPagosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPImprimeComplementoPagosRow(ByVal row As SPImprimeComplementoPagosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPImprimeComplementoPagosRow( _
                    ByVal Serie As String,  _
                    ByVal Folio As Integer,  _
                    ByVal Fecha As Date,  _
                    ByVal SerieCertificado As String,  _
                    ByVal CadenaOriginal As String,  _
                    ByVal CadenaOriginalTFD As String,  _
                    ByVal SelloDigital As String,  _
                    ByVal SubTotalConDescuento As Decimal,  _
                    ByVal ImporteIVA As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal DatosEnvio As String,  _
                    ByVal ClienteNombre As String,  _
                    ByVal DireccionCliente As String,  _
                    ByVal EmisorNombre As String,  _
                    ByVal DireccionEmisor As String,  _
                    ByVal EmisorTelefonos As String,  _
                    ByVal Emisoremail As String,  _
                    ByVal EmisorPaginaWeb As String,  _
                    ByVal Logotipo() As Byte,  _
                    ByVal idTipoDocumento As Integer,  _
                    ByVal TipoDocumento As String,  _
                    ByVal TotalLetras As String,  _
                    ByVal ExpedicionDireccion As String,  _
                    ByVal FechaSAT As Date,  _
                    ByVal UUID As String,  _
                    ByVal SelloSAT As String,  _
                    ByVal noCertificadoSAT As String,  _
                    ByVal FechaTimbrado As String,  _
                    ByVal CodigoBarras() As Byte,  _
                    ByVal RegimenFiscal As String,  _
                    ByVal FormaPago As String,  _
                    ByVal MetodoPago As String,  _
                    ByVal LugarExpedicion As String,  _
                    ByVal Estatus As String,  _
                    ByVal _Alias As String,  _
                    ByVal MensajeFactura As String,  _
                    ByVal RFCEmisor As String,  _
                    ByVal UsoCFDi As String,  _
                    ByVal Moneda As String,  _
                    ByVal FormaPagoComplemento As String,  _
                    ByVal Moneda1 As String,  _
                    ByVal FechaPago As Date,  _
                    ByVal NumOperacion As String,  _
                    ByVal Monto As Decimal,  _
                    ByVal TipoCambio As Decimal,  _
                    ByVal RfcEmisorCtaOrd As String,  _
                    ByVal NomBancoOrdExt As String,  _
                    ByVal CtaOrdenante As String,  _
                    ByVal RfcEmisorCtaBen As String,  _
                    ByVal CtaBeneficiario As String,  _
                    ByVal TipoCadenaPago As String,  _
                    ByVal CertPago As String,  _
                    ByVal CadPago As String,  _
                    ByVal SelloPago As String,  _
                    ByVal idComplementoPagoDR As Integer,  _
                    ByVal idFacturaRelacionada As Integer,  _
                    ByVal UUIDDR As String,  _
                    ByVal SerieDR As String,  _
                    ByVal FolioDR As String,  _
                    ByVal MonedaDR As String,  _
                    ByVal TipoCambioDR As Decimal,  _
                    ByVal MetodoPagoDR As String,  _
                    ByVal NumParcialidad As Integer,  _
                    ByVal ImpSaldoAnt As Decimal,  _
                    ByVal ImpPagado As Decimal,  _
                    ByVal ImpSaldoInsoluto As Decimal,  _
                    ByVal RFC_PAC As String) As SPImprimeComplementoPagosRow
            Dim rowSPImprimeComplementoPagosRow As SPImprimeComplementoPagosRow = CType(Me.NewRow,SPImprimeComplementoPagosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Serie, Folio, Fecha, SerieCertificado, CadenaOriginal, CadenaOriginalTFD, SelloDigital, SubTotalConDescuento, ImporteIVA, Total, DatosEnvio, ClienteNombre, DireccionCliente, EmisorNombre, DireccionEmisor, EmisorTelefonos, Emisoremail, EmisorPaginaWeb, Logotipo, idTipoDocumento, TipoDocumento, TotalLetras, ExpedicionDireccion, FechaSAT, UUID, SelloSAT, noCertificadoSAT, FechaTimbrado, CodigoBarras, RegimenFiscal, FormaPago, MetodoPago, LugarExpedicion, Estatus, _Alias, MensajeFactura, RFCEmisor, UsoCFDi, Moneda, Nothing, FormaPagoComplemento, Moneda1, FechaPago, NumOperacion, Monto, TipoCambio, RfcEmisorCtaOrd, NomBancoOrdExt, CtaOrdenante, RfcEmisorCtaBen, CtaBeneficiario, TipoCadenaPago, CertPago, CadPago, SelloPago, idComplementoPagoDR, idFacturaRelacionada, UUIDDR, SerieDR, FolioDR, MonedaDR, TipoCambioDR, MetodoPagoDR, NumParcialidad, ImpSaldoAnt, ImpPagado, ImpSaldoInsoluto, RFC_PAC}
            rowSPImprimeComplementoPagosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPImprimeComplementoPagosRow)
            Return rowSPImprimeComplementoPagosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPImprimeComplementoPagosDataTable = CType(MyBase.Clone,SPImprimeComplementoPagosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPImprimeComplementoPagosDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnSerieCertificado = MyBase.Columns("SerieCertificado")
            Me.columnCadenaOriginal = MyBase.Columns("CadenaOriginal")
            Me.columnCadenaOriginalTFD = MyBase.Columns("CadenaOriginalTFD")
            Me.columnSelloDigital = MyBase.Columns("SelloDigital")
            Me.columnSubTotalConDescuento = MyBase.Columns("SubTotalConDescuento")
            Me.columnImporteIVA = MyBase.Columns("ImporteIVA")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnDatosEnvio = MyBase.Columns("DatosEnvio")
            Me.columnClienteNombre = MyBase.Columns("ClienteNombre")
            Me.columnDireccionCliente = MyBase.Columns("DireccionCliente")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnDireccionEmisor = MyBase.Columns("DireccionEmisor")
            Me.columnEmisorTelefonos = MyBase.Columns("EmisorTelefonos")
            Me.columnEmisoremail = MyBase.Columns("Emisoremail")
            Me.columnEmisorPaginaWeb = MyBase.Columns("EmisorPaginaWeb")
            Me.columnLogotipo = MyBase.Columns("Logotipo")
            Me.columnidTipoDocumento = MyBase.Columns("idTipoDocumento")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnTotalLetras = MyBase.Columns("TotalLetras")
            Me.columnExpedicionDireccion = MyBase.Columns("ExpedicionDireccion")
            Me.columnFechaSAT = MyBase.Columns("FechaSAT")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columnSelloSAT = MyBase.Columns("SelloSAT")
            Me.columnnoCertificadoSAT = MyBase.Columns("noCertificadoSAT")
            Me.columnFechaTimbrado = MyBase.Columns("FechaTimbrado")
            Me.columnCodigoBarras = MyBase.Columns("CodigoBarras")
            Me.columnRegimenFiscal = MyBase.Columns("RegimenFiscal")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnMetodoPago = MyBase.Columns("MetodoPago")
            Me.columnLugarExpedicion = MyBase.Columns("LugarExpedicion")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnAlias = MyBase.Columns("Alias")
            Me.columnMensajeFactura = MyBase.Columns("MensajeFactura")
            Me.columnRFCEmisor = MyBase.Columns("RFCEmisor")
            Me.columnUsoCFDi = MyBase.Columns("UsoCFDi")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnidComplementoPago = MyBase.Columns("idComplementoPago")
            Me.columnFormaPagoComplemento = MyBase.Columns("FormaPagoComplemento")
            Me.columnMoneda1 = MyBase.Columns("Moneda1")
            Me.columnFechaPago = MyBase.Columns("FechaPago")
            Me.columnNumOperacion = MyBase.Columns("NumOperacion")
            Me.columnMonto = MyBase.Columns("Monto")
            Me.columnTipoCambio = MyBase.Columns("TipoCambio")
            Me.columnRfcEmisorCtaOrd = MyBase.Columns("RfcEmisorCtaOrd")
            Me.columnNomBancoOrdExt = MyBase.Columns("NomBancoOrdExt")
            Me.columnCtaOrdenante = MyBase.Columns("CtaOrdenante")
            Me.columnRfcEmisorCtaBen = MyBase.Columns("RfcEmisorCtaBen")
            Me.columnCtaBeneficiario = MyBase.Columns("CtaBeneficiario")
            Me.columnTipoCadenaPago = MyBase.Columns("TipoCadenaPago")
            Me.columnCertPago = MyBase.Columns("CertPago")
            Me.columnCadPago = MyBase.Columns("CadPago")
            Me.columnSelloPago = MyBase.Columns("SelloPago")
            Me.columnidComplementoPagoDR = MyBase.Columns("idComplementoPagoDR")
            Me.columnidFacturaRelacionada = MyBase.Columns("idFacturaRelacionada")
            Me.columnUUIDDR = MyBase.Columns("UUIDDR")
            Me.columnSerieDR = MyBase.Columns("SerieDR")
            Me.columnFolioDR = MyBase.Columns("FolioDR")
            Me.columnMonedaDR = MyBase.Columns("MonedaDR")
            Me.columnTipoCambioDR = MyBase.Columns("TipoCambioDR")
            Me.columnMetodoPagoDR = MyBase.Columns("MetodoPagoDR")
            Me.columnNumParcialidad = MyBase.Columns("NumParcialidad")
            Me.columnImpSaldoAnt = MyBase.Columns("ImpSaldoAnt")
            Me.columnImpPagado = MyBase.Columns("ImpPagado")
            Me.columnImpSaldoInsoluto = MyBase.Columns("ImpSaldoInsoluto")
            Me.columnRFC_PAC = MyBase.Columns("RFC_PAC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnSerieCertificado = New Global.System.Data.DataColumn("SerieCertificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieCertificado)
            Me.columnCadenaOriginal = New Global.System.Data.DataColumn("CadenaOriginal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaOriginal)
            Me.columnCadenaOriginalTFD = New Global.System.Data.DataColumn("CadenaOriginalTFD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaOriginalTFD)
            Me.columnSelloDigital = New Global.System.Data.DataColumn("SelloDigital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloDigital)
            Me.columnSubTotalConDescuento = New Global.System.Data.DataColumn("SubTotalConDescuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotalConDescuento)
            Me.columnImporteIVA = New Global.System.Data.DataColumn("ImporteIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteIVA)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnDatosEnvio = New Global.System.Data.DataColumn("DatosEnvio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatosEnvio)
            Me.columnClienteNombre = New Global.System.Data.DataColumn("ClienteNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteNombre)
            Me.columnDireccionCliente = New Global.System.Data.DataColumn("DireccionCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccionCliente)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnDireccionEmisor = New Global.System.Data.DataColumn("DireccionEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccionEmisor)
            Me.columnEmisorTelefonos = New Global.System.Data.DataColumn("EmisorTelefonos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorTelefonos)
            Me.columnEmisoremail = New Global.System.Data.DataColumn("Emisoremail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisoremail)
            Me.columnEmisorPaginaWeb = New Global.System.Data.DataColumn("EmisorPaginaWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorPaginaWeb)
            Me.columnLogotipo = New Global.System.Data.DataColumn("Logotipo", GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogotipo)
            Me.columnidTipoDocumento = New Global.System.Data.DataColumn("idTipoDocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidTipoDocumento)
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento)
            Me.columnTotalLetras = New Global.System.Data.DataColumn("TotalLetras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalLetras)
            Me.columnExpedicionDireccion = New Global.System.Data.DataColumn("ExpedicionDireccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpedicionDireccion)
            Me.columnFechaSAT = New Global.System.Data.DataColumn("FechaSAT", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSAT)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUID)
            Me.columnSelloSAT = New Global.System.Data.DataColumn("SelloSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloSAT)
            Me.columnnoCertificadoSAT = New Global.System.Data.DataColumn("noCertificadoSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoCertificadoSAT)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn("FechaTimbrado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaTimbrado)
            Me.columnCodigoBarras = New Global.System.Data.DataColumn("CodigoBarras", GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBarras)
            Me.columnRegimenFiscal = New Global.System.Data.DataColumn("RegimenFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenFiscal)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnMetodoPago = New Global.System.Data.DataColumn("MetodoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodoPago)
            Me.columnLugarExpedicion = New Global.System.Data.DataColumn("LugarExpedicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugarExpedicion)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatus)
            Me.columnAlias = New Global.System.Data.DataColumn("Alias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlias)
            Me.columnMensajeFactura = New Global.System.Data.DataColumn("MensajeFactura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensajeFactura)
            Me.columnRFCEmisor = New Global.System.Data.DataColumn("RFCEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCEmisor)
            Me.columnUsoCFDi = New Global.System.Data.DataColumn("UsoCFDi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsoCFDi)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnidComplementoPago = New Global.System.Data.DataColumn("idComplementoPago", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoPago)
            Me.columnFormaPagoComplemento = New Global.System.Data.DataColumn("FormaPagoComplemento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagoComplemento)
            Me.columnMoneda1 = New Global.System.Data.DataColumn("Moneda1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda1)
            Me.columnFechaPago = New Global.System.Data.DataColumn("FechaPago", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaPago)
            Me.columnNumOperacion = New Global.System.Data.DataColumn("NumOperacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumOperacion)
            Me.columnMonto = New Global.System.Data.DataColumn("Monto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonto)
            Me.columnTipoCambio = New Global.System.Data.DataColumn("TipoCambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambio)
            Me.columnRfcEmisorCtaOrd = New Global.System.Data.DataColumn("RfcEmisorCtaOrd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRfcEmisorCtaOrd)
            Me.columnNomBancoOrdExt = New Global.System.Data.DataColumn("NomBancoOrdExt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomBancoOrdExt)
            Me.columnCtaOrdenante = New Global.System.Data.DataColumn("CtaOrdenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtaOrdenante)
            Me.columnRfcEmisorCtaBen = New Global.System.Data.DataColumn("RfcEmisorCtaBen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRfcEmisorCtaBen)
            Me.columnCtaBeneficiario = New Global.System.Data.DataColumn("CtaBeneficiario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtaBeneficiario)
            Me.columnTipoCadenaPago = New Global.System.Data.DataColumn("TipoCadenaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCadenaPago)
            Me.columnCertPago = New Global.System.Data.DataColumn("CertPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertPago)
            Me.columnCadPago = New Global.System.Data.DataColumn("CadPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadPago)
            Me.columnSelloPago = New Global.System.Data.DataColumn("SelloPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloPago)
            Me.columnidComplementoPagoDR = New Global.System.Data.DataColumn("idComplementoPagoDR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoPagoDR)
            Me.columnidFacturaRelacionada = New Global.System.Data.DataColumn("idFacturaRelacionada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFacturaRelacionada)
            Me.columnUUIDDR = New Global.System.Data.DataColumn("UUIDDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUIDDR)
            Me.columnSerieDR = New Global.System.Data.DataColumn("SerieDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieDR)
            Me.columnFolioDR = New Global.System.Data.DataColumn("FolioDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolioDR)
            Me.columnMonedaDR = New Global.System.Data.DataColumn("MonedaDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonedaDR)
            Me.columnTipoCambioDR = New Global.System.Data.DataColumn("TipoCambioDR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambioDR)
            Me.columnMetodoPagoDR = New Global.System.Data.DataColumn("MetodoPagoDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodoPagoDR)
            Me.columnNumParcialidad = New Global.System.Data.DataColumn("NumParcialidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumParcialidad)
            Me.columnImpSaldoAnt = New Global.System.Data.DataColumn("ImpSaldoAnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpSaldoAnt)
            Me.columnImpPagado = New Global.System.Data.DataColumn("ImpPagado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPagado)
            Me.columnImpSaldoInsoluto = New Global.System.Data.DataColumn("ImpSaldoInsoluto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpSaldoInsoluto)
            Me.columnRFC_PAC = New Global.System.Data.DataColumn("RFC_PAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC_PAC)
            Me.columnidFactura.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnImporteIVA.AllowDBNull = false
            Me.columnidTipoDocumento.AllowDBNull = false
            Me.columnTipoDocumento.AllowDBNull = false
            Me.columnRegimenFiscal.AllowDBNull = false
            Me.columnEstatus.AllowDBNull = false
            Me.columnRFCEmisor.AllowDBNull = false
            Me.columnMoneda.AllowDBNull = false
            Me.columnidComplementoPago.AllowDBNull = false
            Me.columnMoneda1.AllowDBNull = false
            Me.columnidComplementoPagoDR.AllowDBNull = false
            Me.columnUUIDDR.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPImprimeComplementoPagosRow() As SPImprimeComplementoPagosRow
            Return CType(Me.NewRow,SPImprimeComplementoPagosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPImprimeComplementoPagosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPImprimeComplementoPagosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPImprimeComplementoPagosRowChangedEvent) Is Nothing) Then
                RaiseEvent SPImprimeComplementoPagosRowChanged(Me, New SPImprimeComplementoPagosRowChangeEvent(CType(e.Row,SPImprimeComplementoPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPImprimeComplementoPagosRowChangingEvent) Is Nothing) Then
                RaiseEvent SPImprimeComplementoPagosRowChanging(Me, New SPImprimeComplementoPagosRowChangeEvent(CType(e.Row,SPImprimeComplementoPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPImprimeComplementoPagosRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPImprimeComplementoPagosRowDeleted(Me, New SPImprimeComplementoPagosRowChangeEvent(CType(e.Row,SPImprimeComplementoPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPImprimeComplementoPagosRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPImprimeComplementoPagosRowDeleting(Me, New SPImprimeComplementoPagosRowChangeEvent(CType(e.Row,SPImprimeComplementoPagosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPImprimeComplementoPagosRow(ByVal row As SPImprimeComplementoPagosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SPImprimeComplementoPagosDataTable"
            type.Attributes.Add(attribute2)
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
    
End Class
