Option Strict Off
Option Explicit On

Partial Public Class dsRetenciones
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeRetencionDividendosRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPImprimeRetencionDividendos As SPImprimeRetencionDividendosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProporcionRem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencionDividendos.ProporcionRemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProporcionRem' de la tabla 'SPImprimeRetencionDividendos' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencionDividendos.ProporcionRemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCveTipDivOUtilNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencionDividendos.CveTipDivOUtilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCveTipDivOUtilNull()
            Me(Me.tableSPImprimeRetencionDividendos.CveTipDivOUtilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontISRAcredRetMexicoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencionDividendos.MontISRAcredRetMexicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontISRAcredRetMexicoNull()
            Me(Me.tableSPImprimeRetencionDividendos.MontISRAcredRetMexicoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontISRAcredRetExtranjeroNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencionDividendos.MontISRAcredRetExtranjeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontISRAcredRetExtranjeroNull()
            Me(Me.tableSPImprimeRetencionDividendos.MontISRAcredRetExtranjeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontRetExtDivExtNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencionDividendos.MontRetExtDivExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontRetExtDivExtNull()
            Me(Me.tableSPImprimeRetencionDividendos.MontRetExtDivExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoSocDistrDivNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencionDividendos.TipoSocDistrDivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoSocDistrDivNull()
            Me(Me.tableSPImprimeRetencionDividendos.TipoSocDistrDivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontISRAcredNalNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencionDividendos.MontISRAcredNalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontISRAcredNalNull()
            Me(Me.tableSPImprimeRetencionDividendos.MontISRAcredNalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontDivAcumNalNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencionDividendos.MontDivAcumNalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontDivAcumNalNull()
            Me(Me.tableSPImprimeRetencionDividendos.MontDivAcumNalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontDivAcumExtNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencionDividendos.MontDivAcumExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontDivAcumExtNull()
            Me(Me.tableSPImprimeRetencionDividendos.MontDivAcumExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProporcionRemNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimeRetencionDividendos.ProporcionRemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProporcionRemNull()
            Me(Me.tableSPImprimeRetencionDividendos.ProporcionRemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPRetencionesCanceladasPorFechaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPRetencionesCanceladasPorFecha As SPRetencionesCanceladasPorFechaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPRetencionesCanceladasPorFecha = CType(Me.Table,SPRetencionesCanceladasPorFechaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCFDIRetencion() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.idCFDIRetencionColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.idCFDIRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idEmpresa() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.idEmpresaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.idEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioInterno() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.FolioInternoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.FolioInternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloDigital() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.SelloDigitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloDigital' de la tabla 'SPRetencionesCanceladasPorFecha' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.SelloDigitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.NumeroCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroCertificado' de la tabla 'SPRetencionesCanceladasPorFec"& _ 
                            "ha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.NumeroCertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Certificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.CertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Certificado' de la tabla 'SPRetencionesCanceladasPorFecha' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.CertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaExpedicion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.FechaExpedicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaExpedicion' de la tabla 'SPRetencionesCanceladasPorFech"& _ 
                            "a' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.FechaExpedicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveRetencion() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.ClaveRetencionColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.ClaveRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescripcionRetencion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.DescripcionRetencionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescripcionRetencion' de la tabla 'SPRetencionesCanceladasPor"& _ 
                            "Fecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.DescripcionRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.RFCEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFCEmisor' de la tabla 'SPRetencionesCanceladasPorFecha' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.RFCEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.NombreEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreEmisor' de la tabla 'SPRetencionesCanceladasPorFecha' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.NombreEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURPEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.CURPEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURPEmisor' de la tabla 'SPRetencionesCanceladasPorFecha' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.CURPEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NacionalidadReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.NacionalidadReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NacionalidadReceptor' de la tabla 'SPRetencionesCanceladasPor"& _ 
                            "Fecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.NacionalidadReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.RFCReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFCReceptor' de la tabla 'SPRetencionesCanceladasPorFecha' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.RFCReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.NombreReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreReceptor' de la tabla 'SPRetencionesCanceladasPorFecha' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.NombreReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURPReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.CURPReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURPReceptor' de la tabla 'SPRetencionesCanceladasPorFecha' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.CURPReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroRegistroFiscalExtranjero() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.NumeroRegistroFiscalExtranjeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroRegistroFiscalExtranjero' de la tabla 'SPRetencionesCa"& _ 
                            "nceladasPorFecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.NumeroRegistroFiscalExtranjeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MesInicial() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.MesInicialColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.MesInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MesFinal() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.MesFinalColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.MesFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.RutaCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaCertificado' de la tabla 'SPRetencionesCanceladasPorFech"& _ 
                            "a' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.RutaCertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ejercicio() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.EjercicioColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.EjercicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalOperacion() As Decimal
            Get
                Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.MontoTotalOperacionColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.MontoTotalOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalGravado() As Decimal
            Get
                Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.MontoTotalGravadoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.MontoTotalGravadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalExento() As Decimal
            Get
                Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.MontoTotalExentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.MontoTotalExentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalRetenido() As Decimal
            Get
                Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.MontoTotalRetenidoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.MontoTotalRetenidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUID' de la tabla 'SPRetencionesCanceladasPorFecha' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPRetencionesCanceladasPorFecha' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPRetencionesCanceladasPorFecha' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesCanceladasPorFecha.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPRetencionesCanceladasPorFecha' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesCanceladasPorFecha.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelloDigitalNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.SelloDigitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelloDigitalNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.SelloDigitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.NumeroCertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroCertificadoNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.NumeroCertificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.CertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertificadoNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.CertificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaExpedicionNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.FechaExpedicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaExpedicionNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.FechaExpedicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionRetencionNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.DescripcionRetencionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionRetencionNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.DescripcionRetencionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.RFCEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCEmisorNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.RFCEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.NombreEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreEmisorNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.NombreEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURPEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.CURPEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURPEmisorNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.CURPEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNacionalidadReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.NacionalidadReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNacionalidadReceptorNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.NacionalidadReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.RFCReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCReceptorNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.RFCReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.NombreReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreReceptorNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.NombreReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURPReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.CURPReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURPReceptorNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.CURPReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroRegistroFiscalExtranjeroNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.NumeroRegistroFiscalExtranjeroColumn)
        End Function
        
    End Class
    
End Class
