Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoComisionista() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CodigoComisionistaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoComisionista' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CodigoComisionistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreVendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NombreVendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreVendedor' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NombreVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Banco' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuentaBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CuentaBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaBanco' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CuentaBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLABEBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CLABEBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLABEBanco' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CLABEBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetIvaDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.RetIvaDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RetIvaDetalle' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.RetIvaDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISRDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ISRDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ISRDetalle' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ISRDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaldoCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.SaldoClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SaldoCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.SaldoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UltimoCobroCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.UltimoCobroClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UltimoCobroCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.UltimoCobroClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DecimalesCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DecimalesCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DecimalesCantidad' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DecimalesCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DecimalesPrecio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DecimalesPrecioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DecimalesPrecio' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DecimalesPrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImprimeDetallePaquete() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ImprimeDetallePaqueteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImprimeDetallePaquete' de la tabla 'SPFactura' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ImprimeDetallePaqueteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotariaEscritura() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NotariaEscrituraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NotariaEscritura' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NotariaEscrituraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescripcionRetencionUno() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DescripcionRetencionUnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescripcionRetencionUno' de la tabla 'SPFactura' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DescripcionRetencionUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteRetencionUno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ImporteRetencionUnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteRetencionUno' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ImporteRetencionUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescripcionRetencionDos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DescripcionRetencionDosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescripcionRetencionDos' de la tabla 'SPFactura' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DescripcionRetencionDosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteRetencionDos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ImporteRetencionDosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteRetencionDos' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ImporteRetencionDosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TasaRetencionUno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.TasaRetencionUnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TasaRetencionUno' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.TasaRetencionUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TasaRetencionDos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.TasaRetencionDosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TasaRetencionDos' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.TasaRetencionDosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NombreClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NombreClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.RFCClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFCCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.RFCClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalleCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CalleClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CalleCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CalleClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroExteriorCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NumeroExteriorClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroExteriorCliente' de la tabla 'SPFactura' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NumeroExteriorClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroInteriorCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NumeroInteriorClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroInteriorCliente' de la tabla 'SPFactura' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NumeroInteriorClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColoniaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ColoniaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ColoniaCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ColoniaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalidadCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.LocalidadClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LocalidadCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.LocalidadClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MunicipioCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.MunicipioClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MunicipioCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.MunicipioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstadoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.EstadoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EstadoCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.EstadoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PaisClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PaisClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoPostalCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CodigoPostalClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoPostalCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CodigoPostalClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroAutorizacionComplementoDonat() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NumeroAutorizacionComplementoDonatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroAutorizacionComplementoDonat' de la tabla 'SPFactu"& _ 
                            "ra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NumeroAutorizacionComplementoDonatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fechaAutorizacionComplementoDonat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.fechaAutorizacionComplementoDonatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechaAutorizacionComplementoDonat' de la tabla 'SPFactura"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.fechaAutorizacionComplementoDonatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property leyendaComplementoDonat() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.leyendaComplementoDonatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'leyendaComplementoDonat' de la tabla 'SPFactura' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.leyendaComplementoDonatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumPerLicoAutComplementoConst() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NumPerLicoAutComplementoConstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumPerLicoAutComplementoConst' de la tabla 'SPFactura' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NumPerLicoAutComplementoConstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalleComplementoConst() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CalleComplementoConstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CalleComplementoConst' de la tabla 'SPFactura' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CalleComplementoConstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoExteriorComplementoConst() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NoExteriorComplementoConstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoExteriorComplementoConst' de la tabla 'SPFactura' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NoExteriorComplementoConstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoInteriorComplementoConst() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NoInteriorComplementoConstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoInteriorComplementoConst' de la tabla 'SPFactura' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NoInteriorComplementoConstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColoniaComplementoConst() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ColoniaComplementoConstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ColoniaComplementoConst' de la tabla 'SPFactura' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ColoniaComplementoConstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalidadComplementoConst() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.LocalidadComplementoConstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LocalidadComplementoConst' de la tabla 'SPFactura' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.LocalidadComplementoConstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReferenciaComplementoConst() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ReferenciaComplementoConstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ReferenciaComplementoConst' de la tabla 'SPFactura' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ReferenciaComplementoConstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MunicipioComplementoConst() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.MunicipioComplementoConstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MunicipioComplementoConst' de la tabla 'SPFactura' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.MunicipioComplementoConstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstadoComplementoConst() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.EstadoComplementoConstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EstadoComplementoConst' de la tabla 'SPFactura' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.EstadoComplementoConstColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
