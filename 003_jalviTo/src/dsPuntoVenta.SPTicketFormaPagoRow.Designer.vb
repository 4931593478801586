Option Strict Off
Option Explicit On

Partial Public Class dsPuntoVenta
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SPTicketFormaPagoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCondicionesPago() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPTicketFormaPago.idCondicionesPagoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idCondicionesPago' de la tabla 'SPTicketFormaPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPTicketFormaPago.idCondicionesPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotaVentaNull() As Boolean
            Return Me.IsNull(Me.tableSPTicketFormaPago.NotaVentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotaVentaNull()
            Me(Me.tableSPTicketFormaPago.NotaVentaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidFacturaNull() As Boolean
            Return Me.IsNull(Me.tableSPTicketFormaPago.idFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidFacturaNull()
            Me(Me.tableSPTicketFormaPago.idFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecibidoNull() As Boolean
            Return Me.IsNull(Me.tableSPTicketFormaPago.RecibidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecibidoNull()
            Me(Me.tableSPTicketFormaPago.RecibidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCambioNull() As Boolean
            Return Me.IsNull(Me.tableSPTicketFormaPago.CambioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCambioNull()
            Me(Me.tableSPTicketFormaPago.CambioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPTicketFormaPago.idFormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidFormaPagoNull()
            Me(Me.tableSPTicketFormaPago.idFormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidMetodoPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPTicketFormaPago.idMetodoPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidMetodoPagoNull()
            Me(Me.tableSPTicketFormaPago.idMetodoPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidCondicionesPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPTicketFormaPago.idCondicionesPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidCondicionesPagoNull()
            Me(Me.tableSPTicketFormaPago.idCondicionesPagoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPReportePuntoVentaProductosVendidosRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPReportePuntoVentaProductosVendidos As SPReportePuntoVentaProductosVendidosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPReportePuntoVentaProductosVendidos = CType(Me.Table,SPReportePuntoVentaProductosVendidosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.TipoDocumentoColumn),String)
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.FolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPReportePuntoVentaProductosVendidos' " & _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.ProductoColumn),String)
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.identificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'identificador' de la tabla 'SPReportePuntoVentaProductosV"& _ 
                            "endidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.identificadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.CantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'SPReportePuntoVentaProductosVendid"& _ 
                            "os' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Existencia() As Decimal
            Get
                Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.ExistenciaColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.ExistenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Minimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.MinimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Minimo' de la tabla 'SPReportePuntoVentaProductosVendidos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.MinimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPReportePuntoVentaProductosVendidos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Usuario' de la tabla 'SPReportePuntoVentaProductosVendidos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.UsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPReportePuntoVentaProductosVen"& _ 
                            "didos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Alias() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.AliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alias' de la tabla 'SPReportePuntoVentaProductosVendidos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.AliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logotipo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.LogotipoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Logotipo' de la tabla 'SPReportePuntoVentaProductosVendido"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.LogotipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoSeries() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.NoSeriesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoSeries' de la tabla 'SPReportePuntoVentaProductosVendid"& _ 
                            "os' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.NoSeriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familia() As String
            Get
                Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.FamiliaColumn),String)
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.FamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPReportePuntoVentaProductosVe"& _ 
                            "ndidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPReportePuntoVentaProductosVendidos.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPReportePuntoVentaProductosVend"& _ 
                            "idos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPReportePuntoVentaProductosVendidos.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidentificadorNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.identificadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidentificadorNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.identificadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.CantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.CantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinimoNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.MinimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinimoNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.MinimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.UsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsuarioNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.UsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AliasNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.AliasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AliasNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.AliasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogotipoNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.LogotipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogotipoNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.LogotipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoSeriesNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.NoSeriesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoSeriesNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.NoSeriesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPReportePuntoVentaProductosVendidos.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPReportePuntoVentaProductosVendidos.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPImprimeOperacionCajaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPImprimeOperacionCaja As SPImprimeOperacionCajaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPImprimeOperacionCaja = CType(Me.Table,SPImprimeOperacionCajaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idOperacionCaja() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeOperacionCaja.idOperacionCajaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeOperacionCaja.idOperacionCajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeOperacionCaja.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPImprimeOperacionCaja' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeOperacionCaja.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Operacion() As String
            Get
                Return CType(Me(Me.tableSPImprimeOperacionCaja.OperacionColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeOperacionCaja.OperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPImprimeOperacionCaja.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPImprimeOperacionCaja.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeOperacionCaja.ImporteColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeOperacionCaja.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Multiplicador() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeOperacionCaja.MultiplicadorColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeOperacionCaja.MultiplicadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idUsuario() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeOperacionCaja.idUsuarioColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeOperacionCaja.idUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeOperacionCaja.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Usuario' de la tabla 'SPImprimeOperacionCaja' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeOperacionCaja.UsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Recibido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeOperacionCaja.RecibidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Recibido' de la tabla 'SPImprimeOperacionCaja' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeOperacionCaja.RecibidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeOperacionCaja.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableSPImprimeOperacionCaja.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeOperacionCaja.UsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsuarioNull()
            Me(Me.tableSPImprimeOperacionCaja.UsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecibidoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeOperacionCaja.RecibidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecibidoNull()
            Me(Me.tableSPImprimeOperacionCaja.RecibidoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPBilletesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPBilletes As SPBilletesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPBilletes = CType(Me.Table,SPBilletesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MilCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.MilCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MilCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.MilCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MilTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.MilTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MilTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.MilTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuinientosCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.QuinientosCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'QuinientosCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.QuinientosCantidadColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
