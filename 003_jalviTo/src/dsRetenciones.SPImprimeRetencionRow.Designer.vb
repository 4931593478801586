Partial Public Class dsRetenciones
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeRetencionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloDigital() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.SelloDigitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloDigital' de la tabla 'SPImprimeRetencion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.SelloDigitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.NumeroCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroCertificado' de la tabla 'SPImprimeRetencion' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.NumeroCertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Certificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.CertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Certificado' de la tabla 'SPImprimeRetencion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.CertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaExpedicion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.FechaExpedicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaExpedicion' de la tabla 'SPImprimeRetencion' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.FechaExpedicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveRetencion() As String
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.ClaveRetencionColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.ClaveRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescClaveRetencion() As String
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.DescClaveRetencionColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.DescClaveRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescripcionRetencion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.DescripcionRetencionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescripcionRetencion' de la tabla 'SPImprimeRetencion' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.DescripcionRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPImprimeRetencion' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.DireccionEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionEmisor' de la tabla 'SPImprimeRetencion' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.DireccionEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCEmisor() As String
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.RFCEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.RFCEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegimenFiscal() As String
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.RegimenFiscalColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.RegimenFiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURPEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.CURPEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURPEmisor' de la tabla 'SPImprimeRetencion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.CURPEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NacionalidadReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.NacionalidadReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NacionalidadReceptor' de la tabla 'SPImprimeRetencion' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.NacionalidadReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.RFCReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFCReceptor' de la tabla 'SPImprimeRetencion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.RFCReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.NombreReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreReceptor' de la tabla 'SPImprimeRetencion' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.NombreReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURPReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.CURPReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURPReceptor' de la tabla 'SPImprimeRetencion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.CURPReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroRegistroFiscalExtranjero() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.NumeroRegistroFiscalExtranjeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroRegistroFiscalExtranjero' de la tabla 'SPImprimeRet"& _ 
                            "encion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.NumeroRegistroFiscalExtranjeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MesInicial() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.MesInicialColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.MesInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MesFinal() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.MesFinalColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.MesFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ejercicio() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.EjercicioColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.EjercicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalOperacion() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.MontoTotalOperacionColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.MontoTotalOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalGravado() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.MontoTotalGravadoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.MontoTotalGravadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalExento() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.MontoTotalExentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.MontoTotalExentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalRetenido() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.MontoTotalRetenidoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.MontoTotalRetenidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUID' de la tabla 'SPImprimeRetencion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.SelloSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloSAT' de la tabla 'SPImprimeRetencion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.SelloSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property noCertificadoSAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.noCertificadoSATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'noCertificadoSAT' de la tabla 'SPImprimeRetencion' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.noCertificadoSATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaTimbrado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.FechaTimbradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaTimbrado' de la tabla 'SPImprimeRetencion' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.FechaTimbradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaOriginalTFD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.CadenaOriginalTFDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaOriginalTFD' de la tabla 'SPImprimeRetencion' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.CadenaOriginalTFDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaseImpuesto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.BaseImpuestoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseImpuesto' de la tabla 'SPImprimeRetencion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.BaseImpuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idImpuesto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.idImpuestoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idImpuesto' de la tabla 'SPImprimeRetencion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.idImpuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImpuestoDescripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.ImpuestoDescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImpuestoDescripcion' de la tabla 'SPImprimeRetencion' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.ImpuestoDescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property montoRetenido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.montoRetenidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'montoRetenido' de la tabla 'SPImprimeRetencion' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.montoRetenidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoPagoRetDescripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.TipoPagoRetDescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoPagoRetDescripcion' de la tabla 'SPImprimeRetencion' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.TipoPagoRetDescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoBarras() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.CodigoBarrasColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoBarras' de la tabla 'SPImprimeRetencion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.CodigoBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencion.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPImprimeRetencion' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelloDigitalNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.SelloDigitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelloDigitalNull()
            Me(Me.tableSPImprimeRetencion.SelloDigitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.NumeroCertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroCertificadoNull()
            Me(Me.tableSPImprimeRetencion.NumeroCertificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.CertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertificadoNull()
            Me(Me.tableSPImprimeRetencion.CertificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaExpedicionNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.FechaExpedicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaExpedicionNull()
            Me(Me.tableSPImprimeRetencion.FechaExpedicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionRetencionNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.DescripcionRetencionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionRetencionNull()
            Me(Me.tableSPImprimeRetencion.DescripcionRetencionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPImprimeRetencion.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.DireccionEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionEmisorNull()
            Me(Me.tableSPImprimeRetencion.DireccionEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURPEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.CURPEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURPEmisorNull()
            Me(Me.tableSPImprimeRetencion.CURPEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNacionalidadReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.NacionalidadReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNacionalidadReceptorNull()
            Me(Me.tableSPImprimeRetencion.NacionalidadReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.RFCReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCReceptorNull()
            Me(Me.tableSPImprimeRetencion.RFCReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.NombreReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreReceptorNull()
            Me(Me.tableSPImprimeRetencion.NombreReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURPReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.CURPReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURPReceptorNull()
            Me(Me.tableSPImprimeRetencion.CURPReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroRegistroFiscalExtranjeroNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.NumeroRegistroFiscalExtranjeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroRegistroFiscalExtranjeroNull()
            Me(Me.tableSPImprimeRetencion.NumeroRegistroFiscalExtranjeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUUIDNull()
            Me(Me.tableSPImprimeRetencion.UUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelloSATNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.SelloSATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelloSATNull()
            Me(Me.tableSPImprimeRetencion.SelloSATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnoCertificadoSATNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.noCertificadoSATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnoCertificadoSATNull()
            Me(Me.tableSPImprimeRetencion.noCertificadoSATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaTimbradoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.FechaTimbradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaTimbradoNull()
            Me(Me.tableSPImprimeRetencion.FechaTimbradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaOriginalTFDNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencion.CadenaOriginalTFDColumn)
        End Function
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPImprimeRetencionDividendosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPImprimeRetencionDividendosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPImprimeRetencionDividendosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPImprimeRetencionDividendosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPRetencionesCanceladasPorFechaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPRetencionesCanceladasPorFechaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPRetencionesCanceladasPorFechaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPRetencionesCanceladasPorFechaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPRetencionesPorFechaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPRetencionesPorFechaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPRetencionesPorFechaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPRetencionesPorFechaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPImprimeRetencionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPImprimeRetencionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPImprimeRetencionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPImprimeRetencionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
