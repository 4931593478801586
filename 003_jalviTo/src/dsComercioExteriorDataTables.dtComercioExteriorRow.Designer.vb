Partial Public Class dsComercioExteriorDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtComercioExteriorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubdivisionNull()
            Me(Me.tabledtComercioExterior.SubdivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tabledtComercioExterior.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoCambioUSDNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.TipoCambioUSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoCambioUSDNull()
            Me(Me.tabledtComercioExterior.TipoCambioUSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalUSDNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.TotalUSDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalUSDNull()
            Me(Me.tabledtComercioExterior.TotalUSDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumRegIdTribReceptorNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.NumRegIdTribReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumRegIdTribReceptorNull()
            Me(Me.tabledtComercioExterior.NumRegIdTribReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalleReceptorNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.CalleReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalleReceptorNull()
            Me(Me.tabledtComercioExterior.CalleReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoReceptorNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.EstadoReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoReceptorNull()
            Me(Me.tabledtComercioExterior.EstadoReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisReceptorNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.PaisReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisReceptorNull()
            Me(Me.tabledtComercioExterior.PaisReceptorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoPostalReceptorNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExterior.CodigoPostalReceptorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoPostalReceptorNull()
            Me(Me.tabledtComercioExterior.CodigoPostalReceptorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComercioExteriorDestinatarioRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtComercioExteriorDestinatario As dtComercioExteriorDestinatarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtComercioExteriorDestinatario = CType(Me.Table,dtComercioExteriorDestinatarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExteriorDestinatario() As Integer
            Get
                Return CType(Me(Me.tabledtComercioExteriorDestinatario.idComplementoComercioExteriorDestinatarioColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComercioExteriorDestinatario.idComplementoComercioExteriorDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExterior() As Integer
            Get
                Return CType(Me(Me.tabledtComercioExteriorDestinatario.idComplementoComercioExteriorColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComercioExteriorDestinatario.idComplementoComercioExteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumRegIdTribDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExteriorDestinatario.NumRegIdTribDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumRegIdTribDestinatario' de la tabla 'dtComercioExteriorDe"& _ 
                            "stinatario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExteriorDestinatario.NumRegIdTribDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreDestintario() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExteriorDestinatario.NombreDestintarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreDestintario' de la tabla 'dtComercioExteriorDestinata"& _ 
                            "rio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExteriorDestinatario.NombreDestintarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalleDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExteriorDestinatario.CalleDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CalleDestinatario' de la tabla 'dtComercioExteriorDestinat"& _ 
                            "ario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExteriorDestinatario.CalleDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstadoDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExteriorDestinatario.EstadoDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EstadoDestinatario' de la tabla 'dtComercioExteriorDestinata"& _ 
                            "rio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExteriorDestinatario.EstadoDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExteriorDestinatario.PaisDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisDestinatario' de la tabla 'dtComercioExteriorDestinatari"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExteriorDestinatario.PaisDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoPostalDestinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExteriorDestinatario.CodigoPostalDestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoPostalDestinatario' de la tabla 'dtComercioExteriorDe"& _ 
                            "stinatario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExteriorDestinatario.CodigoPostalDestinatarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumRegIdTribDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExteriorDestinatario.NumRegIdTribDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumRegIdTribDestinatarioNull()
            Me(Me.tabledtComercioExteriorDestinatario.NumRegIdTribDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreDestintarioNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExteriorDestinatario.NombreDestintarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreDestintarioNull()
            Me(Me.tabledtComercioExteriorDestinatario.NombreDestintarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalleDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExteriorDestinatario.CalleDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalleDestinatarioNull()
            Me(Me.tabledtComercioExteriorDestinatario.CalleDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExteriorDestinatario.EstadoDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoDestinatarioNull()
            Me(Me.tabledtComercioExteriorDestinatario.EstadoDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExteriorDestinatario.PaisDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisDestinatarioNull()
            Me(Me.tabledtComercioExteriorDestinatario.PaisDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodigoPostalDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExteriorDestinatario.CodigoPostalDestinatarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodigoPostalDestinatarioNull()
            Me(Me.tabledtComercioExteriorDestinatario.CodigoPostalDestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComercioExteriorMercanciasRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtComercioExteriorMercancias As dtComercioExteriorMercanciasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtComercioExteriorMercancias = CType(Me.Table,dtComercioExteriorMercanciasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExteriorMercancias() As Integer
            Get
                Return CType(Me(Me.tabledtComercioExteriorMercancias.idComplementoComercioExteriorMercanciasColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComercioExteriorMercancias.idComplementoComercioExteriorMercanciasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExterior() As Integer
            Get
                Return CType(Me(Me.tabledtComercioExteriorMercancias.idComplementoComercioExteriorColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComercioExteriorMercancias.idComplementoComercioExteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoIdentificacion() As String
            Get
                Return CType(Me(Me.tabledtComercioExteriorMercancias.NoIdentificacionColumn),String)
            End Get
            Set
                Me(Me.tabledtComercioExteriorMercancias.NoIdentificacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FraccionArancelaria() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExteriorMercancias.FraccionArancelariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FraccionArancelaria' de la tabla 'dtComercioExteriorMerca"& _ 
                            "ncias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExteriorMercancias.FraccionArancelariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantidadAduana() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExteriorMercancias.CantidadAduanaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CantidadAduana' de la tabla 'dtComercioExteriorMercancias' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExteriorMercancias.CantidadAduanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadAduana() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExteriorMercancias.UnidadAduanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnidadAduana' de la tabla 'dtComercioExteriorMercancias' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExteriorMercancias.UnidadAduanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValorUnitarioAduana() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExteriorMercancias.ValorUnitarioAduanaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ValorUnitarioAduana' de la tabla 'dtComercioExteriorMercanc"& _ 
                            "ias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExteriorMercancias.ValorUnitarioAduanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValorDolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtComercioExteriorMercancias.ValorDolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ValorDolares' de la tabla 'dtComercioExteriorMercancias' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtComercioExteriorMercancias.ValorDolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFraccionArancelariaNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExteriorMercancias.FraccionArancelariaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFraccionArancelariaNull()
            Me(Me.tabledtComercioExteriorMercancias.FraccionArancelariaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadAduanaNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExteriorMercancias.CantidadAduanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadAduanaNull()
            Me(Me.tabledtComercioExteriorMercancias.CantidadAduanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnidadAduanaNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExteriorMercancias.UnidadAduanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnidadAduanaNull()
            Me(Me.tabledtComercioExteriorMercancias.UnidadAduanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorUnitarioAduanaNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExteriorMercancias.ValorUnitarioAduanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorUnitarioAduanaNull()
            Me(Me.tabledtComercioExteriorMercancias.ValorUnitarioAduanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorDolaresNull() As Boolean
            Return Me.IsNull(Me.tabledtComercioExteriorMercancias.ValorDolaresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorDolaresNull()
            Me(Me.tabledtComercioExteriorMercancias.ValorDolaresColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtComercioExteriorPropietarioRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtComercioExteriorPropietario As dtComercioExteriorPropietarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtComercioExteriorPropietario = CType(Me.Table,dtComercioExteriorPropietarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExteriorPropietario() As Integer
            Get
                Return CType(Me(Me.tabledtComercioExteriorPropietario.idComplementoComercioExteriorPropietarioColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComercioExteriorPropietario.idComplementoComercioExteriorPropietarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExterior() As Integer
            Get
                Return CType(Me(Me.tabledtComercioExteriorPropietario.idComplementoComercioExteriorColumn),Integer)
            End Get
            Set
                Me(Me.tabledtComercioExteriorPropietario.idComplementoComercioExteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumRegIdTribPropietario() As String
            Get
                Return CType(Me(Me.tabledtComercioExteriorPropietario.NumRegIdTribPropietarioColumn),String)
            End Get
            Set
                Me(Me.tabledtComercioExteriorPropietario.NumRegIdTribPropietarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResidenciaFiscalPropietario() As String
            Get
                Return CType(Me(Me.tabledtComercioExteriorPropietario.ResidenciaFiscalPropietarioColumn),String)
            End Get
            Set
                Me(Me.tabledtComercioExteriorPropietario.ResidenciaFiscalPropietarioColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPFacturaComplementoComercioExteriorRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturaComplementoComercioExterior As SPFacturaComplementoComercioExteriorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturaComplementoComercioExterior = CType(Me.Table,SPFacturaComplementoComercioExteriorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idComplementoComercioExterior() As Integer
            Get
                Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.idComplementoComercioExteriorColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.idComplementoComercioExteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MotivoTraslado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.MotivoTrasladoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MotivoTraslado' de la tabla 'SPFacturaComplementoComercioE"& _ 
                            "xterior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.MotivoTrasladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveDePedimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.ClaveDePedimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveDePedimento' de la tabla 'SPFacturaComplementoComercio"& _ 
                            "Exterior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.ClaveDePedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CertificadoOrigen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.CertificadoOrigenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CertificadoOrigen' de la tabla 'SPFacturaComplementoComercio"& _ 
                            "Exterior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.CertificadoOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumCertificadoOrigen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.NumCertificadoOrigenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumCertificadoOrigen' de la tabla 'SPFacturaComplementoComer"& _ 
                            "cioExterior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.NumCertificadoOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroExportadorConfiable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.NumeroExportadorConfiableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroExportadorConfiable' de la tabla 'SPFacturaComplement"& _ 
                            "oComercioExterior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.NumeroExportadorConfiableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Incoterm() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.IncotermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Incoterm' de la tabla 'SPFacturaComplementoComercioExterior"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.IncotermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subdivision() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaComplementoComercioExterior.SubdivisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Subdivision' de la tabla 'SPFacturaComplementoComercioExte"& _ 
                            "rior' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaComplementoComercioExterior.SubdivisionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
