Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturasPorCobrarGeneralServicentroRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dias() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.DiasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Dias' de la tabla 'SPFacturasPorCobrarGeneralServicentro' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.DiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vencimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.VencimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vencimiento' de la tabla 'SPFacturasPorCobrarGeneralServicentr"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.VencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPFacturasPorCobrarGeneralServicent"& _ 
                            "ro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPFacturasPorCobrarGeneralServicentro"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaXML() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.RutaXMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaXML' de la tabla 'SPFacturasPorCobrarGeneralServicentro' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.RutaXMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idUsuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.idUsuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idUsuario' de la tabla 'SPFacturasPorCobrarGeneralServicentr"& _ 
                            "o' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.idUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Usuario' de la tabla 'SPFacturasPorCobrarGeneralServicentro' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.UsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.VendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vendedor' de la tabla 'SPFacturasPorCobrarGeneralServicentro'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.VendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUID' de la tabla 'SPFacturasPorCobrarGeneralServicentro' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.eMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'eMail' de la tabla 'SPFacturasPorCobrarGeneralServicentro' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.eMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCliente() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.idClienteColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.idClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCEmisor() As String
            Get
                Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.RFCEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.RFCEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Abreviatura() As String
            Get
                Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.AbreviaturaColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.AbreviaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.ProductoColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.ProductoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneralServicentro.TotalDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalDetalle' de la tabla 'SPFacturasPorCobrarGeneralService"& _ 
                            "ntro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneralServicentro.TotalDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCobradoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.CobradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCobradoNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.CobradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.SaldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.SaldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetodoPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.MetodoPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetodoPagoNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.MetodoPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.FormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaPagoNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCondicionesPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.CondicionesPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCondicionesPagoNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.CondicionesPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogotipoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.LogotipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogotipoNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.LogotipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.DiasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.DiasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVencimientoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.VencimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVencimientoNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.VencimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaXMLNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.RutaXMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaXMLNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.RutaXMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.idUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidUsuarioNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.idUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.UsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsuarioNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.UsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendedorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.VendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendedorNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.VendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUUIDNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.UUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseMailNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.eMailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteMailNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.eMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneralServicentro.TotalDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalDetalleNull()
            Me(Me.tableSPFacturasPorCobrarGeneralServicentro.TotalDetalleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPImprimeCobroRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPImprimeCobro As SPImprimeCobroDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPImprimeCobro = CType(Me.Table,SPImprimeCobroDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCobro() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeCobro.idCobroColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeCobro.idCobroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeCobro.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeCobro.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idTipoOperacion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCobro.idTipoOperacionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idTipoOperacion' de la tabla 'SPImprimeCobro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCobro.idTipoOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCobro.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPImprimeCobro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCobro.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCobro.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente' de la tabla 'SPImprimeCobro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCobro.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoOperacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCobro.TipoOperacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoOperacion' de la tabla 'SPImprimeCobro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCobro.TipoOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idBanco() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCobro.idBancoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idBanco' de la tabla 'SPImprimeCobro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCobro.idBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return CType(Me(Me.tableSPImprimeCobro.TipoDocumentoColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeCobro.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPImprimeCobro.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPImprimeCobro.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeCobro.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeCobro.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCobro.NumeroDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroDocumento' de la tabla 'SPImprimeCobro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCobro.NumeroDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idUsuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCobro.idUsuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idUsuario' de la tabla 'SPImprimeCobro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCobro.idUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCobro.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'SPImprimeCobro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCobro.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idBancoOrigen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCobro.idBancoOrigenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idBancoOrigen' de la tabla 'SPImprimeCobro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCobro.idBancoOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaCaptura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCobro.FechaCapturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaCaptura' de la tabla 'SPImprimeCobro' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCobro.FechaCapturaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
