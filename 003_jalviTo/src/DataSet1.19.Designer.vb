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
        
    End Class
    
End Class
