Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPCobrosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.NumeroDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroDocumento' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.NumeroDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Operacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.OperacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Operacion' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.OperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banco() As String
            Get
                Return CType(Me(Me.tableSPCobros.BancoColumn),String)
            End Get
            Set
                Me(Me.tableSPCobros.BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroCuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.NumeroCuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroCuenta' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.NumeroCuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalAntesDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPCobros.SubTotalAntesDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCobros.SubTotalAntesDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPCobros.ImporteDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCobros.ImporteDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotal' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIVA() As Decimal
            Get
                Return CType(Me(Me.tableSPCobros.ImporteIVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCobros.ImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIEPS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.ImporteIEPSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIEPS' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.ImporteIEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPCobros.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCobros.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.SaldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Saldo' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.SaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC() As String
            Get
                Return CType(Me(Me.tableSPCobros.RFCColumn),String)
            End Get
            Set
                Me(Me.tableSPCobros.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idUsuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.idUsuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idUsuario' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.idUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreCompleto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.NombreCompletoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreCompleto' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.NombreCompletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idUsuarioFactura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.idUsuarioFacturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idUsuarioFactura' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.idUsuarioFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsuarioFactura() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.UsuarioFacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UsuarioFactura' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.UsuarioFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.VendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vendedor' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.VendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaComprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.RutaComprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaComprobante' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.RutaComprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCobro() As Integer
            Get
                Return CType(Me(Me.tableSPCobros.idCobroColumn),Integer)
            End Get
            Set
                Me(Me.tableSPCobros.idCobroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CualFecha() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.CualFechaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CualFecha' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.CualFechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Facturado() As Boolean
            Get
                Return CType(Me(Me.tableSPCobros.FacturadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableSPCobros.FacturadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioFacturaNotaVentaFacturada() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.FolioFacturaNotaVentaFacturadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioFacturaNotaVentaFacturada' de la tabla 'SPCobros' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.FolioFacturaNotaVentaFacturadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cobrador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.CobradorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cobrador' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.CobradorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPCobros.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPCobros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCobros.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVerificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.VerificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVerificadoNull()
            Me(Me.tableSPCobros.VerificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaCapturaNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.FechaCapturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaCapturaNull()
            Me(Me.tableSPCobros.FechaCapturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.CodigoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoClienteNull()
            Me(Me.tableSPCobros.CodigoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableSPCobros.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableSPCobros.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPCobros.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUUIDNull()
            Me(Me.tableSPCobros.UUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.NumeroDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroDocumentoNull()
            Me(Me.tableSPCobros.NumeroDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableSPCobros.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperacionNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.OperacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOperacionNull()
            Me(Me.tableSPCobros.OperacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroCuentaNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.NumeroCuentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroCuentaNull()
            Me(Me.tableSPCobros.NumeroCuentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalNull()
            Me(Me.tableSPCobros.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteIEPSNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.ImporteIEPSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteIEPSNull()
            Me(Me.tableSPCobros.ImporteIEPSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPCobros.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.SaldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoNull()
            Me(Me.tableSPCobros.SaldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPCobros.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.idUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidUsuarioNull()
            Me(Me.tableSPCobros.idUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreCompletoNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.NombreCompletoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreCompletoNull()
            Me(Me.tableSPCobros.NombreCompletoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidUsuarioFacturaNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.idUsuarioFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidUsuarioFacturaNull()
            Me(Me.tableSPCobros.idUsuarioFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsuarioFacturaNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.UsuarioFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsuarioFacturaNull()
            Me(Me.tableSPCobros.UsuarioFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendedorNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.VendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendedorNull()
            Me(Me.tableSPCobros.VendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaComprobanteNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.RutaComprobanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaComprobanteNull()
            Me(Me.tableSPCobros.RutaComprobanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCualFechaNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.CualFechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCualFechaNull()
            Me(Me.tableSPCobros.CualFechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioFacturaNotaVentaFacturadaNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.FolioFacturaNotaVentaFacturadaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioFacturaNotaVentaFacturadaNull()
            Me(Me.tableSPCobros.FolioFacturaNotaVentaFacturadaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCobradorNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.CobradorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCobradorNull()
            Me(Me.tableSPCobros.CobradorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPCobros.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPCobros.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPCobros.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPPedidoRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPPedido As SPPedidoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPPedido = CType(Me.Table,SPPedidoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroPedido() As Integer
            Get
                Return CType(Me(Me.tableSPPedido.NumeroPedidoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPPedido.NumeroPedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPPedido.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPPedido.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPPedido.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPPedido' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPPedido.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPPedido.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPPedido.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableSPPedido.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableSPPedido.DescripcionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
