Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPPedaceriaMovimientoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalDetalle() As Decimal
            Get
                Return CType(Me(Me.tableSPPedaceriaMovimiento.SubTotalDetalleColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPPedaceriaMovimiento.SubTotalDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVADetalle() As Decimal
            Get
                Return CType(Me(Me.tableSPPedaceriaMovimiento.IVADetalleColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPPedaceriaMovimiento.IVADetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalDetalle() As Decimal
            Get
                Return CType(Me(Me.tableSPPedaceriaMovimiento.TotalDetalleColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPPedaceriaMovimiento.TotalDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperacionNull() As Boolean
            Return Me.IsNull(Me.tableSPPedaceriaMovimiento.OperacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOperacionNull()
            Me(Me.tableSPPedaceriaMovimiento.OperacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstatusNull() As Boolean
            Return Me.IsNull(Me.tableSPPedaceriaMovimiento.EstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstatusNull()
            Me(Me.tableSPPedaceriaMovimiento.EstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroNotaVentaNull() As Boolean
            Return Me.IsNull(Me.tableSPPedaceriaMovimiento.NumeroNotaVentaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroNotaVentaNull()
            Me(Me.tableSPPedaceriaMovimiento.NumeroNotaVentaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPCotizacionesPorFechaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPCotizacionesPorFecha As SPCotizacionesPorFechaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPCotizacionesPorFecha = CType(Me.Table,SPCotizacionesPorFechaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCotizacion() As Integer
            Get
                Return CType(Me(Me.tableSPCotizacionesPorFecha.idCotizacionColumn),Integer)
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.idCotizacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroCotizacion() As Integer
            Get
                Return CType(Me(Me.tableSPCotizacionesPorFecha.NumeroCotizacionColumn),Integer)
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.NumeroCotizacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPCotizacionesPorFecha.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Return CType(Me(Me.tableSPCotizacionesPorFecha.SubTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPCotizacionesPorFecha.ImporteDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.ImporteDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.ImporteIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIVA' de la tabla 'SPCotizacionesPorFecha' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.ImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPCotizacionesPorFecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'SPCotizacionesPorFecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.FolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPCotizacionesPorFecha' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalFactura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.TotalFacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalFactura' de la tabla 'SPCotizacionesPorFecha' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.TotalFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.ClienteNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteNombre' de la tabla 'SPCotizacionesPorFecha' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.ClienteNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC() As String
            Get
                Return CType(Me(Me.tableSPCotizacionesPorFecha.RFCColumn),String)
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPCotizacionesPorFecha' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreVendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.NombreVendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreVendedor' de la tabla 'SPCotizacionesPorFecha' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.NombreVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idProcesoTempladora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.idProcesoTempladoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idProcesoTempladora' de la tabla 'SPCotizacionesPorFech"& _ 
                            "a' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.idProcesoTempladoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.EstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estatus' de la tabla 'SPCotizacionesPorFecha' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.EstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.ColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Color' de la tabla 'SPCotizacionesPorFecha' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPCotizacionesPorFecha' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPCotizacionesPorFecha.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPCotizacionesPorFecha' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPCotizacionesPorFecha.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteIVANull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.ImporteIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteIVANull()
            Me(Me.tableSPCotizacionesPorFecha.ImporteIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPCotizacionesPorFecha.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableSPCotizacionesPorFecha.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPCotizacionesPorFecha.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalFacturaNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.TotalFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalFacturaNull()
            Me(Me.tableSPCotizacionesPorFecha.TotalFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.ClienteNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteNombreNull()
            Me(Me.tableSPCotizacionesPorFecha.ClienteNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPCotizacionesPorFecha.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreVendedorNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.NombreVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreVendedorNull()
            Me(Me.tableSPCotizacionesPorFecha.NombreVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidProcesoTempladoraNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.idProcesoTempladoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidProcesoTempladoraNull()
            Me(Me.tableSPCotizacionesPorFecha.idProcesoTempladoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstatusNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.EstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstatusNull()
            Me(Me.tableSPCotizacionesPorFecha.EstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.ColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorNull()
            Me(Me.tableSPCotizacionesPorFecha.ColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPCotizacionesPorFecha.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPCotizacionesPorFecha.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPCotizacionesPorFecha.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPFacturaConstConDetalleRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturaConstConDetalle As SPFacturaConstConDetalleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturaConstConDetalle = CType(Me.Table,SPFacturaConstConDetalleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'SPFacturaConstConDetalle' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.FolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPFacturaConstConDetalle' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPFacturaConstConDetalle.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerieCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.SerieCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SerieCertificado' de la tabla 'SPFacturaConstConDetall"& _ 
                            "e' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.SerieCertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaOriginal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.CadenaOriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaOriginal' de la tabla 'SPFacturaConstConDetalle'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.CadenaOriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaOriginalTFD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.CadenaOriginalTFDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaOriginalTFD' de la tabla 'SPFacturaConstConDetalle"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.CadenaOriginalTFDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloDigital() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.SelloDigitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloDigital' de la tabla 'SPFacturaConstConDetalle' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.SelloDigitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotal() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaConstConDetalle.SubTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaConstConDetalle.IVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.RetIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RetIVA' de la tabla 'SPFacturaConstConDetalle' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.RetIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPFacturaConstConDetalle' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deducciones() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaConstConDetalle.DeduccionesColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.DeduccionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlcanceLiquido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.AlcanceLiquidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlcanceLiquido' de la tabla 'SPFacturaConstConDetalle' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.AlcanceLiquidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalLetrasAlcanceLiquido() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.TotalLetrasAlcanceLiquidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalLetrasAlcanceLiquido' de la tabla 'SPFacturaConstC"& _ 
                            "onDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.TotalLetrasAlcanceLiquidoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
