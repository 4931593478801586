Option Strict Off
Option Explicit On

Partial Public Class dsComercioExteriorDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaComplementoComercioExteriorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPFacturaComplementoComercioExterior'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCambioUSD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.TipoCambioUSDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCambioUSD' de la tabla 'SPFacturaComplementoComercioExterio"& _ 
                            "r' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.TipoCambioUSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalUSD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.TotalUSDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalUSD' de la tabla 'SPFacturaComplementoComercioExterior' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.TotalUSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumRegIdTribReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.NumRegIdTribReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumRegIdTribReceptor' de la tabla 'SPFacturaComplementoComerci"& _ 
                            "oExterior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.NumRegIdTribReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalleReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.CalleReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CalleReceptor' de la tabla 'SPFacturaComplementoComercioExterio"& _ 
                            "r' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.CalleReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstadoReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.EstadoReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EstadoReceptor' de la tabla 'SPFacturaComplementoComercioExteri"& _ 
                            "or' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.EstadoReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.PaisReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisReceptor' de la tabla 'SPFacturaComplementoComercioExterior"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.PaisReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoPostalReceptor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.CodigoPostalReceptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoPostalReceptor' de la tabla 'SPFacturaComplementoComerc"& _ 
                            "ioExterior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.CodigoPostalReceptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotivoTrasladoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.MotivoTrasladoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotivoTrasladoNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.MotivoTrasladoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaveDePedimentoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.ClaveDePedimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaveDePedimentoNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.ClaveDePedimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertificadoOrigenNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.CertificadoOrigenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertificadoOrigenNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.CertificadoOrigenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumCertificadoOrigenNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.NumCertificadoOrigenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumCertificadoOrigenNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.NumCertificadoOrigenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroExportadorConfiableNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.NumeroExportadorConfiableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroExportadorConfiableNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.NumeroExportadorConfiableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncotermNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.IncotermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncotermNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.IncotermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubdivisionNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.SubdivisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubdivisionNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.SubdivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoCambioUSDNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.TipoCambioUSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoCambioUSDNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.TipoCambioUSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalUSDNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.TotalUSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalUSDNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.TotalUSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumRegIdTribReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.NumRegIdTribReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumRegIdTribReceptorNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.NumRegIdTribReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalleReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.CalleReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalleReceptorNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.CalleReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.EstadoReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoReceptorNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.EstadoReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.PaisReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisReceptorNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.PaisReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoPostalReceptorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExterior.CodigoPostalReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoPostalReceptorNull()
            Me(Me.tableSPFacturaComplementoComercioExterior.CodigoPostalReceptorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPFacturaComplementoComercioExteriorDestinatarioRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturaComplementoComercioExteriorDestinatario As SPFacturaComplementoComercioExteriorDestinatarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturaComplementoComercioExteriorDestinatario = CType(Me.Table,SPFacturaComplementoComercioExteriorDestinatarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExteriorDestinatario() As Integer
            Get
                Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.idComplementoComercioExteriorDestinatarioColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.idComplementoComercioExteriorDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExterior() As Integer
            Get
                Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.idComplementoComercioExteriorColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.idComplementoComercioExteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumRegIdTribDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.NumRegIdTribDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumRegIdTribDestinatario' de la tabla 'SPFacturaComplementoCom"& _ 
                            "ercioExteriorDestinatario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.NumRegIdTribDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreDestintario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.NombreDestintarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreDestintario' de la tabla 'SPFacturaComplementoComercioEx"& _ 
                            "teriorDestinatario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.NombreDestintarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalleDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.CalleDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CalleDestinatario' de la tabla 'SPFacturaComplementoComercioE"& _ 
                            "xteriorDestinatario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.CalleDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstadoDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.EstadoDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EstadoDestinatario' de la tabla 'SPFacturaComplementoComerci"& _ 
                            "oExteriorDestinatario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.EstadoDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.PaisDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisDestinatario' de la tabla 'SPFacturaComplementoComercioEx"& _ 
                            "teriorDestinatario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.PaisDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoPostalDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.CodigoPostalDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoPostalDestinatario' de la tabla 'SPFacturaComplementoCo"& _ 
                            "mercioExteriorDestinatario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.CodigoPostalDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumRegIdTribDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExteriorDestinatario.NumRegIdTribDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumRegIdTribDestinatarioNull()
            Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.NumRegIdTribDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreDestintarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExteriorDestinatario.NombreDestintarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreDestintarioNull()
            Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.NombreDestintarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalleDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExteriorDestinatario.CalleDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalleDestinatarioNull()
            Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.CalleDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExteriorDestinatario.EstadoDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoDestinatarioNull()
            Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.EstadoDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExteriorDestinatario.PaisDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisDestinatarioNull()
            Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.PaisDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoPostalDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExteriorDestinatario.CodigoPostalDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoPostalDestinatarioNull()
            Me(Me.tableSPFacturaComplementoComercioExteriorDestinatario.CodigoPostalDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPFacturaComplementoComercioExteriorMercanciasRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturaComplementoComercioExteriorMercancias As SPFacturaComplementoComercioExteriorMercanciasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturaComplementoComercioExteriorMercancias = CType(Me.Table,SPFacturaComplementoComercioExteriorMercanciasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExteriorMercancias() As Integer
            Get
                Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.idComplementoComercioExteriorMercanciasColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.idComplementoComercioExteriorMercanciasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExterior() As Integer
            Get
                Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.idComplementoComercioExteriorColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.idComplementoComercioExteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoIdentificacion() As String
            Get
                Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.NoIdentificacionColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.NoIdentificacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FraccionArancelaria() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.FraccionArancelariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FraccionArancelaria' de la tabla 'SPFacturaComplementoComercioEx"& _ 
                            "teriorMercancias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.FraccionArancelariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantidadAduana() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.CantidadAduanaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CantidadAduana' de la tabla 'SPFacturaComplementoComercioExter"& _ 
                            "iorMercancias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.CantidadAduanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadAduana() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.UnidadAduanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnidadAduana' de la tabla 'SPFacturaComplementoComercioExterio"& _ 
                            "rMercancias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.UnidadAduanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValorUnitarioAduana() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.ValorUnitarioAduanaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ValorUnitarioAduana' de la tabla 'SPFacturaComplementoComercio"& _ 
                            "ExteriorMercancias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.ValorUnitarioAduanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValorDolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.ValorDolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ValorDolares' de la tabla 'SPFacturaComplementoComercioExteri"& _ 
                            "orMercancias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.ValorDolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFraccionArancelariaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExteriorMercancias.FraccionArancelariaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFraccionArancelariaNull()
            Me(Me.tableSPFacturaComplementoComercioExteriorMercancias.FraccionArancelariaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadAduanaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaComplementoComercioExteriorMercancias.CantidadAduanaColumn)
        End Function
        
    End Class
    
End Class
