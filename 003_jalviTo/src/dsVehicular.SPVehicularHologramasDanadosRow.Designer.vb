Partial Public Class dsVehicular
    Inherits Global.System.Data.DataSet

    Partial Public Class SPVehicularHologramasDanadosRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaEntrada() As Date
            Get
                Return CType(Me(Me.tableSPVehicularHologramasDanados.FechaEntradaColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSPVehicularHologramasDanados.FechaEntradaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FolioDanado() As Long
            Get
                Return CType(Me(Me.tableSPVehicularHologramasDanados.FolioDanadoColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.tableSPVehicularHologramasDanados.FolioDanadoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Observaciones() As String
            Get
                Return CType(Me(Me.tableSPVehicularHologramasDanados.ObservacionesColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularHologramasDanados.ObservacionesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmisorNombre() As String
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularHologramasDanados.EmisorNombreColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPVehicularHologramasDanados' es" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularHologramasDanados.EmisorNombreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Alias() As String
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularHologramasDanados.AliasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alias' de la tabla 'SPVehicularHologramasDanados' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularHologramasDanados.AliasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaInicial() As Date
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularHologramasDanados.FechaInicialColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPVehicularHologramasDanados' e" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSPVehicularHologramasDanados.FechaInicialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaFinal() As Date
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularHologramasDanados.FechaFinalColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPVehicularHologramasDanados' es D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSPVehicularHologramasDanados.FechaFinalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularHologramasDanados.EmisorNombreColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPVehicularHologramasDanados.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_AliasNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularHologramasDanados.AliasColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_AliasNull()
            Me(Me.tableSPVehicularHologramasDanados.AliasColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularHologramasDanados.FechaInicialColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPVehicularHologramasDanados.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularHologramasDanados.FechaFinalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPVehicularHologramasDanados.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SPVehicularCorteCajaRow
        Inherits Global.System.Data.DataRow

        Private tableSPVehicularCorteCaja As SPVehicularCorteCajaDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPVehicularCorteCaja = CType(Me.Table, SPVehicularCorteCajaDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPVehicularCorteCaja.FechaColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSPVehicularCorteCaja.FechaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FolioHolograma() As Long
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularCorteCaja.FolioHologramaColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FolioHolograma' de la tabla 'SPVehicularCorteCaja' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tableSPVehicularCorteCaja.FolioHologramaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Placas() As String
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularCorteCaja.PlacasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Placas' de la tabla 'SPVehicularCorteCaja' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularCorteCaja.PlacasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Resultado() As String
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularCorteCaja.ResultadoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Resultado' de la tabla 'SPVehicularCorteCaja' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularCorteCaja.ResultadoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPVehicularCorteCaja.ProductoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularCorteCaja.ProductoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FormaPago() As String
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularCorteCaja.FormaPagoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago' de la tabla 'SPVehicularCorteCaja' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularCorteCaja.FormaPagoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Importe() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularCorteCaja.ImporteColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'SPVehicularCorteCaja' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableSPVehicularCorteCaja.ImporteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Nota() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularCorteCaja.NotaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nota' de la tabla 'SPVehicularCorteCaja' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSPVehicularCorteCaja.NotaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Factura() As String
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularCorteCaja.FacturaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Factura' de la tabla 'SPVehicularCorteCaja' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularCorteCaja.FacturaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmisorNombre() As String
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularCorteCaja.EmisorNombreColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPVehicularCorteCaja' es DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularCorteCaja.EmisorNombreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Alias() As String
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularCorteCaja.AliasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alias' de la tabla 'SPVehicularCorteCaja' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularCorteCaja.AliasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaInicial() As Date
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularCorteCaja.FechaInicialColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPVehicularCorteCaja' es DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSPVehicularCorteCaja.FechaInicialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaFinal() As Date
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularCorteCaja.FechaFinalColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPVehicularCorteCaja' es DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSPVehicularCorteCaja.FechaFinalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFolioHologramaNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularCorteCaja.FolioHologramaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFolioHologramaNull()
            Me(Me.tableSPVehicularCorteCaja.FolioHologramaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPlacasNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularCorteCaja.PlacasColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPlacasNull()
            Me(Me.tableSPVehicularCorteCaja.PlacasColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResultadoNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularCorteCaja.ResultadoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResultadoNull()
            Me(Me.tableSPVehicularCorteCaja.ResultadoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularCorteCaja.FormaPagoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFormaPagoNull()
            Me(Me.tableSPVehicularCorteCaja.FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularCorteCaja.ImporteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImporteNull()
            Me(Me.tableSPVehicularCorteCaja.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNotaNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularCorteCaja.NotaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNotaNull()
            Me(Me.tableSPVehicularCorteCaja.NotaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFacturaNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularCorteCaja.FacturaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFacturaNull()
            Me(Me.tableSPVehicularCorteCaja.FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularCorteCaja.EmisorNombreColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPVehicularCorteCaja.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_AliasNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularCorteCaja.AliasColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_AliasNull()
            Me(Me.tableSPVehicularCorteCaja.AliasColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularCorteCaja.FechaInicialColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPVehicularCorteCaja.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularCorteCaja.FechaFinalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPVehicularCorteCaja.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SPVehicularResumenHologramasRow
        Inherits Global.System.Data.DataRow

        Private tableSPVehicularResumenHologramas As SPVehicularResumenHologramasDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPVehicularResumenHologramas = CType(Me.Table, SPVehicularResumenHologramasDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Total() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularResumenHologramas.TotalColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPVehicularResumenHologramas' es DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSPVehicularResumenHologramas.TotalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPVehicularResumenHologramas.ProductoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularResumenHologramas.ProductoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Resultado() As String
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularResumenHologramas.ResultadoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Resultado' de la tabla 'SPVehicularResumenHologramas' es " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularResumenHologramas.ResultadoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmisorNombre() As String
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularResumenHologramas.EmisorNombreColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPVehicularResumenHologramas' es" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularResumenHologramas.EmisorNombreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Alias() As String
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularResumenHologramas.AliasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alias' de la tabla 'SPVehicularResumenHologramas' es DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularResumenHologramas.AliasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaInicial() As Date
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularResumenHologramas.FechaInicialColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPVehicularResumenHologramas' e" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSPVehicularResumenHologramas.FechaInicialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaFinal() As Date
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularResumenHologramas.FechaFinalColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPVehicularResumenHologramas' es D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableSPVehicularResumenHologramas.FechaFinalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularResumenHologramas.TotalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTotalNull()
            Me(Me.tableSPVehicularResumenHologramas.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsResultadoNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularResumenHologramas.ResultadoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetResultadoNull()
            Me(Me.tableSPVehicularResumenHologramas.ResultadoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularResumenHologramas.EmisorNombreColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPVehicularResumenHologramas.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_AliasNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularResumenHologramas.AliasColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_AliasNull()
            Me(Me.tableSPVehicularResumenHologramas.AliasColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularResumenHologramas.FechaInicialColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPVehicularResumenHologramas.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPVehicularResumenHologramas.FechaFinalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPVehicularResumenHologramas.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SPVehicularConsolidadoRow
        Inherits Global.System.Data.DataRow

        Private tableSPVehicularConsolidado As SPVehicularConsolidadoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPVehicularConsolidado = CType(Me.Table, SPVehicularConsolidadoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TotalMes() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularConsolidado.TotalMesColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalMes' de la tabla 'SPVehicularConsolidado' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSPVehicularConsolidado.TotalMesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TotalDia() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSPVehicularConsolidado.TotalDiaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalDia' de la tabla 'SPVehicularConsolidado' es DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSPVehicularConsolidado.TotalDiaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Producto() As String
            Get
                Return CType(Me(Me.tableSPVehicularConsolidado.ProductoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableSPVehicularConsolidado.ProductoColumn) = value
            End Set
        End Property

    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPVehicularCartaReporteMensualRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPVehicularCartaReporteMensualRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPVehicularCartaReporteMensualRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPVehicularCartaReporteMensualRow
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
    Public Class SPVehicularHologramasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPVehicularHologramasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPVehicularHologramasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPVehicularHologramasRow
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
    Public Class SPVehicularHologramasDanadosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPVehicularHologramasDanadosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPVehicularHologramasDanadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPVehicularHologramasDanadosRow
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
    Public Class SPVehicularCorteCajaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPVehicularCorteCajaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPVehicularCorteCajaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPVehicularCorteCajaRow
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
    Public Class SPVehicularResumenHologramasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPVehicularResumenHologramasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPVehicularResumenHologramasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPVehicularResumenHologramasRow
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
    Public Class SPVehicularConsolidadoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SPVehicularConsolidadoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SPVehicularConsolidadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SPVehicularConsolidadoRow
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
