Option Strict Off
Option Explicit On

Partial Public Class dsRetenciones
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPRetencionesCanceladasPorFechaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroRegistroFiscalExtranjeroNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.NumeroRegistroFiscalExtranjeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.RutaCertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaCertificadoNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.RutaCertificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUUIDNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.UUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesCanceladasPorFecha.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPRetencionesCanceladasPorFecha.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPRetencionesPorFechaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPRetencionesPorFecha As SPRetencionesPorFechaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPRetencionesPorFecha = CType(Me.Table,SPRetencionesPorFechaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCFDIRetencion() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesPorFecha.idCFDIRetencionColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.idCFDIRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idEmpresa() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesPorFecha.idEmpresaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.idEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioInterno() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesPorFecha.FolioInternoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.FolioInternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloDigital() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.SelloDigitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloDigital' de la tabla 'SPRetencionesPorFecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.SelloDigitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.NumeroCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroCertificado' de la tabla 'SPRetencionesPorFecha' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.NumeroCertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Certificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.CertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Certificado' de la tabla 'SPRetencionesPorFecha' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.CertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaExpedicion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.FechaExpedicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaExpedicion' de la tabla 'SPRetencionesPorFecha' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.FechaExpedicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveRetencion() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesPorFecha.ClaveRetencionColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.ClaveRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescripcionRetencion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.DescripcionRetencionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescripcionRetencion' de la tabla 'SPRetencionesPorFecha' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.DescripcionRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.RFCEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFCEmisor' de la tabla 'SPRetencionesPorFecha' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.RFCEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.NombreEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreEmisor' de la tabla 'SPRetencionesPorFecha' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.NombreEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURPEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.CURPEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURPEmisor' de la tabla 'SPRetencionesPorFecha' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.CURPEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NacionalidadReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.NacionalidadReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NacionalidadReceptor' de la tabla 'SPRetencionesPorFecha' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.NacionalidadReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.RFCReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFCReceptor' de la tabla 'SPRetencionesPorFecha' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.RFCReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.NombreReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreReceptor' de la tabla 'SPRetencionesPorFecha' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.NombreReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURPReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.CURPReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURPReceptor' de la tabla 'SPRetencionesPorFecha' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.CURPReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroRegistroFiscalExtranjero() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.NumeroRegistroFiscalExtranjeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroRegistroFiscalExtranjero' de la tabla 'SPRetencionesPo"& _ 
                            "rFecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.NumeroRegistroFiscalExtranjeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MesInicial() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesPorFecha.MesInicialColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.MesInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MesFinal() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesPorFecha.MesFinalColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.MesFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.RutaCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaCertificado' de la tabla 'SPRetencionesPorFecha' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.RutaCertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ejercicio() As Integer
            Get
                Return CType(Me(Me.tableSPRetencionesPorFecha.EjercicioColumn),Integer)
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.EjercicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalOperacion() As Decimal
            Get
                Return CType(Me(Me.tableSPRetencionesPorFecha.MontoTotalOperacionColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.MontoTotalOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalGravado() As Decimal
            Get
                Return CType(Me(Me.tableSPRetencionesPorFecha.MontoTotalGravadoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.MontoTotalGravadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalExento() As Decimal
            Get
                Return CType(Me(Me.tableSPRetencionesPorFecha.MontoTotalExentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.MontoTotalExentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoTotalRetenido() As Decimal
            Get
                Return CType(Me(Me.tableSPRetencionesPorFecha.MontoTotalRetenidoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.MontoTotalRetenidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUID' de la tabla 'SPRetencionesPorFecha' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPRetencionesPorFecha' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPRetencionesPorFecha' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPRetencionesPorFecha.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPRetencionesPorFecha' es DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableSPRetencionesPorFecha.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelloDigitalNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.SelloDigitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelloDigitalNull()
            Me(Me.tableSPRetencionesPorFecha.SelloDigitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.NumeroCertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroCertificadoNull()
            Me(Me.tableSPRetencionesPorFecha.NumeroCertificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.CertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertificadoNull()
            Me(Me.tableSPRetencionesPorFecha.CertificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaExpedicionNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.FechaExpedicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaExpedicionNull()
            Me(Me.tableSPRetencionesPorFecha.FechaExpedicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionRetencionNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.DescripcionRetencionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionRetencionNull()
            Me(Me.tableSPRetencionesPorFecha.DescripcionRetencionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.RFCEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCEmisorNull()
            Me(Me.tableSPRetencionesPorFecha.RFCEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.NombreEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreEmisorNull()
            Me(Me.tableSPRetencionesPorFecha.NombreEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURPEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.CURPEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURPEmisorNull()
            Me(Me.tableSPRetencionesPorFecha.CURPEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNacionalidadReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.NacionalidadReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNacionalidadReceptorNull()
            Me(Me.tableSPRetencionesPorFecha.NacionalidadReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.RFCReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCReceptorNull()
            Me(Me.tableSPRetencionesPorFecha.RFCReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.NombreReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreReceptorNull()
            Me(Me.tableSPRetencionesPorFecha.NombreReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURPReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.CURPReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURPReceptorNull()
            Me(Me.tableSPRetencionesPorFecha.CURPReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroRegistroFiscalExtranjeroNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.NumeroRegistroFiscalExtranjeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroRegistroFiscalExtranjeroNull()
            Me(Me.tableSPRetencionesPorFecha.NumeroRegistroFiscalExtranjeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.RutaCertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaCertificadoNull()
            Me(Me.tableSPRetencionesPorFecha.RutaCertificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUUIDNull()
            Me(Me.tableSPRetencionesPorFecha.UUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableSPRetencionesPorFecha.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPRetencionesPorFecha.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPRetencionesPorFecha.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPRetencionesPorFecha.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPImprimeRetencionRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPImprimeRetencion As SPImprimeRetencionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPImprimeRetencion = CType(Me.Table,SPImprimeRetencionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FolioInterno() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeRetencion.FolioInternoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeRetencion.FolioInternoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
