Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeComplementoPagosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Emisoremail() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.EmisoremailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Emisoremail' de la tabla 'SPImprimeComplementoPagos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.EmisoremailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorPaginaWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.EmisorPaginaWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorPaginaWeb' de la tabla 'SPImprimeComplementoPagos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.EmisorPaginaWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logotipo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.LogotipoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Logotipo' de la tabla 'SPImprimeComplementoPagos' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.LogotipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idTipoDocumento() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeComplementoPagos.idTipoDocumentoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.idTipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return CType(Me(Me.tableSPImprimeComplementoPagos.TipoDocumentoColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalLetras() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.TotalLetrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalLetras' de la tabla 'SPImprimeComplementoPagos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.TotalLetrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExpedicionDireccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.ExpedicionDireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ExpedicionDireccion' de la tabla 'SPImprimeComplementoPagos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.ExpedicionDireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaSAT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.FechaSATColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaSAT' de la tabla 'SPImprimeComplementoPagos' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.FechaSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUID' de la tabla 'SPImprimeComplementoPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.SelloSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloSAT' de la tabla 'SPImprimeComplementoPagos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.SelloSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property noCertificadoSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.noCertificadoSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'noCertificadoSAT' de la tabla 'SPImprimeComplementoPagos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.noCertificadoSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaTimbrado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.FechaTimbradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaTimbrado' de la tabla 'SPImprimeComplementoPagos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.FechaTimbradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoBarras() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.CodigoBarrasColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoBarras' de la tabla 'SPImprimeComplementoPagos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.CodigoBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegimenFiscal() As String
            Get
                Return CType(Me(Me.tableSPImprimeComplementoPagos.RegimenFiscalColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.RegimenFiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.FormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago' de la tabla 'SPImprimeComplementoPagos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.FormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetodoPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.MetodoPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MetodoPago' de la tabla 'SPImprimeComplementoPagos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.MetodoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LugarExpedicion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.LugarExpedicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LugarExpedicion' de la tabla 'SPImprimeComplementoPagos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.LugarExpedicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estatus() As String
            Get
                Return CType(Me(Me.tableSPImprimeComplementoPagos.EstatusColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.EstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Alias() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.AliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alias' de la tabla 'SPImprimeComplementoPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.AliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MensajeFactura() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.MensajeFacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MensajeFactura' de la tabla 'SPImprimeComplementoPagos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.MensajeFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCEmisor() As String
            Get
                Return CType(Me(Me.tableSPImprimeComplementoPagos.RFCEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.RFCEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsoCFDi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.UsoCFDiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UsoCFDi' de la tabla 'SPImprimeComplementoPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.UsoCFDiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moneda() As String
            Get
                Return CType(Me(Me.tableSPImprimeComplementoPagos.MonedaColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.MonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoPago() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeComplementoPagos.idComplementoPagoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.idComplementoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPagoComplemento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.FormaPagoComplementoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPagoComplemento' de la tabla 'SPImprimeComplementoPagos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.FormaPagoComplementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moneda1() As String
            Get
                Return CType(Me(Me.tableSPImprimeComplementoPagos.Moneda1Column),String)
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.Moneda1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaPago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.FechaPagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaPago' de la tabla 'SPImprimeComplementoPagos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.FechaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumOperacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.NumOperacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumOperacion' de la tabla 'SPImprimeComplementoPagos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.NumOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.MontoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Monto' de la tabla 'SPImprimeComplementoPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.MontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.TipoCambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCambio' de la tabla 'SPImprimeComplementoPagos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.TipoCambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RfcEmisorCtaOrd() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.RfcEmisorCtaOrdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RfcEmisorCtaOrd' de la tabla 'SPImprimeComplementoPagos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.RfcEmisorCtaOrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomBancoOrdExt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.NomBancoOrdExtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NomBancoOrdExt' de la tabla 'SPImprimeComplementoPagos' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.NomBancoOrdExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtaOrdenante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.CtaOrdenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CtaOrdenante' de la tabla 'SPImprimeComplementoPagos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.CtaOrdenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RfcEmisorCtaBen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.RfcEmisorCtaBenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RfcEmisorCtaBen' de la tabla 'SPImprimeComplementoPagos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.RfcEmisorCtaBenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtaBeneficiario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.CtaBeneficiarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CtaBeneficiario' de la tabla 'SPImprimeComplementoPagos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.CtaBeneficiarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCadenaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.TipoCadenaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCadenaPago' de la tabla 'SPImprimeComplementoPagos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.TipoCadenaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CertPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.CertPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CertPago' de la tabla 'SPImprimeComplementoPagos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.CertPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.CadPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadPago' de la tabla 'SPImprimeComplementoPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.CadPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.SelloPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloPago' de la tabla 'SPImprimeComplementoPagos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.SelloPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoPagoDR() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeComplementoPagos.idComplementoPagoDRColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.idComplementoPagoDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFacturaRelacionada() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.idFacturaRelacionadaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idFacturaRelacionada' de la tabla 'SPImprimeComplementoPagos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.idFacturaRelacionadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUIDDR() As String
            Get
                Return CType(Me(Me.tableSPImprimeComplementoPagos.UUIDDRColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.UUIDDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerieDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.SerieDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SerieDR' de la tabla 'SPImprimeComplementoPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.SerieDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.FolioDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioDR' de la tabla 'SPImprimeComplementoPagos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.FolioDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonedaDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.MonedaDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MonedaDR' de la tabla 'SPImprimeComplementoPagos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.MonedaDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCambioDR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeComplementoPagos.TipoCambioDRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCambioDR' de la tabla 'SPImprimeComplementoPagos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeComplementoPagos.TipoCambioDRColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
