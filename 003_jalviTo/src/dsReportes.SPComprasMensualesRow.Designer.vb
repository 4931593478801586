Partial Public Class dsReportes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPComprasMensualesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPComprasMensuales.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPComprasMensuales.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPComprasMensuales.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPComprasMensuales.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPComprasMensuales.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPCostoDeLoVendidoRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPCostoDeLoVendido As SPCostoDeLoVendidoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPCostoDeLoVendido = CType(Me.Table,SPCostoDeLoVendidoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPCostoDeLoVendido.ProductoColumn),String)
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Identificador' de la tabla 'SPCostoDeLoVendido' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.IdentificadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Modelo' de la tabla 'SPCostoDeLoVendido' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.ModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadMedida() As String
            Get
                Return CType(Me(Me.tableSPCostoDeLoVendido.UnidadMedidaColumn),String)
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.UnidadMedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPCostoDeLoVendido.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioCompra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.PrecioCompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioCompra' de la tabla 'SPCostoDeLoVendido' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.PrecioCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostoSinIva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.CostoSinIvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CostoSinIva' de la tabla 'SPCostoDeLoVendido' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.CostoSinIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Costo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.CostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Costo' de la tabla 'SPCostoDeLoVendido' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotal' de la tabla 'SPCostoDeLoVendido' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalIVA() As Decimal
            Get
                Return CType(Me(Me.tableSPCostoDeLoVendido.TotalIVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.TotalIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IEPS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.IEPSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IEPS' de la tabla 'SPCostoDeLoVendido' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.IEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.TotalDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalDetalle' de la tabla 'SPCostoDeLoVendido' es DBNul"& _ 
                            "l.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.TotalDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Utilidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.UtilidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Utilidad' de la tabla 'SPCostoDeLoVendido' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.UtilidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.VendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vendedor' de la tabla 'SPCostoDeLoVendido' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.VendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPCostoDeLoVendido' es DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPCostoDeLoVendido.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPCostoDeLoVendido' es DBNull"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tableSPCostoDeLoVendido.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentificadorNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.IdentificadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentificadorNull()
            Me(Me.tableSPCostoDeLoVendido.IdentificadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModeloNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.ModeloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModeloNull()
            Me(Me.tableSPCostoDeLoVendido.ModeloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioCompraNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.PrecioCompraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioCompraNull()
            Me(Me.tableSPCostoDeLoVendido.PrecioCompraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostoSinIvaNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.CostoSinIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostoSinIvaNull()
            Me(Me.tableSPCostoDeLoVendido.CostoSinIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostoNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.CostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostoNull()
            Me(Me.tableSPCostoDeLoVendido.CostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalNull()
            Me(Me.tableSPCostoDeLoVendido.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIEPSNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.IEPSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIEPSNull()
            Me(Me.tableSPCostoDeLoVendido.IEPSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.TotalDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalDetalleNull()
            Me(Me.tableSPCostoDeLoVendido.TotalDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUtilidadNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.UtilidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUtilidadNull()
            Me(Me.tableSPCostoDeLoVendido.UtilidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendedorNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.VendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendedorNull()
            Me(Me.tableSPCostoDeLoVendido.VendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPCostoDeLoVendido.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPCostoDeLoVendido.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPCostoDeLoVendido.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPreporteMejoresClientesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPreporteMejoresClientes As SPreporteMejoresClientesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPreporteMejoresClientes = CType(Me.Table,SPreporteMejoresClientesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPreporteMejoresClientes.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPreporteMejoresClientes' "& _ 
                            "es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPreporteMejoresClientes.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPreporteMejoresClientes.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente' de la tabla 'SPreporteMejoresClientes' es DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPreporteMejoresClientes.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFc() As String
            Get
                Return CType(Me(Me.tableSPreporteMejoresClientes.RFcColumn),String)
            End Get
            Set
                Me(Me.tableSPreporteMejoresClientes.RFcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefonos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPreporteMejoresClientes.TelefonosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Telefonos' de la tabla 'SPreporteMejoresClientes' es "& _ 
                            "DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPreporteMejoresClientes.TelefonosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPreporteMejoresClientes.VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ventas' de la tabla 'SPreporteMejoresClientes' es DBN"& _ 
                            "ull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPreporteMejoresClientes.VentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPreporteMejoresClientes.SaldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Saldo' de la tabla 'SPreporteMejoresClientes' es DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPreporteMejoresClientes.SaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPreporteMejoresClientes.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPreporteMejoresClientes' e"& _ 
                            "s DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPreporteMejoresClientes.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPreporteMejoresClientes.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPreporteMejoresClientes' es "& _ 
                            "DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPreporteMejoresClientes.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPreporteMejoresClientes.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPreporteMejoresClientes.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPreporteMejoresClientes.ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteNull()
            Me(Me.tableSPreporteMejoresClientes.ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonosNull() As Boolean
            Return Me.IsNull(Me.tableSPreporteMejoresClientes.TelefonosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonosNull()
            Me(Me.tableSPreporteMejoresClientes.TelefonosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVentasNull() As Boolean
            Return Me.IsNull(Me.tableSPreporteMejoresClientes.VentasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVentasNull()
            Me(Me.tableSPreporteMejoresClientes.VentasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoNull() As Boolean
            Return Me.IsNull(Me.tableSPreporteMejoresClientes.SaldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoNull()
            Me(Me.tableSPreporteMejoresClientes.SaldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPreporteMejoresClientes.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPreporteMejoresClientes.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPreporteMejoresClientes.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPreporteMejoresClientes.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPImprimeCodigoBarrasComprasRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPImprimeCodigoBarrasCompras As SPImprimeCodigoBarrasComprasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPImprimeCodigoBarrasCompras = CType(Me.Table,SPImprimeCodigoBarrasComprasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property precioventaenclave() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCodigoBarrasCompras.precioventaenclaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'precioventaenclave' de la tabla 'SPImprimeCodigoBarras"& _ 
                            "Compras' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCodigoBarrasCompras.precioventaenclaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property producto() As String
            Get
                Return CType(Me(Me.tableSPImprimeCodigoBarrasCompras.productoColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeCodigoBarrasCompras.productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proveedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCodigoBarrasCompras.proveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'proveedor' de la tabla 'SPImprimeCodigoBarrasCompras' "& _ 
                            "es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCodigoBarrasCompras.proveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCodigoBarrasCompras.identificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'identificador' de la tabla 'SPImprimeCodigoBarrasComp"& _ 
                            "ras' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCodigoBarrasCompras.identificadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableSPImprimeCodigoBarrasCompras.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPImprimeCodigoBarrasCompras.fechaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
