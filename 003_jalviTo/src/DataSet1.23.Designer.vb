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
        
    End Class
    
End Class
