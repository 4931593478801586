Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaConstConDetalleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CondicionesPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondicionesPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescripcionRetencionUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionRetencionUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescripcionRetencionDosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionRetencionDos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteRetencionUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteRetencionUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteRetencionDosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteRetencionDos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TasaRetencionUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasaRetencionUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TasaRetencionDosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasaRetencionDos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CuentaBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLABEBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLABEBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveProdServColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveProdServ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsoCFDiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsoCFDi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LugarExpedicion33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugarExpedicion33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoComprobante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFC_PACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC_PAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaConstConceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFacturaConstConcepto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlMillarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlMillar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Deduccion5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeduccion5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Deduccion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeduccion2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPFacturaConstConDetalleRow
            Get
                Return CType(Me.Rows(index),SPFacturaConstConDetalleRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPFacturaConstConDetalleRow(ByVal row As SPFacturaConstConDetalleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPFacturaConstConDetalleRow( _
                    ByVal Serie As String,  _
                    ByVal Folio As Integer,  _
                    ByVal Fecha As Date,  _
                    ByVal SerieCertificado As String,  _
                    ByVal CadenaOriginal As String,  _
                    ByVal CadenaOriginalTFD As String,  _
                    ByVal SelloDigital As String,  _
                    ByVal SubTotal As Decimal,  _
                    ByVal IVA As Decimal,  _
                    ByVal RetIVA As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Deducciones As Decimal,  _
                    ByVal AlcanceLiquido As Decimal,  _
                    ByVal TotalLetrasAlcanceLiquido As String,  _
                    ByVal NombreUno As String,  _
                    ByVal NombreDos As String,  _
                    ByVal NombreTres As String,  _
                    ByVal NombreCuatro As String,  _
                    ByVal NombreCinco As String,  _
                    ByVal NombreSeis As String,  _
                    ByVal CargoUno As String,  _
                    ByVal CargoDos As String,  _
                    ByVal CargoTres As String,  _
                    ByVal CargoCuatro As String,  _
                    ByVal CargoCinco As String,  _
                    ByVal CargoSeis As String,  _
                    ByVal AutorizaUno As String,  _
                    ByVal AutorizaDos As String,  _
                    ByVal AutorizaTres As String,  _
                    ByVal AutorizaCuatro As String,  _
                    ByVal AutorizaCinco As String,  _
                    ByVal AutorizaSeis As String,  _
                    ByVal Descripcion As String,  _
                    ByVal Importe As Decimal,  _
                    ByVal Concepto As String,  _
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
                    ByVal Municipio As String,  _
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
                    ByVal RetIvaVigente As Decimal,  _
                    ByVal Cedula() As Byte,  _
                    ByVal DatosEnvio As String,  _
                    ByVal TipoCambio As Decimal,  _
                    ByVal NumCtaPago As String,  _
                    ByVal RegimenFiscal As String,  _
                    ByVal Estatus As String,  _
                    ByVal UnidadMedida As String,  _
                    ByVal InspeccionVigilancia As Decimal,  _
                    ByVal _Alias As String,  _
                    ByVal CondicionesPago As String,  _
                    ByVal DescripcionRetencionUno As String,  _
                    ByVal DescripcionRetencionDos As String,  _
                    ByVal ImporteRetencionUno As Decimal,  _
                    ByVal ImporteRetencionDos As Decimal,  _
                    ByVal TasaRetencionUno As Decimal,  _
                    ByVal TasaRetencionDos As Decimal,  _
                    ByVal Banco As String,  _
                    ByVal CuentaBanco As String,  _
                    ByVal CLABEBanco As String,  _
                    ByVal ClaveProdServ As String,  _
                    ByVal UsoCFDi As String,  _
                    ByVal LugarExpedicion33 As String,  _
                    ByVal Moneda As String,  _
                    ByVal TipoComprobante As String,  _
                    ByVal RFC_PAC As String,  _
                    ByVal AlMillar As Decimal,  _
                    ByVal Deduccion5 As Decimal,  _
                    ByVal Deduccion2 As Decimal) As SPFacturaConstConDetalleRow
            Dim rowSPFacturaConstConDetalleRow As SPFacturaConstConDetalleRow = CType(Me.NewRow,SPFacturaConstConDetalleRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Folio, Fecha, SerieCertificado, CadenaOriginal, CadenaOriginalTFD, SelloDigital, SubTotal, IVA, RetIVA, Total, Deducciones, AlcanceLiquido, TotalLetrasAlcanceLiquido, NombreUno, NombreDos, NombreTres, NombreCuatro, NombreCinco, NombreSeis, CargoUno, CargoDos, CargoTres, CargoCuatro, CargoCinco, CargoSeis, AutorizaUno, AutorizaDos, AutorizaTres, AutorizaCuatro, AutorizaCinco, AutorizaSeis, Descripcion, Importe, Concepto, ClienteNombre, DireccionCliente, EmisorNombre, DireccionEmisor, EmisorTelefonos, Emisoremail, EmisorPaginaWeb, Logotipo, idTipoDocumento, TipoDocumento, TotalLetras, ExpedicionDireccion, Municipio, Estado, FormaPago, MetodoPago, FechaSAT, UUID, SelloSAT, noCertificadoSAT, FechaTimbrado, CodigoBarras, IvaVigente, RetIvaVigente, Cedula, DatosEnvio, TipoCambio, NumCtaPago, RegimenFiscal, Estatus, UnidadMedida, InspeccionVigilancia, _Alias, CondicionesPago, DescripcionRetencionUno, DescripcionRetencionDos, ImporteRetencionUno, ImporteRetencionDos, TasaRetencionUno, TasaRetencionDos, Banco, CuentaBanco, CLABEBanco, ClaveProdServ, UsoCFDi, LugarExpedicion33, Moneda, TipoComprobante, RFC_PAC, Nothing, AlMillar, Deduccion5, Deduccion2}
            rowSPFacturaConstConDetalleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPFacturaConstConDetalleRow)
            Return rowSPFacturaConstConDetalleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPFacturaConstConDetalleDataTable = CType(MyBase.Clone,SPFacturaConstConDetalleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPFacturaConstConDetalleDataTable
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
            Me.columnSubTotal = MyBase.Columns("SubTotal")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnRetIVA = MyBase.Columns("RetIVA")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnDeducciones = MyBase.Columns("Deducciones")
            Me.columnAlcanceLiquido = MyBase.Columns("AlcanceLiquido")
            Me.columnTotalLetrasAlcanceLiquido = MyBase.Columns("TotalLetrasAlcanceLiquido")
            Me.columnNombreUno = MyBase.Columns("NombreUno")
            Me.columnNombreDos = MyBase.Columns("NombreDos")
            Me.columnNombreTres = MyBase.Columns("NombreTres")
            Me.columnNombreCuatro = MyBase.Columns("NombreCuatro")
            Me.columnNombreCinco = MyBase.Columns("NombreCinco")
            Me.columnNombreSeis = MyBase.Columns("NombreSeis")
            Me.columnCargoUno = MyBase.Columns("CargoUno")
            Me.columnCargoDos = MyBase.Columns("CargoDos")
            Me.columnCargoTres = MyBase.Columns("CargoTres")
            Me.columnCargoCuatro = MyBase.Columns("CargoCuatro")
            Me.columnCargoCinco = MyBase.Columns("CargoCinco")
            Me.columnCargoSeis = MyBase.Columns("CargoSeis")
            Me.columnAutorizaUno = MyBase.Columns("AutorizaUno")
            Me.columnAutorizaDos = MyBase.Columns("AutorizaDos")
            Me.columnAutorizaTres = MyBase.Columns("AutorizaTres")
            Me.columnAutorizaCuatro = MyBase.Columns("AutorizaCuatro")
            Me.columnAutorizaCinco = MyBase.Columns("AutorizaCinco")
            Me.columnAutorizaSeis = MyBase.Columns("AutorizaSeis")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnConcepto = MyBase.Columns("Concepto")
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
            Me.columnMunicipio = MyBase.Columns("Municipio")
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
            Me.columnRetIvaVigente = MyBase.Columns("RetIvaVigente")
            Me.columnCedula = MyBase.Columns("Cedula")
            Me.columnDatosEnvio = MyBase.Columns("DatosEnvio")
            Me.columnTipoCambio = MyBase.Columns("TipoCambio")
            Me.columnNumCtaPago = MyBase.Columns("NumCtaPago")
            Me.columnRegimenFiscal = MyBase.Columns("RegimenFiscal")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnUnidadMedida = MyBase.Columns("UnidadMedida")
            Me.columnInspeccionVigilancia = MyBase.Columns("InspeccionVigilancia")
            Me.columnAlias = MyBase.Columns("Alias")
            Me.columnCondicionesPago = MyBase.Columns("CondicionesPago")
            Me.columnDescripcionRetencionUno = MyBase.Columns("DescripcionRetencionUno")
            Me.columnDescripcionRetencionDos = MyBase.Columns("DescripcionRetencionDos")
            Me.columnImporteRetencionUno = MyBase.Columns("ImporteRetencionUno")
            Me.columnImporteRetencionDos = MyBase.Columns("ImporteRetencionDos")
            Me.columnTasaRetencionUno = MyBase.Columns("TasaRetencionUno")
            Me.columnTasaRetencionDos = MyBase.Columns("TasaRetencionDos")
            Me.columnBanco = MyBase.Columns("Banco")
            Me.columnCuentaBanco = MyBase.Columns("CuentaBanco")
            Me.columnCLABEBanco = MyBase.Columns("CLABEBanco")
            Me.columnClaveProdServ = MyBase.Columns("ClaveProdServ")
            Me.columnUsoCFDi = MyBase.Columns("UsoCFDi")
            Me.columnLugarExpedicion33 = MyBase.Columns("LugarExpedicion33")
            Me.columnMoneda = MyBase.Columns("Moneda")
            Me.columnTipoComprobante = MyBase.Columns("TipoComprobante")
            Me.columnRFC_PAC = MyBase.Columns("RFC_PAC")
            Me.columnidFacturaConstConcepto = MyBase.Columns("idFacturaConstConcepto")
            Me.columnAlMillar = MyBase.Columns("AlMillar")
            Me.columnDeduccion5 = MyBase.Columns("Deduccion5")
            Me.columnDeduccion2 = MyBase.Columns("Deduccion2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnRetIVA = New Global.System.Data.DataColumn("RetIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetIVA)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnDeducciones = New Global.System.Data.DataColumn("Deducciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeducciones)
            Me.columnAlcanceLiquido = New Global.System.Data.DataColumn("AlcanceLiquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlcanceLiquido)
            Me.columnTotalLetrasAlcanceLiquido = New Global.System.Data.DataColumn("TotalLetrasAlcanceLiquido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalLetrasAlcanceLiquido)
            Me.columnNombreUno = New Global.System.Data.DataColumn("NombreUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreUno)
            Me.columnNombreDos = New Global.System.Data.DataColumn("NombreDos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreDos)
            Me.columnNombreTres = New Global.System.Data.DataColumn("NombreTres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTres)
            Me.columnNombreCuatro = New Global.System.Data.DataColumn("NombreCuatro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCuatro)
            Me.columnNombreCinco = New Global.System.Data.DataColumn("NombreCinco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCinco)
            Me.columnNombreSeis = New Global.System.Data.DataColumn("NombreSeis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreSeis)
            Me.columnCargoUno = New Global.System.Data.DataColumn("CargoUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoUno)
            Me.columnCargoDos = New Global.System.Data.DataColumn("CargoDos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoDos)
            Me.columnCargoTres = New Global.System.Data.DataColumn("CargoTres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoTres)
            Me.columnCargoCuatro = New Global.System.Data.DataColumn("CargoCuatro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoCuatro)
            Me.columnCargoCinco = New Global.System.Data.DataColumn("CargoCinco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoCinco)
            Me.columnCargoSeis = New Global.System.Data.DataColumn("CargoSeis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargoSeis)
            Me.columnAutorizaUno = New Global.System.Data.DataColumn("AutorizaUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizaUno)
            Me.columnAutorizaDos = New Global.System.Data.DataColumn("AutorizaDos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizaDos)
            Me.columnAutorizaTres = New Global.System.Data.DataColumn("AutorizaTres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizaTres)
            Me.columnAutorizaCuatro = New Global.System.Data.DataColumn("AutorizaCuatro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizaCuatro)
            Me.columnAutorizaCinco = New Global.System.Data.DataColumn("AutorizaCinco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizaCinco)
            Me.columnAutorizaSeis = New Global.System.Data.DataColumn("AutorizaSeis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizaSeis)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnConcepto = New Global.System.Data.DataColumn("Concepto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto)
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
            Me.columnMunicipio = New Global.System.Data.DataColumn("Municipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipio)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnMetodoPago = New Global.System.Data.DataColumn("MetodoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodoPago)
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
            Me.columnIvaVigente = New Global.System.Data.DataColumn("IvaVigente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaVigente)
            Me.columnRetIvaVigente = New Global.System.Data.DataColumn("RetIvaVigente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetIvaVigente)
            Me.columnCedula = New Global.System.Data.DataColumn("Cedula", GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCedula)
            Me.columnDatosEnvio = New Global.System.Data.DataColumn("DatosEnvio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatosEnvio)
            Me.columnTipoCambio = New Global.System.Data.DataColumn("TipoCambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambio)
            Me.columnNumCtaPago = New Global.System.Data.DataColumn("NumCtaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCtaPago)
            Me.columnRegimenFiscal = New Global.System.Data.DataColumn("RegimenFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenFiscal)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatus)
            Me.columnUnidadMedida = New Global.System.Data.DataColumn("UnidadMedida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidadMedida)
            Me.columnInspeccionVigilancia = New Global.System.Data.DataColumn("InspeccionVigilancia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspeccionVigilancia)
            Me.columnAlias = New Global.System.Data.DataColumn("Alias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlias)
            Me.columnCondicionesPago = New Global.System.Data.DataColumn("CondicionesPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondicionesPago)
            Me.columnDescripcionRetencionUno = New Global.System.Data.DataColumn("DescripcionRetencionUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionRetencionUno)
            Me.columnDescripcionRetencionDos = New Global.System.Data.DataColumn("DescripcionRetencionDos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionRetencionDos)
            Me.columnImporteRetencionUno = New Global.System.Data.DataColumn("ImporteRetencionUno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteRetencionUno)
            Me.columnImporteRetencionDos = New Global.System.Data.DataColumn("ImporteRetencionDos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteRetencionDos)
            Me.columnTasaRetencionUno = New Global.System.Data.DataColumn("TasaRetencionUno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaRetencionUno)
            Me.columnTasaRetencionDos = New Global.System.Data.DataColumn("TasaRetencionDos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasaRetencionDos)
            Me.columnBanco = New Global.System.Data.DataColumn("Banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanco)
            Me.columnCuentaBanco = New Global.System.Data.DataColumn("CuentaBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaBanco)
            Me.columnCLABEBanco = New Global.System.Data.DataColumn("CLABEBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLABEBanco)
            Me.columnClaveProdServ = New Global.System.Data.DataColumn("ClaveProdServ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveProdServ)
            Me.columnUsoCFDi = New Global.System.Data.DataColumn("UsoCFDi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsoCFDi)
            Me.columnLugarExpedicion33 = New Global.System.Data.DataColumn("LugarExpedicion33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugarExpedicion33)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnTipoComprobante = New Global.System.Data.DataColumn("TipoComprobante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoComprobante)
            Me.columnRFC_PAC = New Global.System.Data.DataColumn("RFC_PAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC_PAC)
            Me.columnidFacturaConstConcepto = New Global.System.Data.DataColumn("idFacturaConstConcepto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFacturaConstConcepto)
            Me.columnAlMillar = New Global.System.Data.DataColumn("AlMillar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlMillar)
            Me.columnDeduccion5 = New Global.System.Data.DataColumn("Deduccion5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccion5)
            Me.columnDeduccion2 = New Global.System.Data.DataColumn("Deduccion2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduccion2)
            Me.columnFecha.AllowDBNull = false
            Me.columnSubTotal.AllowDBNull = false
            Me.columnIVA.AllowDBNull = false
            Me.columnDeducciones.AllowDBNull = false
            Me.columnidTipoDocumento.AllowDBNull = false
            Me.columnTipoDocumento.AllowDBNull = false
            Me.columnEstatus.AllowDBNull = false
            Me.columnLugarExpedicion33.AllowDBNull = false
            Me.columnMoneda.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPFacturaConstConDetalleRow() As SPFacturaConstConDetalleRow
            Return CType(Me.NewRow,SPFacturaConstConDetalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPFacturaConstConDetalleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPFacturaConstConDetalleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPFacturaConstConDetalleRowChangedEvent) Is Nothing) Then
                RaiseEvent SPFacturaConstConDetalleRowChanged(Me, New SPFacturaConstConDetalleRowChangeEvent(CType(e.Row,SPFacturaConstConDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPFacturaConstConDetalleRowChangingEvent) Is Nothing) Then
                RaiseEvent SPFacturaConstConDetalleRowChanging(Me, New SPFacturaConstConDetalleRowChangeEvent(CType(e.Row,SPFacturaConstConDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPFacturaConstConDetalleRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPFacturaConstConDetalleRowDeleted(Me, New SPFacturaConstConDetalleRowChangeEvent(CType(e.Row,SPFacturaConstConDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPFacturaConstConDetalleRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPFacturaConstConDetalleRowDeleting(Me, New SPFacturaConstConDetalleRowChangeEvent(CType(e.Row,SPFacturaConstConDetalleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPFacturaConstConDetalleRow(ByVal row As SPFacturaConstConDetalleRow)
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
            attribute2.FixedValue = "SPFacturaConstConDetalleDataTable"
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
