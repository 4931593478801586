Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIMCD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ImporteIMCDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIMCD' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ImporteIMCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteISSH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ImporteISSHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteISSH' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ImporteISSHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Identificador' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.IdentificadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Modelo' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Municipio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.MunicipioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Municipio' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.MunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.LocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Localidad' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.LocalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.FormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.FormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetodoPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.MetodoPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MetodoPago' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.MetodoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaSAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.FechaSATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaSAT' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.FechaSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUID' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.SelloSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloSAT' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.SelloSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property noCertificadoSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.noCertificadoSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'noCertificadoSAT' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.noCertificadoSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaTimbrado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.FechaTimbradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaTimbrado' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.FechaTimbradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoBarras() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CodigoBarrasColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoBarras' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CodigoBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.TipoCambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCambio' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.TipoCambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumCtaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NumCtaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumCtaPago' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NumCtaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegimenFiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.RegimenFiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RegimenFiscal' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.RegimenFiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombreAlumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.nombreAlumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombreAlumno' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.nombreAlumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CURPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURP' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CURPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property autRVOE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.autRVOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'autRVOE' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.autRVOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nivelEducativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.nivelEducativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nivelEducativo' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.nivelEducativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComplementoAduana() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ComplementoAduanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ComplementoAduana' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ComplementoAduanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComplementoFechaPedimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ComplementoFechaPedimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ComplementoFechaPedimento' de la tabla 'SPFactura' es" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ComplementoFechaPedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComplementoPedimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.ComplementoPedimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ComplementoPedimento' de la tabla 'SPFactura' es DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.ComplementoPedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LugarExpedicion33() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.LugarExpedicion33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LugarExpedicion33' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.LugarExpedicion33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LugarExpedicion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.LugarExpedicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LugarExpedicion' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.LugarExpedicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.EstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estatus' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.EstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iva() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.IvaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Iva' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Propina' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PropinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CondicionesPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CondicionesPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CondicionesPago' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CondicionesPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IEPSProducto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.IEPSProductoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IEPSProducto' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.IEPSProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Alias() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.AliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alias' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.AliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetIva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PorcientoRetIvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetIva' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PorcientoRetIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetISR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PorcientoRetISRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetISR' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PorcientoRetISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetIvaDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PorcientoRetIvaDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetIvaDetalle' de la tabla 'SPFactura' es DBNul" & _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PorcientoRetIvaDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetISRDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PorcientoRetISRDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetISRDetalle' de la tabla 'SPFactura' es DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PorcientoRetISRDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoIVADetalle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PorcientoIVADetalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoIVADetalle' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PorcientoIVADetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoIEPSDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PorcientoIEPSDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoIEPSDetalle' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PorcientoIEPSDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.NombreUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreUsuario' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.NombreUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MensajeFactura() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.MensajeFacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MensajeFactura' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.MensajeFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuentaPredial() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.CuentaPredialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaPredial' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.CuentaPredialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioConIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFactura.PrecioConIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioConIVA' de la tabla 'SPFactura' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFactura.PrecioConIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroCliente() As Integer
            Get
                Return CType(Me(Me.tableSPFactura.NumeroClienteColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFactura.NumeroClienteColumn) = value
            End Set
        End Property
    End Class
    
End Class
