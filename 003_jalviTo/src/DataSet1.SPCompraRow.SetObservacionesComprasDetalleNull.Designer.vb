Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPCompraRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesComprasDetalleNull()
            Me(Me.tableSPCompra.ObservacionesComprasDetalleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPMovimientosProveedorRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPMovimientosProveedor As SPMovimientosProveedorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPMovimientosProveedor = CType(Me.Table,SPMovimientosProveedorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCompra() As Integer
            Get
                Return CType(Me(Me.tableSPMovimientosProveedor.idCompraColumn),Integer)
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.idCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPMovimientosProveedor.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Return CType(Me(Me.tableSPMovimientosProveedor.NombreColumn),String)
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC() As String
            Get
                Return CType(Me(Me.tableSPMovimientosProveedor.RFCColumn),String)
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return CType(Me(Me.tableSPMovimientosProveedor.TipoDocumentoColumn),String)
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.FolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPMovimientosProveedor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalCompras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.TotalComprasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalCompras' de la tabla 'SPMovimientosProveedor' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.TotalComprasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalDevoluciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.TotalDevolucionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalDevoluciones' de la tabla 'SPMovimientosProveedor' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.TotalDevolucionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPMovimientosProveedor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pagado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.PagadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pagado' de la tabla 'SPMovimientosProveedor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.PagadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.SaldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Saldo' de la tabla 'SPMovimientosProveedor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.SaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaPago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.FechaPagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaPago' de la tabla 'SPMovimientosProveedor' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.FechaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Operacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.OperacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Operacion' de la tabla 'SPMovimientosProveedor' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.OperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Banco' de la tabla 'SPMovimientosProveedor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pago' de la tabla 'SPMovimientosProveedor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.PagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocumentoPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.DocumentoPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DocumentoPago' de la tabla 'SPMovimientosProveedor' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.DocumentoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPMovimientosProveedor' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logotipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.LogotipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Logotipo' de la tabla 'SPMovimientosProveedor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.LogotipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dias() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.DiasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Dias' de la tabla 'SPMovimientosProveedor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.DiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlObra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.ControlObraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ControlObra' de la tabla 'SPMovimientosProveedor' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.ControlObraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obra() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.ObraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Obra' de la tabla 'SPMovimientosProveedor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.ObraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPMovimientosProveedor' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPMovimientosProveedor.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPMovimientosProveedor' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMovimientosProveedor.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPMovimientosProveedor.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalComprasNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.TotalComprasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalComprasNull()
            Me(Me.tableSPMovimientosProveedor.TotalComprasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalDevolucionesNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.TotalDevolucionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalDevolucionesNull()
            Me(Me.tableSPMovimientosProveedor.TotalDevolucionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPMovimientosProveedor.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagadoNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.PagadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagadoNull()
            Me(Me.tableSPMovimientosProveedor.PagadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.SaldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoNull()
            Me(Me.tableSPMovimientosProveedor.SaldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.FechaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaPagoNull()
            Me(Me.tableSPMovimientosProveedor.FechaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperacionNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.OperacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOperacionNull()
            Me(Me.tableSPMovimientosProveedor.OperacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancoNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.BancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancoNull()
            Me(Me.tableSPMovimientosProveedor.BancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.PagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagoNull()
            Me(Me.tableSPMovimientosProveedor.PagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocumentoPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.DocumentoPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocumentoPagoNull()
            Me(Me.tableSPMovimientosProveedor.DocumentoPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPMovimientosProveedor.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogotipoNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.LogotipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogotipoNull()
            Me(Me.tableSPMovimientosProveedor.LogotipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.DiasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasNull()
            Me(Me.tableSPMovimientosProveedor.DiasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlObraNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.ControlObraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlObraNull()
            Me(Me.tableSPMovimientosProveedor.ControlObraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObraNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.ObraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObraNull()
            Me(Me.tableSPMovimientosProveedor.ObraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPMovimientosProveedor.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPMovimientosProveedor.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPMovimientosProveedor.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPBuscarTallaColorRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPBuscarTallaColor As SPBuscarTallaColorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPBuscarTallaColor = CType(Me.Table,SPBuscarTallaColorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idProductoTallaColor() As Integer
            Get
                Return CType(Me(Me.tableSPBuscarTallaColor.idProductoTallaColorColumn),Integer)
            End Get
            Set
                Me(Me.tableSPBuscarTallaColor.idProductoTallaColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPBuscarTallaColor.IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Identificador' de la tabla 'SPBuscarTallaColor' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBuscarTallaColor.IdentificadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPBuscarTallaColor.ProductoColumn),String)
            End Get
            Set
                Me(Me.tableSPBuscarTallaColor.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familia() As String
            Get
                Return CType(Me(Me.tableSPBuscarTallaColor.FamiliaColumn),String)
            End Get
            Set
                Me(Me.tableSPBuscarTallaColor.FamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPBuscarTallaColor.SubFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubFamilia' de la tabla 'SPBuscarTallaColor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBuscarTallaColor.SubFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioConIva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBuscarTallaColor.PrecioConIvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioConIva' de la tabla 'SPBuscarTallaColor' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBuscarTallaColor.PrecioConIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Existencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBuscarTallaColor.ExistenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Existencia' de la tabla 'SPBuscarTallaColor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBuscarTallaColor.ExistenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As String
            Get
                Return CType(Me(Me.tableSPBuscarTallaColor.ColorColumn),String)
            End Get
            Set
                Me(Me.tableSPBuscarTallaColor.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Talla() As String
            Get
                Return CType(Me(Me.tableSPBuscarTallaColor.TallaColumn),String)
            End Get
            Set
                Me(Me.tableSPBuscarTallaColor.TallaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPBuscarTallaColor.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Codigo' de la tabla 'SPBuscarTallaColor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBuscarTallaColor.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoBarras() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPBuscarTallaColor.CodigoBarrasColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoBarras' de la tabla 'SPBuscarTallaColor' es DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSPBuscarTallaColor.CodigoBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentificadorNull() As Boolean
            Return Me.IsNull(Me.tableSPBuscarTallaColor.IdentificadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentificadorNull()
            Me(Me.tableSPBuscarTallaColor.IdentificadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableSPBuscarTallaColor.SubFamiliaColumn)
        End Function
        
    End Class
    
End Class
