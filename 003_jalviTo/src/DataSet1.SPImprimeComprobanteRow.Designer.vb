Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeComprobanteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComprobante.ClienteNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteNombre' de la tabla 'SPImprimeComprobante' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.ClienteNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComprobante.DireccionClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionCliente' de la tabla 'SPImprimeComprobante' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.DireccionClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Return CType(Me(Me.tableSPImprimeComprobante.EmisorNombreColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComprobante.DireccionEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionEmisor' de la tabla 'SPImprimeComprobante' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.DireccionEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorTelefonos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComprobante.EmisorTelefonosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorTelefonos' de la tabla 'SPImprimeComprobante' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.EmisorTelefonosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Emisoremail() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComprobante.EmisoremailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Emisoremail' de la tabla 'SPImprimeComprobante' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.EmisoremailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorPaginaWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComprobante.EmisorPaginaWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorPaginaWeb' de la tabla 'SPImprimeComprobante' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.EmisorPaginaWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPImprimeComprobante.ProductoColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesProducto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComprobante.ObservacionesProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesProducto' de la tabla 'SPImprimeComprobante'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.ObservacionesProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadMedida() As String
            Get
                Return CType(Me(Me.tableSPImprimeComprobante.UnidadMedidaColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.UnidadMedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logotipo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComprobante.LogotipoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Logotipo' de la tabla 'SPImprimeComprobante' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.LogotipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idTipoDocumento() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeComprobante.idTipoDocumentoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.idTipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return CType(Me(Me.tableSPImprimeComprobante.TipoDocumentoColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalLetras() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComprobante.TotalLetrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalLetras' de la tabla 'SPImprimeComprobante' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.TotalLetrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPago() As String
            Get
                Return CType(Me(Me.tableSPImprimeComprobante.FormaPagoColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.FormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetodoPago() As String
            Get
                Return CType(Me(Me.tableSPImprimeComprobante.MetodoPagoColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComprobante.MetodoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableSPImprimeComprobante.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPImprimeComprobante.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatosEnvioNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.DatosEnvioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatosEnvioNull()
            Me(Me.tableSPImprimeComprobante.DatosEnvioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.ClienteNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteNombreNull()
            Me(Me.tableSPImprimeComprobante.ClienteNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.DireccionClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionClienteNull()
            Me(Me.tableSPImprimeComprobante.DireccionClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.DireccionEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionEmisorNull()
            Me(Me.tableSPImprimeComprobante.DireccionEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorTelefonosNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.EmisorTelefonosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorTelefonosNull()
            Me(Me.tableSPImprimeComprobante.EmisorTelefonosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisoremailNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.EmisoremailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisoremailNull()
            Me(Me.tableSPImprimeComprobante.EmisoremailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorPaginaWebNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.EmisorPaginaWebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorPaginaWebNull()
            Me(Me.tableSPImprimeComprobante.EmisorPaginaWebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesProductoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.ObservacionesProductoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesProductoNull()
            Me(Me.tableSPImprimeComprobante.ObservacionesProductoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogotipoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.LogotipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogotipoNull()
            Me(Me.tableSPImprimeComprobante.LogotipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalLetrasNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeComprobante.TotalLetrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalLetrasNull()
            Me(Me.tableSPImprimeComprobante.TotalLetrasColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPEstadisticaVentasRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPEstadisticaVentas As SPEstadisticaVentasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPEstadisticaVentas = CType(Me.Table,SPEstadisticaVentasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Año() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPEstadisticaVentas.AñoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Año' de la tabla 'SPEstadisticaVentas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPEstadisticaVentas.AñoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPEstadisticaVentas.MesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Mes' de la tabla 'SPEstadisticaVentas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPEstadisticaVentas.MesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPEstadisticaVentas.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPEstadisticaVentas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPEstadisticaVentas.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPEstadisticaVentas.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPEstadisticaVentas' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPEstadisticaVentas.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPEstadisticaVentas.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPEstadisticaVentas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPEstadisticaVentas.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAñoNull() As Boolean
            Return Me.IsNull(Me.tableSPEstadisticaVentas.AñoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAñoNull()
            Me(Me.tableSPEstadisticaVentas.AñoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMesNull() As Boolean
            Return Me.IsNull(Me.tableSPEstadisticaVentas.MesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMesNull()
            Me(Me.tableSPEstadisticaVentas.MesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPEstadisticaVentas.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPEstadisticaVentas.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPEstadisticaVentas.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPEstadisticaVentas.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPEstadisticaVentas.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPEstadisticaVentas.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPChecadorRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPChecador As SPChecadorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPChecador = CType(Me.Table,SPChecadorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPChecador.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'SPChecador' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPChecador.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPChecador.FechaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha' de la tabla 'SPChecador' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPChecador.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Entrada_Oficina() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPChecador.Entrada_OficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Entrada Oficina' de la tabla 'SPChecador' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPChecador.Entrada_OficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Salida_Comida() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPChecador.Salida_ComidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Salida Comida' de la tabla 'SPChecador' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPChecador.Salida_ComidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TiempoManana() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPChecador.TiempoMananaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TiempoManana' de la tabla 'SPChecador' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPChecador.TiempoMananaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Entrada_Comida() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPChecador.Entrada_ComidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Entrada Comida' de la tabla 'SPChecador' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPChecador.Entrada_ComidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Salida_Oficina() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPChecador.Salida_OficinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Salida Oficina' de la tabla 'SPChecador' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPChecador.Salida_OficinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TiempoTarde() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPChecador.TiempoTardeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TiempoTarde' de la tabla 'SPChecador' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPChecador.TiempoTardeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnombreNull() As Boolean
            Return Me.IsNull(Me.tableSPChecador.nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnombreNull()
            Me(Me.tableSPChecador.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableSPChecador.FechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaNull()
            Me(Me.tableSPChecador.FechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntrada_OficinaNull() As Boolean
            Return Me.IsNull(Me.tableSPChecador.Entrada_OficinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntrada_OficinaNull()
            Me(Me.tableSPChecador.Entrada_OficinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalida_ComidaNull() As Boolean
            Return Me.IsNull(Me.tableSPChecador.Salida_ComidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalida_ComidaNull()
            Me(Me.tableSPChecador.Salida_ComidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTiempoMananaNull() As Boolean
            Return Me.IsNull(Me.tableSPChecador.TiempoMananaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTiempoMananaNull()
            Me(Me.tableSPChecador.TiempoMananaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntrada_ComidaNull() As Boolean
            Return Me.IsNull(Me.tableSPChecador.Entrada_ComidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntrada_ComidaNull()
            Me(Me.tableSPChecador.Entrada_ComidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalida_OficinaNull() As Boolean
            Return Me.IsNull(Me.tableSPChecador.Salida_OficinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalida_OficinaNull()
            Me(Me.tableSPChecador.Salida_OficinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTiempoTardeNull() As Boolean
            Return Me.IsNull(Me.tableSPChecador.TiempoTardeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTiempoTardeNull()
            Me(Me.tableSPChecador.TiempoTardeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPVentasPorComisionistaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPVentasPorComisionista As SPVentasPorComisionistaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPVentasPorComisionista = CType(Me.Table,SPVentasPorComisionistaDataTable)
        End Sub
        
    End Class
    
End Class
