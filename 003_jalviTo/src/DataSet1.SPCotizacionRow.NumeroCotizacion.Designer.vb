Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPCotizacionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroCotizacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.NumeroCotizacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroCotizacion' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.NumeroCotizacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPCotizacion.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPCotizacion.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcentajeDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPCotizacion.PorcentajeDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCotizacion.PorcentajeDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalAntesDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPCotizacion.SubTotalAntesDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCotizacion.SubTotalAntesDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPCotizacion.ImporteDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCotizacion.ImporteDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.ImporteIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIVA' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.ImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPCotizacion.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCotizacion.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableSPCotizacion.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCotizacion.PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioFinal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.PrecioFinalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioFinal' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.PrecioFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetallePorcentajeDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPCotizacion.DetallePorcentajeDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCotizacion.DetallePorcentajeDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantidadLetra() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.CantidadLetraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CantidadLetra' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.CantidadLetraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.ClienteNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteNombre' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.ClienteNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.NombreClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreCliente' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.NombreClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.DireccionClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionCliente' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.DireccionClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.DireccionEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionEmisor' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.DireccionEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorTelefonos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.EmisorTelefonosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorTelefonos' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.EmisorTelefonosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Emisoremail() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.EmisoremailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Emisoremail' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.EmisoremailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorPaginaWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.EmisorPaginaWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorPaginaWeb' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.EmisorPaginaWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPCotizacion.ProductoColumn),String)
            End Get
            Set
                Me(Me.tableSPCotizacion.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadMedida() As String
            Get
                Return CType(Me(Me.tableSPCotizacion.UnidadMedidaColumn),String)
            End Get
            Set
                Me(Me.tableSPCotizacion.UnidadMedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logotipo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.LogotipoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Logotipo' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.LogotipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Identificador' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.IdentificadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Modelo' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.ModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Municipio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.MunicipioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Municipio' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.MunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesProducto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.ObservacionesProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesProducto' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.ObservacionesProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreCompleto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.NombreCompletoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreCompleto' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.NombreCompletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Puesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.PuestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Puesto' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.PuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeyendaCotizacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.LeyendaCotizacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LeyendaCotizacion' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.LeyendaCotizacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Banco' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuentaBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.CuentaBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaBanco' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.CuentaBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLABEBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.CLABEBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLABEBanco' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.CLABEBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImprimirModelo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.ImprimirModeloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImprimirModelo' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.ImprimirModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImprimirClave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.ImprimirClaveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImprimirClave' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.ImprimirClaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIEPS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.ImporteIEPSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIEPS' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.ImporteIEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imagen() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.ImagenColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Imagen' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.ImagenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LargoCristal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.LargoCristalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LargoCristal' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.LargoCristalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnchoCristal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.AnchoCristalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AnchoCristal' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.AnchoCristalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esServicioCristal() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.esServicioCristalColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'esServicioCristal' de la tabla 'SPCotizacion' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.esServicioCristalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lado1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.Lado1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Lado1' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.Lado1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lado2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.Lado2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Lado2' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.Lado2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lado3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.Lado3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Lado3' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.Lado3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lado4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.Lado4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Lado4' de la tabla 'SPCotizacion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.Lado4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoComisionista() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.CodigoComisionistaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoComisionista' de la tabla 'SPCotizacion' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.CodigoComisionistaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreComisionista() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacion.NombreComisionistaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreComisionista' de la tabla 'SPCotizacion' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacion.NombreComisionistaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
