Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaAduanaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoIVADetalle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.PorcientoIVADetalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoIVADetalle' de la tabla 'SPFacturaAduana' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.PorcientoIVADetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoIEPSDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.PorcientoIEPSDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoIEPSDetalle' de la tabla 'SPFacturaAduana' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.PorcientoIEPSDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.NombreUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreUsuario' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.NombreUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MensajeFactura() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.MensajeFacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MensajeFactura' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.MensajeFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuentaPredial() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.CuentaPredialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaPredial' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.CuentaPredialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioConIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.PrecioConIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioConIVA' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.PrecioConIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroCliente() As Integer
            Get
                Return CType(Me(Me.tableSPFacturaAduana.NumeroClienteColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturaAduana.NumeroClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoComisionista() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.CodigoComisionistaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoComisionista' de la tabla 'SPFacturaAduana' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.CodigoComisionistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreVendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.NombreVendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreVendedor' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.NombreVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Banco' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuentaBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.CuentaBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaBanco' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.CuentaBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLABEBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.CLABEBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLABEBanco' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.CLABEBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetIvaDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.RetIvaDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RetIvaDetalle' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.RetIvaDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISRDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ISRDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ISRDetalle' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ISRDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saldo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.SaldoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Saldo' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.SaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UltimoCobroCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.UltimoCobroClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UltimoCobroCliente' de la tabla 'SPFacturaAduana' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.UltimoCobroClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DecimalesCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.DecimalesCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DecimalesCantidad' de la tabla 'SPFacturaAduana' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.DecimalesCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DecimalesPrecio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.DecimalesPrecioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DecimalesPrecio' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.DecimalesPrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImprimeDetallePaquete() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ImprimeDetallePaqueteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImprimeDetallePaquete' de la tabla 'SPFacturaAduana' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ImprimeDetallePaqueteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoIEPSDetalle1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.PorcientoIEPSDetalle1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoIEPSDetalle1' de la tabla 'SPFacturaAduana' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.PorcientoIEPSDetalle1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCEmisor() As String
            Get
                Return CType(Me(Me.tableSPFacturaAduana.RFCEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturaAduana.RFCEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsoCFDi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.UsoCFDiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UsoCFDi' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.UsoCFDiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moneda() As String
            Get
                Return CType(Me(Me.tableSPFacturaAduana.MonedaColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturaAduana.MonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveProdServ() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ClaveProdServColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveProdServ' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ClaveProdServColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoComprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.TipoComprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoComprobante' de la tabla 'SPFacturaAduana' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.TipoComprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC_PAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.RFC_PACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFC_PAC' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.RFC_PACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.TraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Trafico' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.TraficoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pedimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.PedimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pedimento' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.PedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaPedimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.FechaPedimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaPedimento' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.FechaPedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmbarcadoPor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.EmbarcadoPorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmbarcadoPor' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.EmbarcadoPorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bultos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.BultosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Bultos' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.BultosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Peso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.PesoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Peso' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mercancia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.MercanciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Mercancia' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.MercanciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Proveedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ProveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Proveedor' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Factura() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.FacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Factura' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.FacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoOperacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.TipoOperacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoOperacion' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.TipoOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ImporteTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteTotal' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ImporteTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCambioPed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.TipoCambioPedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCambioPed' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.TipoCambioPedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoUno() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ConceptoUnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConceptoUno' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ConceptoUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoDos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ConceptoDosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConceptoDos' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ConceptoDosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoTres() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ConceptoTresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConceptoTres' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ConceptoTresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoCuatro() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ConceptoCuatroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConceptoCuatro' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ConceptoCuatroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteUno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ImporteUnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteUno' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ImporteUnoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
