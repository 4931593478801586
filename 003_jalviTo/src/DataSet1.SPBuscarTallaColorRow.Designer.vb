Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPBuscarTallaColorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubFamiliaNull()
            Me(Me.tableSPBuscarTallaColor.SubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioConIvaNull() As Boolean
            Return Me.IsNull(Me.tableSPBuscarTallaColor.PrecioConIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioConIvaNull()
            Me(Me.tableSPBuscarTallaColor.PrecioConIvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExistenciaNull() As Boolean
            Return Me.IsNull(Me.tableSPBuscarTallaColor.ExistenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExistenciaNull()
            Me(Me.tableSPBuscarTallaColor.ExistenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableSPBuscarTallaColor.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoNull()
            Me(Me.tableSPBuscarTallaColor.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoBarrasNull() As Boolean
            Return Me.IsNull(Me.tableSPBuscarTallaColor.CodigoBarrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoBarrasNull()
            Me(Me.tableSPBuscarTallaColor.CodigoBarrasColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPFacturaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFactura As SPFacturaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFactura = CType(Me.Table,SPFacturaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tableSPFactura.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFactura.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.FolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPFactura.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPFactura.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerieCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.SerieCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SerieCertificado' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.SerieCertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaOriginal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CadenaOriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaOriginal' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CadenaOriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaOriginalTFD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CadenaOriginalTFDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaOriginalTFD' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CadenaOriginalTFDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloDigital() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.SelloDigitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloDigital' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.SelloDigitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcentajeDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPFactura.PorcentajeDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFactura.PorcentajeDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalAntesDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPFactura.SubTotalAntesDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFactura.SubTotalAntesDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteDescuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ImporteDescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteDescuento' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ImporteDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalConDescuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.SubTotalConDescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotalConDescuento' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.SubTotalConDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIVA() As Decimal
            Get
                Return CType(Me(Me.tableSPFactura.ImporteIVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFactura.ImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatosEnvio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DatosEnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DatosEnvio' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DatosEnvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPFactura.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFactura.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioFinal() As Decimal
            Get
                Return CType(Me(Me.tableSPFactura.PrecioFinalColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFactura.PrecioFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioInicial() As Decimal
            Get
                Return CType(Me(Me.tableSPFactura.PrecioInicialColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFactura.PrecioInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetallePorcentajeDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPFactura.DetallePorcentajeDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFactura.DetallePorcentajeDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetalleImporteIVA() As Decimal
            Get
                Return CType(Me(Me.tableSPFactura.DetalleImporteIVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFactura.DetalleImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IEPSDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.IEPSDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IEPSDetalle' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.IEPSDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.TaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tara' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.TaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalSinDescuentoDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.SubTotalSinDescuentoDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotalSinDescuentoDetalle' de la tabla 'SPFactura' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.SubTotalSinDescuentoDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalConDescuentoDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.SubTotalConDescuentoDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotalConDescuentoDetalle' de la tabla 'SPFactura' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.SubTotalConDescuentoDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.TotalDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalDetalle' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.TotalDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ClienteNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteNombre' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ClienteNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DireccionClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DireccionClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DireccionEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionEmisor' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DireccionEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionEmisorCorta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DireccionEmisorCortaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionEmisorCorta' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DireccionEmisorCortaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorTelefonos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.EmisorTelefonosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorTelefonos' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.EmisorTelefonosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Emisoremail() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.EmisoremailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Emisoremail' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.EmisoremailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorPaginaWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.EmisorPaginaWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorPaginaWeb' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.EmisorPaginaWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesProducto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ObservacionesProductoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesProducto' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ObservacionesProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadMedida() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.UnidadMedidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnidadMedida' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.UnidadMedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logotipo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.LogotipoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Logotipo' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.LogotipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idTipoDocumento() As Integer
            Get
                Return CType(Me(Me.tableSPFactura.idTipoDocumentoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFactura.idTipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return CType(Me(Me.tableSPFactura.TipoDocumentoColumn),String)
            End Get
            Set
                Me(Me.tableSPFactura.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalLetras() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.TotalLetrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalLetras' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.TotalLetrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExpedicionDireccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ExpedicionDireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ExpedicionDireccion' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ExpedicionDireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Leyenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.LeyendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Leyenda' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.LeyendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetencionIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.RetencionIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RetencionIVA' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.RetencionIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetencionISR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.RetencionISRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RetencionISR' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.RetencionISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIEPS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ImporteIEPSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIEPS' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ImporteIEPSColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
