Option Strict Off
Option Explicit On

Partial Public Class dsReportes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPBitacoraClienteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreCompletoNull()
            Me(Me.tableSPBitacoraCliente.NombreCompletoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPBitacoraCliente.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPBitacoraCliente.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiroComercialNull() As Boolean
            Return Me.IsNull(Me.tableSPBitacoraCliente.GiroComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiroComercialNull()
            Me(Me.tableSPBitacoraCliente.GiroComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanalNull() As Boolean
            Return Me.IsNull(Me.tableSPBitacoraCliente.CanalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanalNull()
            Me(Me.tableSPBitacoraCliente.CanalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoriaNull() As Boolean
            Return Me.IsNull(Me.tableSPBitacoraCliente.CategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoriaNull()
            Me(Me.tableSPBitacoraCliente.CategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPBitacoraCliente.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPBitacoraCliente.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPBitacoraCliente.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPBitacoraCliente.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPReporteEspecialUtilidadRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPReporteEspecialUtilidad As SPReporteEspecialUtilidadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPReporteEspecialUtilidad = CType(Me.Table,SPReporteEspecialUtilidadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPReporteEspecialUtilidad.ProductoColumn),String)
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familia() As String
            Get
                Return CType(Me(Me.tableSPReporteEspecialUtilidad.FamiliaColumn),String)
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.FamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPReporteEspecialUtilidad.IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Identificador' de la tabla 'SPReporteEspecialUtilidad' es " & _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.IdentificadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostoUnitarioConIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPReporteEspecialUtilidad.CostoUnitarioConIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CostoUnitarioConIVA' de la tabla 'SPReporteEspecialUtilidad' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.CostoUnitarioConIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostoUnitarioSinIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPReporteEspecialUtilidad.CostoUnitarioSinIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CostoUnitarioSinIVA' de la tabla 'SPReporteEspecialUtilidad' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.CostoUnitarioSinIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioConIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPReporteEspecialUtilidad.PrecioConIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioConIVA' de la tabla 'SPReporteEspecialUtilidad' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.PrecioConIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioSinIVA() As Decimal
            Get
                Return CType(Me(Me.tableSPReporteEspecialUtilidad.PrecioSinIVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.PrecioSinIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GananciaPieza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPReporteEspecialUtilidad.GananciaPiezaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'GananciaPieza' de la tabla 'SPReporteEspecialUtilidad' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.GananciaPiezaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPReporteEspecialUtilidad.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostoExtendido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPReporteEspecialUtilidad.CostoExtendidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CostoExtendido' de la tabla 'SPReporteEspecialUtilidad' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.CostoExtendidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VentaExtendida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPReporteEspecialUtilidad.VentaExtendidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VentaExtendida' de la tabla 'SPReporteEspecialUtilidad' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.VentaExtendidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UtilidadBruta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPReporteEspecialUtilidad.UtilidadBrutaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UtilidadBruta' de la tabla 'SPReporteEspecialUtilidad' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.UtilidadBrutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoUtilidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPReporteEspecialUtilidad.PorcientoUtilidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoUtilidad' de la tabla 'SPReporteEspecialUtilidad' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.PorcientoUtilidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPReporteEspecialUtilidad.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPReporteEspecialUtilidad' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPReporteEspecialUtilidad.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPReporteEspecialUtilidad' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReporteEspecialUtilidad.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentificadorNull() As Boolean
            Return Me.IsNull(Me.tableSPReporteEspecialUtilidad.IdentificadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentificadorNull()
            Me(Me.tableSPReporteEspecialUtilidad.IdentificadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostoUnitarioConIVANull() As Boolean
            Return Me.IsNull(Me.tableSPReporteEspecialUtilidad.CostoUnitarioConIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostoUnitarioConIVANull()
            Me(Me.tableSPReporteEspecialUtilidad.CostoUnitarioConIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostoUnitarioSinIVANull() As Boolean
            Return Me.IsNull(Me.tableSPReporteEspecialUtilidad.CostoUnitarioSinIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostoUnitarioSinIVANull()
            Me(Me.tableSPReporteEspecialUtilidad.CostoUnitarioSinIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioConIVANull() As Boolean
            Return Me.IsNull(Me.tableSPReporteEspecialUtilidad.PrecioConIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioConIVANull()
            Me(Me.tableSPReporteEspecialUtilidad.PrecioConIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGananciaPiezaNull() As Boolean
            Return Me.IsNull(Me.tableSPReporteEspecialUtilidad.GananciaPiezaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGananciaPiezaNull()
            Me(Me.tableSPReporteEspecialUtilidad.GananciaPiezaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostoExtendidoNull() As Boolean
            Return Me.IsNull(Me.tableSPReporteEspecialUtilidad.CostoExtendidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostoExtendidoNull()
            Me(Me.tableSPReporteEspecialUtilidad.CostoExtendidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVentaExtendidaNull() As Boolean
            Return Me.IsNull(Me.tableSPReporteEspecialUtilidad.VentaExtendidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVentaExtendidaNull()
            Me(Me.tableSPReporteEspecialUtilidad.VentaExtendidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUtilidadBrutaNull() As Boolean
            Return Me.IsNull(Me.tableSPReporteEspecialUtilidad.UtilidadBrutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUtilidadBrutaNull()
            Me(Me.tableSPReporteEspecialUtilidad.UtilidadBrutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorcientoUtilidadNull() As Boolean
            Return Me.IsNull(Me.tableSPReporteEspecialUtilidad.PorcientoUtilidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorcientoUtilidadNull()
            Me(Me.tableSPReporteEspecialUtilidad.PorcientoUtilidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPReporteEspecialUtilidad.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPReporteEspecialUtilidad.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPReporteEspecialUtilidad.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPReporteEspecialUtilidad.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPProductosMasVendidosRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPProductosMasVendidos As SPProductosMasVendidosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPProductosMasVendidos = CType(Me.Table,SPProductosMasVendidosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente' de la tabla 'SPProductosMasVendidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return CType(Me(Me.tableSPProductosMasVendidos.TipoDocumentoColumn),String)
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.FolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPProductosMasVendidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableSPProductosMasVendidos.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.ProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto' de la tabla 'SPProductosMasVendidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Identificador' de la tabla 'SPProductosMasVendidos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.IdentificadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Modelo' de la tabla 'SPProductosMasVendidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.ModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.CantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'SPProductosMasVendidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadMedida() As String
            Get
                Return CType(Me(Me.tableSPProductosMasVendidos.UnidadMedidaColumn),String)
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.UnidadMedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoDeBarras() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.CodigoDeBarrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoDeBarras' de la tabla 'SPProductosMasVendidos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.CodigoDeBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotal' de la tabla 'SPProductosMasVendidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVA' de la tabla 'SPProductosMasVendidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IEPS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.IEPSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IEPS' de la tabla 'SPProductosMasVendidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.IEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoIEPS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.PorcientoIEPSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoIEPS' de la tabla 'SPProductosMasVendidos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.PorcientoIEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPProductosMasVendidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.CalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Calle' de la tabla 'SPProductosMasVendidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.CalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroExterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPProductosMasVendidos.NumeroExteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroExterior' de la tabla 'SPProductosMasVendidos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPProductosMasVendidos.NumeroExteriorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
