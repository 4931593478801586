Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoPostalComplementoConst() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CodigoPostalComplementoConstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoPostalComplementoConst' de la tabla 'SPFactura' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CodigoPostalComplementoConstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoSeries() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NoSeriesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoSeries' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NoSeriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoIEPSDetalle1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PorcientoIEPSDetalle1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoIEPSDetalle1' de la tabla 'SPFactura' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PorcientoIEPSDetalle1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INETipoProceso() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.INETipoProcesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INETipoProceso' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.INETipoProcesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INETipoComite() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.INETipoComiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INETipoComite' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.INETipoComiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INEidContabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.INEidContabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INEidContabilidad' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.INEidContabilidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INEClaveEntidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.INEClaveEntidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INEClaveEntidad' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.INEClaveEntidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INEAmbito() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.INEAmbitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INEAmbito' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.INEAmbitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INEidContabilidadEntidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.INEidContabilidadEntidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'INEidContabilidadEntidad' de la tabla 'SPFactura' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.INEidContabilidadEntidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescImpLocalTrasladado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DescImpLocalTrasladadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescImpLocalTrasladado' de la tabla 'SPFactura' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DescImpLocalTrasladadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCEmisor() As String
            Get
                Return CType(Me(Me.tableSPFactura.RFCEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSPFactura.RFCEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaCaducidad() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.FechaCaducidadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaCaducidad' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.FechaCaducidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatosLotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DatosLotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DatosLotes' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DatosLotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PFICClaveVehicular() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PFICClaveVehicularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PFICClaveVehicular' de la tabla 'SPFactura' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PFICClaveVehicularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PFICPlaca() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PFICPlacaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PFICPlaca' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PFICPlacaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PFICRFCPF() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PFICRFCPFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PFICRFCPF' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PFICRFCPFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsoCFDi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.UsoCFDiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UsoCFDi' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.UsoCFDiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moneda() As String
            Get
                Return CType(Me(Me.tableSPFactura.MonedaColumn),String)
            End Get
            Set
                Me(Me.tableSPFactura.MonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveProdServ() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ClaveProdServColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveProdServ' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ClaveProdServColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.RemitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Remitente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.RemitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomicilioRemitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DomicilioRemitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DomicilioRemitente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DomicilioRemitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCremitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.RFCremitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFCremitente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.RFCremitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Destinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Destinatario' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomicilioDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DomicilioDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DomicilioDestinatario' de la tabla 'SPFactura' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DomicilioDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.RFCDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFCDestinatario' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.RFCDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conductor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ConductorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Conductor' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ConductorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Placas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PlacasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Placas' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PlacasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdenCompra() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.OrdenCompraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'OrdenCompra' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.OrdenCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Referencia' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ReferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Partida() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PartidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Partida' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PartidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Planta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PlantaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Planta' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PlantaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoComprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.TipoComprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoComprobante' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.TipoComprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC_PAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.RFC_PACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFC_PAC' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.RFC_PACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MostrarIVA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.MostrarIVAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MostrarIVA' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.MostrarIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familia() As String
            Get
                Return CType(Me(Me.tableSPFactura.FamiliaColumn),String)
            End Get
            Set
                Me(Me.tableSPFactura.FamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.SubFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubFamilia' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.SubFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicialContrato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.FechaInicialContratoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicialContrato' de la tabla 'SPFactura' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.FechaInicialContratoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinalContrato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.FechaFinalContratoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinalContrato' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.FechaFinalContratoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImagenProducto() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ImagenProductoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImagenProducto' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ImagenProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CodigoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CodigoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasCreditoCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DiasCreditoClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiasCreditoCliente' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DiasCreditoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Almacen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.AlmacenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Almacen' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.AlmacenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionEntrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.DireccionEntregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionEntrega' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.DireccionEntregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlacasHolograma() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PlacasHologramaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PlacasHolograma' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PlacasHologramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioHolograma() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.FolioHologramaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioHolograma' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.FolioHologramaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
