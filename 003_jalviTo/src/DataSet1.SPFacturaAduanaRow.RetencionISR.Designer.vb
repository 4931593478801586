Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaAduanaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetencionISR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.RetencionISRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RetencionISR' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.RetencionISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIEPS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ImporteIEPSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIEPS' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ImporteIEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIMCD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ImporteIMCDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIMCD' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ImporteIMCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteISSH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ImporteISSHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteISSH' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ImporteISSHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Identificador' de la tabla 'SPFacturaAduana' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.IdentificadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Modelo' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Municipio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.MunicipioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Municipio' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.MunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.LocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Localidad' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.LocalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estado' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.FormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.FormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetodoPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.MetodoPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MetodoPago' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.MetodoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaSAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.FechaSATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaSAT' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.FechaSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUID' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.SelloSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloSAT' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.SelloSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property noCertificadoSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.noCertificadoSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'noCertificadoSAT' de la tabla 'SPFacturaAduana' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.noCertificadoSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaTimbrado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.FechaTimbradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaTimbrado' de la tabla 'SPFacturaAduana' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.FechaTimbradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoBarras() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.CodigoBarrasColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoBarras' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.CodigoBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IvaVigente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.IvaVigenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IvaVigente' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.IvaVigenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetencionIvaVigente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.RetencionIvaVigenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RetencionIvaVigente' de la tabla 'SPFacturaAduana' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.RetencionIvaVigenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetencionISRVigente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.RetencionISRVigenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RetencionISRVigente' de la tabla 'SPFacturaAduana' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.RetencionISRVigenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cedula() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.CedulaColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cedula' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.CedulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.TipoCambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCambio' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.TipoCambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumCtaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.NumCtaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumCtaPago' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.NumCtaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegimenFiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.RegimenFiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RegimenFiscal' de la tabla 'SPFacturaAduana' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.RegimenFiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombreAlumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.nombreAlumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombreAlumno' de la tabla 'SPFacturaAduana' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.nombreAlumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.CURPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURP' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.CURPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property autRVOE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.autRVOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'autRVOE' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.autRVOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nivelEducativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.nivelEducativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nivelEducativo' de la tabla 'SPFacturaAduana' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.nivelEducativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComplementoAduana() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ComplementoAduanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ComplementoAduana' de la tabla 'SPFacturaAduana' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ComplementoAduanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComplementoFechaPedimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ComplementoFechaPedimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ComplementoFechaPedimento' de la tabla 'SPFacturaAdua"& _ 
                            "na' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ComplementoFechaPedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComplementoPedimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ComplementoPedimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ComplementoPedimento' de la tabla 'SPFacturaAduana' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ComplementoPedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LugarExpedicion33() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.LugarExpedicion33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LugarExpedicion33' de la tabla 'SPFacturaAduana' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.LugarExpedicion33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LugarExpedicion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.LugarExpedicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LugarExpedicion' de la tabla 'SPFacturaAduana' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.LugarExpedicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estatus() As String
            Get
                Return CType(Me(Me.tableSPFacturaAduana.EstatusColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturaAduana.EstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iva() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.IvaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Iva' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Propina' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.PropinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CondicionesPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.CondicionesPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CondicionesPago' de la tabla 'SPFacturaAduana' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.CondicionesPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IEPSProducto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.IEPSProductoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IEPSProducto' de la tabla 'SPFacturaAduana' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.IEPSProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Alias() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.AliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alias' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.AliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetIva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.PorcientoRetIvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetIva' de la tabla 'SPFacturaAduana' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.PorcientoRetIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetISR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.PorcientoRetISRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetISR' de la tabla 'SPFacturaAduana' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.PorcientoRetISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetIvaDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.PorcientoRetIvaDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetIvaDetalle' de la tabla 'SPFacturaAduana' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.PorcientoRetIvaDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetISRDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.PorcientoRetISRDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetISRDetalle' de la tabla 'SPFacturaAduana' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.PorcientoRetISRDetalleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
