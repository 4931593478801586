Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPCotizacionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNumeroCotizacion As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnPorcentajeDescuento As Global.System.Data.DataColumn
        
        Private columnSubTotalAntesDescuento As Global.System.Data.DataColumn
        
        Private columnImporteDescuento As Global.System.Data.DataColumn
        
        Private columnImporteIVA As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnPrecioFinal As Global.System.Data.DataColumn
        
        Private columnDetallePorcentajeDescuento As Global.System.Data.DataColumn
        
        Private columnCantidadLetra As Global.System.Data.DataColumn
        
        Private columnClienteNombre As Global.System.Data.DataColumn
        
        Private columnNombreCliente As Global.System.Data.DataColumn
        
        Private columnDireccionCliente As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnDireccionEmisor As Global.System.Data.DataColumn
        
        Private columnEmisorTelefonos As Global.System.Data.DataColumn
        
        Private columnEmisoremail As Global.System.Data.DataColumn
        
        Private columnEmisorPaginaWeb As Global.System.Data.DataColumn
        
        Private columnProducto As Global.System.Data.DataColumn
        
        Private columnUnidadMedida As Global.System.Data.DataColumn
        
        Private columnLogotipo As Global.System.Data.DataColumn
        
        Private columnIdentificador As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnMunicipio As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnObservacionesProducto As Global.System.Data.DataColumn
        
        Private columnNombreCompleto As Global.System.Data.DataColumn
        
        Private columnPuesto As Global.System.Data.DataColumn
        
        Private columnLeyendaCotizacion As Global.System.Data.DataColumn
        
        Private columnBanco As Global.System.Data.DataColumn
        
        Private columnCuentaBanco As Global.System.Data.DataColumn
        
        Private columnCLABEBanco As Global.System.Data.DataColumn
        
        Private columnImprimirModelo As Global.System.Data.DataColumn
        
        Private columnImprimirClave As Global.System.Data.DataColumn
        
        Private columnImporteIEPS As Global.System.Data.DataColumn
        
        Private columnImagen As Global.System.Data.DataColumn
        
        Private columnLargoCristal As Global.System.Data.DataColumn
        
        Private columnAnchoCristal As Global.System.Data.DataColumn
        
        Private columnesServicioCristal As Global.System.Data.DataColumn
        
        Private columnLado1 As Global.System.Data.DataColumn
        
        Private columnLado2 As Global.System.Data.DataColumn
        
        Private columnLado3 As Global.System.Data.DataColumn
        
        Private columnLado4 As Global.System.Data.DataColumn
        
        Private columnCodigoComisionista As Global.System.Data.DataColumn
        
        Private columnNombreComisionista As Global.System.Data.DataColumn
        
        Private columnCodigoCliente As Global.System.Data.DataColumn
        
        Private columnTelefonosCliente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPCotizacion"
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
        Public ReadOnly Property NumeroCotizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroCotizacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorcentajeDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentajeDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubTotalAntesDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotalAntesDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioFinal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetallePorcentajeDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetallePorcentajeDescuento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadLetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadLetra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccionCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccionEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorTelefonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorTelefonos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisoremailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisoremail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorPaginaWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorPaginaWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnidadMedidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidadMedida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogotipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogotipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreCompletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCompleto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeyendaCotizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeyendaCotizacion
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
        Public ReadOnly Property ImprimirModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprimirModelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImprimirClaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprimirClave
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteIEPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIEPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImagen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LargoCristalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLargoCristal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnchoCristalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnchoCristal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property esServicioCristalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnesServicioCristal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lado1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLado1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lado2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLado2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lado3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLado3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lado4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLado4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoComisionistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoComisionista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreComisionistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreComisionista
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonosClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonosCliente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPCotizacionRow
            Get
                Return CType(Me.Rows(index),SPCotizacionRow)
            End Get
        End Property
        
        Public Event SPCotizacionRowChanging As SPCotizacionRowChangeEventHandler
        
        Public Event SPCotizacionRowChanged As SPCotizacionRowChangeEventHandler
        
        Public Event SPCotizacionRowDeleting As SPCotizacionRowChangeEventHandler
        
        Public Event SPCotizacionRowDeleted As SPCotizacionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPCotizacionRow(ByVal row As SPCotizacionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPCotizacionRow( _
                    ByVal NumeroCotizacion As String,  _
                    ByVal Fecha As Date,  _
                    ByVal PorcentajeDescuento As Decimal,  _
                    ByVal SubTotalAntesDescuento As Decimal,  _
                    ByVal ImporteDescuento As Decimal,  _
                    ByVal ImporteIVA As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Observaciones As String,  _
                    ByVal Cantidad As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal PrecioFinal As Decimal,  _
                    ByVal DetallePorcentajeDescuento As Decimal,  _
                    ByVal CantidadLetra As String,  _
                    ByVal ClienteNombre As String,  _
                    ByVal NombreCliente As String,  _
                    ByVal DireccionCliente As String,  _
                    ByVal EmisorNombre As String,  _
                    ByVal DireccionEmisor As String,  _
                    ByVal EmisorTelefonos As String,  _
                    ByVal Emisoremail As String,  _
                    ByVal EmisorPaginaWeb As String,  _
                    ByVal Producto As String,  _
                    ByVal UnidadMedida As String,  _
                    ByVal Logotipo() As Byte,  _
                    ByVal Identificador As String,  _
                    ByVal Modelo As String,  _
                    ByVal Municipio As String,  _
                    ByVal Estado As String,  _
                    ByVal ObservacionesProducto As String,  _
                    ByVal NombreCompleto As String,  _
                    ByVal Puesto As String,  _
                    ByVal LeyendaCotizacion As String,  _
                    ByVal Banco As String,  _
                    ByVal CuentaBanco As String,  _
                    ByVal CLABEBanco As String,  _
                    ByVal ImprimirModelo As Integer,  _
                    ByVal ImprimirClave As Integer,  _
                    ByVal ImporteIEPS As Decimal,  _
                    ByVal Imagen() As Byte,  _
                    ByVal LargoCristal As Decimal,  _
                    ByVal AnchoCristal As Decimal,  _
                    ByVal esServicioCristal As Short,  _
                    ByVal Lado1 As Decimal,  _
                    ByVal Lado2 As Decimal,  _
                    ByVal Lado3 As Decimal,  _
                    ByVal Lado4 As Decimal,  _
                    ByVal CodigoComisionista As String,  _
                    ByVal NombreComisionista As String,  _
                    ByVal CodigoCliente As String,  _
                    ByVal TelefonosCliente As String) As SPCotizacionRow
            Dim rowSPCotizacionRow As SPCotizacionRow = CType(Me.NewRow,SPCotizacionRow)
            Dim columnValuesArray() As Object = New Object() {NumeroCotizacion, Fecha, PorcentajeDescuento, SubTotalAntesDescuento, ImporteDescuento, ImporteIVA, Total, Observaciones, Cantidad, Precio, PrecioFinal, DetallePorcentajeDescuento, CantidadLetra, ClienteNombre, NombreCliente, DireccionCliente, EmisorNombre, DireccionEmisor, EmisorTelefonos, Emisoremail, EmisorPaginaWeb, Producto, UnidadMedida, Logotipo, Identificador, Modelo, Municipio, Estado, ObservacionesProducto, NombreCompleto, Puesto, LeyendaCotizacion, Banco, CuentaBanco, CLABEBanco, ImprimirModelo, ImprimirClave, ImporteIEPS, Imagen, LargoCristal, AnchoCristal, esServicioCristal, Lado1, Lado2, Lado3, Lado4, CodigoComisionista, NombreComisionista, CodigoCliente, TelefonosCliente}
            rowSPCotizacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPCotizacionRow)
            Return rowSPCotizacionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPCotizacionDataTable = CType(MyBase.Clone,SPCotizacionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPCotizacionDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNumeroCotizacion = Me.Columns("NumeroCotizacion")
            Me.columnFecha = Me.Columns("Fecha")
            Me.columnPorcentajeDescuento = Me.Columns("PorcentajeDescuento")
            Me.columnSubTotalAntesDescuento = Me.Columns("SubTotalAntesDescuento")
            Me.columnImporteDescuento = Me.Columns("ImporteDescuento")
            Me.columnImporteIVA = Me.Columns("ImporteIVA")
            Me.columnTotal = Me.Columns("Total")
            Me.columnObservaciones = Me.Columns("Observaciones")
            Me.columnCantidad = Me.Columns("Cantidad")
            Me.columnPrecio = Me.Columns("Precio")
            Me.columnPrecioFinal = Me.Columns("PrecioFinal")
            Me.columnDetallePorcentajeDescuento = Me.Columns("DetallePorcentajeDescuento")
            Me.columnCantidadLetra = Me.Columns("CantidadLetra")
            Me.columnClienteNombre = Me.Columns("ClienteNombre")
            Me.columnNombreCliente = Me.Columns("NombreCliente")
            Me.columnDireccionCliente = Me.Columns("DireccionCliente")
            Me.columnEmisorNombre = Me.Columns("EmisorNombre")
            Me.columnDireccionEmisor = Me.Columns("DireccionEmisor")
            Me.columnEmisorTelefonos = Me.Columns("EmisorTelefonos")
            Me.columnEmisoremail = Me.Columns("Emisoremail")
            Me.columnEmisorPaginaWeb = Me.Columns("EmisorPaginaWeb")
            Me.columnProducto = Me.Columns("Producto")
            Me.columnUnidadMedida = Me.Columns("UnidadMedida")
            Me.columnLogotipo = Me.Columns("Logotipo")
            Me.columnIdentificador = Me.Columns("Identificador")
            Me.columnModelo = Me.Columns("Modelo")
            Me.columnMunicipio = Me.Columns("Municipio")
            Me.columnEstado = Me.Columns("Estado")
            Me.columnObservacionesProducto = Me.Columns("ObservacionesProducto")
            Me.columnNombreCompleto = Me.Columns("NombreCompleto")
            Me.columnPuesto = Me.Columns("Puesto")
            Me.columnLeyendaCotizacion = Me.Columns("LeyendaCotizacion")
            Me.columnBanco = Me.Columns("Banco")
            Me.columnCuentaBanco = Me.Columns("CuentaBanco")
            Me.columnCLABEBanco = Me.Columns("CLABEBanco")
            Me.columnImprimirModelo = Me.Columns("ImprimirModelo")
            Me.columnImprimirClave = Me.Columns("ImprimirClave")
            Me.columnImporteIEPS = Me.Columns("ImporteIEPS")
            Me.columnImagen = Me.Columns("Imagen")
            Me.columnLargoCristal = Me.Columns("LargoCristal")
            Me.columnAnchoCristal = Me.Columns("AnchoCristal")
            Me.columnesServicioCristal = Me.Columns("esServicioCristal")
            Me.columnLado1 = Me.Columns("Lado1")
            Me.columnLado2 = Me.Columns("Lado2")
            Me.columnLado3 = Me.Columns("Lado3")
            Me.columnLado4 = Me.Columns("Lado4")
            Me.columnCodigoComisionista = Me.Columns("CodigoComisionista")
            Me.columnNombreComisionista = Me.Columns("NombreComisionista")
            Me.columnCodigoCliente = Me.Columns("CodigoCliente")
            Me.columnTelefonosCliente = Me.Columns("TelefonosCliente")
        End Sub
        
    End Class
    
End Class
