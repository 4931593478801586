Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPCompraRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioCompra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.FolioCompraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioCompra' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.FolioCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idTipoDocumento() As Integer
            Get
                Return CType(Me(Me.tableSPCompra.idTipoDocumentoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPCompra.idTipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return CType(Me(Me.tableSPCompra.TipoDocumentoColumn),String)
            End Get
            Set
                Me(Me.tableSPCompra.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProveedorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.ProveedorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProveedorNombre' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.ProveedorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionProveedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.DireccionProveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionProveedor' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.DireccionProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.DireccionEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionEmisor' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.DireccionEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idProveedor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.idProveedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idProveedor' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.idProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.FormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.FormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetodoPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.MetodoPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MetodoPago' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.MetodoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.FolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPCompra.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPCompra.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotal' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.DescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descuento' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.DescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVA' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IEPS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.IEPSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IEPS' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.IEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estatus() As String
            Get
                Return CType(Me(Me.tableSPCompra.EstatusColumn),String)
            End Get
            Set
                Me(Me.tableSPCompra.EstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaCancelacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.FechaCancelacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaCancelacion' de la tabla 'SPCompra' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.FechaCancelacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaXML() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.RutaXMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaXML' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.RutaXMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaPDF() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.RutaPDFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaPDF' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.RutaPDFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idUsuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.idUsuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idUsuario' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.idUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idProducto() As Integer
            Get
                Return CType(Me(Me.tableSPCompra.idProductoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPCompra.idProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPCompra.ProductoColumn),String)
            End Get
            Set
                Me(Me.tableSPCompra.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Identificador' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.IdentificadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadMedida() As String
            Get
                Return CType(Me(Me.tableSPCompra.UnidadMedidaColumn),String)
            End Get
            Set
                Me(Me.tableSPCompra.UnidadMedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPCompra.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCompra.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioCompra() As Decimal
            Get
                Return CType(Me(Me.tableSPCompra.PrecioCompraColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCompra.PrecioCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IvaDetalleCompra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.IvaDetalleCompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IvaDetalleCompra' de la tabla 'SPCompra' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.IvaDetalleCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IEPSDetalleCompra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.IEPSDetalleCompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IEPSDetalleCompra' de la tabla 'SPCompra' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.IEPSDetalleCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteCompra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.ImporteCompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteCompra' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.ImporteCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescuentoDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.DescuentoDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescuentoDetalle' de la tabla 'SPCompra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.DescuentoDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesComprasDetalle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCompra.ObservacionesComprasDetalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesComprasDetalle' de la tabla 'SPCompra"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCompra.ObservacionesComprasDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioCompraNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.FolioCompraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioCompraNull()
            Me(Me.tableSPCompra.FolioCompraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProveedorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.ProveedorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProveedorNombreNull()
            Me(Me.tableSPCompra.ProveedorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionProveedorNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.DireccionProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionProveedorNull()
            Me(Me.tableSPCompra.DireccionProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPCompra.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.DireccionEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionEmisorNull()
            Me(Me.tableSPCompra.DireccionEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidProveedorNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.idProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidProveedorNull()
            Me(Me.tableSPCompra.idProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.FormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaPagoNull()
            Me(Me.tableSPCompra.FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetodoPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.MetodoPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetodoPagoNull()
            Me(Me.tableSPCompra.MetodoPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPCompra.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalNull()
            Me(Me.tableSPCompra.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescuentoNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.DescuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescuentoNull()
            Me(Me.tableSPCompra.DescuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableSPCompra.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIEPSNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.IEPSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIEPSNull()
            Me(Me.tableSPCompra.IEPSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPCompra.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableSPCompra.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaCancelacionNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.FechaCancelacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaCancelacionNull()
            Me(Me.tableSPCompra.FechaCancelacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaXMLNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.RutaXMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaXMLNull()
            Me(Me.tableSPCompra.RutaXMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaPDFNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.RutaPDFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaPDFNull()
            Me(Me.tableSPCompra.RutaPDFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.idUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidUsuarioNull()
            Me(Me.tableSPCompra.idUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentificadorNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.IdentificadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentificadorNull()
            Me(Me.tableSPCompra.IdentificadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIvaDetalleCompraNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.IvaDetalleCompraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIvaDetalleCompraNull()
            Me(Me.tableSPCompra.IvaDetalleCompraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIEPSDetalleCompraNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.IEPSDetalleCompraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIEPSDetalleCompraNull()
            Me(Me.tableSPCompra.IEPSDetalleCompraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteCompraNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.ImporteCompraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteCompraNull()
            Me(Me.tableSPCompra.ImporteCompraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescuentoDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.DescuentoDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescuentoDetalleNull()
            Me(Me.tableSPCompra.DescuentoDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesComprasDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPCompra.ObservacionesComprasDetalleColumn)
        End Function
        
    End Class
    
End Class
