Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPMovimientosProductoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendedorNull()
            Me(Me.tableSPMovimientosProducto.VendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProducto.LoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoteNull()
            Me(Me.tableSPMovimientosProducto.LoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProducto.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPMovimientosProducto.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProducto.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPMovimientosProducto.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPFacturaComplementoLeyendasFiscalesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturaComplementoLeyendasFiscales As SPFacturaComplementoLeyendasFiscalesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturaComplementoLeyendasFiscales = CType(Me.Table,SPFacturaComplementoLeyendasFiscalesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tableSPFacturaComplementoLeyendasFiscales.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoLeyendasFiscales.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeyendasFiscalesDisposicionFiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesDisposicionFiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LeyendasFiscalesDisposicionFiscal' de la tabla 'SPFacturaComp"& _ 
                            "lementoLeyendasFiscales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesDisposicionFiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeyendasFiscalesNorma() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesNormaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LeyendasFiscalesNorma' de la tabla 'SPFacturaComplementoLeyend"& _ 
                            "asFiscales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesNormaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeyendasFiscalesTextoLeyenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesTextoLeyendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LeyendasFiscalesTextoLeyenda' de la tabla 'SPFacturaComplement"& _ 
                            "oLeyendasFiscales' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesTextoLeyendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeyendasFiscalesDisposicionFiscalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesDisposicionFiscalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeyendasFiscalesDisposicionFiscalNull()
            Me(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesDisposicionFiscalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeyendasFiscalesNormaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesNormaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeyendasFiscalesNormaNull()
            Me(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesNormaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeyendasFiscalesTextoLeyendaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesTextoLeyendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeyendasFiscalesTextoLeyendaNull()
            Me(Me.tableSPFacturaComplementoLeyendasFiscales.LeyendasFiscalesTextoLeyendaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPPagosRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPPagos As SPPagosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPPagos = CType(Me.Table,SPPagosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaPago() As Date
            Get
                Return CType(Me(Me.tableSPPagos.FechaPagoColumn),Date)
            End Get
            Set
                Me(Me.tableSPPagos.FechaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPPagos.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPPagos.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Return CType(Me(Me.tableSPPagos.NombreColumn),String)
            End Get
            Set
                Me(Me.tableSPPagos.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return CType(Me(Me.tableSPPagos.TipoDocumentoColumn),String)
            End Get
            Set
                Me(Me.tableSPPagos.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPPagos.FolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPPagos.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCompra() As Integer
            Get
                Return CType(Me(Me.tableSPPagos.idCompraColumn),Integer)
            End Get
            Set
                Me(Me.tableSPPagos.idCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPPagos.NumeroDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroDocumento' de la tabla 'SPPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPPagos.NumeroDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Operacion() As String
            Get
                Return CType(Me(Me.tableSPPagos.OperacionColumn),String)
            End Get
            Set
                Me(Me.tableSPPagos.OperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoGasto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPPagos.TipoGastoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoGasto' de la tabla 'SPPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPPagos.TipoGastoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banco() As String
            Get
                Return CType(Me(Me.tableSPPagos.BancoColumn),String)
            End Get
            Set
                Me(Me.tableSPPagos.BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPPagos.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPPagos.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC() As String
            Get
                Return CType(Me(Me.tableSPPagos.RFCColumn),String)
            End Get
            Set
                Me(Me.tableSPPagos.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Return CType(Me(Me.tableSPPagos.EmisorNombreColumn),String)
            End Get
            Set
                Me(Me.tableSPPagos.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPPagos.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPPagos.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPPagos.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPPagos.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPPagos.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPPagos.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableSPPagos.NumeroDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroDocumentoNull()
            Me(Me.tableSPPagos.NumeroDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoGastoNull() As Boolean
            Return Me.IsNull(Me.tableSPPagos.TipoGastoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoGastoNull()
            Me(Me.tableSPPagos.TipoGastoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPPagos.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPPagos.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPPagos.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPPagos.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPImprimePolizaServicioRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPImprimePolizaServicio As SPImprimePolizaServicioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPImprimePolizaServicio = CType(Me.Table,SPImprimePolizaServicioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero() As Integer
            Get
                Return CType(Me(Me.tableSPImprimePolizaServicio.NumeroColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.NumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicio() As Date
            Get
                Return CType(Me(Me.tableSPImprimePolizaServicio.FechaInicioColumn),Date)
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.FechaInicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFin() As Date
            Get
                Return CType(Me(Me.tableSPImprimePolizaServicio.FechaFinColumn),Date)
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.FechaFinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPImprimePolizaServicio' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaSAT() As String
            Get
                Return CType(Me(Me.tableSPImprimePolizaServicio.FechaSATColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.FechaSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPImprimePolizaServicio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalConDescuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.SubTotalConDescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotalConDescuento' de la tabla 'SPImprimePolizaServicio' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.SubTotalConDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIVA() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimePolizaServicio.ImporteIVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.ImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalLetras() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.TotalLetrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalLetras' de la tabla 'SPImprimePolizaServicio' es DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.TotalLetrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUID' de la tabla 'SPImprimePolizaServicio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCCliente() As String
            Get
                Return CType(Me(Me.tableSPImprimePolizaServicio.RFCClienteColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.RFCClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.NombreClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreCliente' de la tabla 'SPImprimePolizaServicio' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.NombreClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalleCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.CalleClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CalleCliente' de la tabla 'SPImprimePolizaServicio' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.CalleClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumExtCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.NumExtClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumExtCliente' de la tabla 'SPImprimePolizaServicio' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.NumExtClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumIntCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.NumIntClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumIntCliente' de la tabla 'SPImprimePolizaServicio' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.NumIntClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColoniaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.ColoniaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ColoniaCliente' de la tabla 'SPImprimePolizaServicio' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.ColoniaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalidadCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.LocalidadClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LocalidadCliente' de la tabla 'SPImprimePolizaServicio' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.LocalidadClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MunicipioCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.MunicipioClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MunicipioCliente' de la tabla 'SPImprimePolizaServicio' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.MunicipioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstadoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.EstadoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EstadoCliente' de la tabla 'SPImprimePolizaServicio' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.EstadoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisCliente() As String
            Get
                Return CType(Me(Me.tableSPImprimePolizaServicio.PaisClienteColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.PaisClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.CPClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CPCliente' de la tabla 'SPImprimePolizaServicio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.CPClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreEmisor() As String
            Get
                Return CType(Me(Me.tableSPImprimePolizaServicio.NombreEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.NombreEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCEmisor() As String
            Get
                Return CType(Me(Me.tableSPImprimePolizaServicio.RFCEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.RFCEmisorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
