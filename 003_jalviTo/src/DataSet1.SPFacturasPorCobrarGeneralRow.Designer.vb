Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturasPorCobrarGeneralRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDocumento() As String
            Get
                Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.TipoDocumentoColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'SPFacturasPorCobrarGeneral' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.FolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPFacturasPorCobrarGeneral' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cobrado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.CobradoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cobrado' de la tabla 'SPFacturasPorCobrarGeneral' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.CobradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.SaldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Saldo' de la tabla 'SPFacturasPorCobrarGeneral' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.SaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPFacturasPorCobrarGeneral' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetodoPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.MetodoPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MetodoPago' de la tabla 'SPFacturasPorCobrarGeneral'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.MetodoPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.FormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaPago' de la tabla 'SPFacturasPorCobrarGeneral' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.FormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CondicionesPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.CondicionesPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CondicionesPago' de la tabla 'SPFacturasPorCobrarGene"& _ 
                            "ral' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.CondicionesPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPFacturasPorCobrarGeneral'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logotipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.LogotipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Logotipo' de la tabla 'SPFacturasPorCobrarGeneral' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.LogotipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dias() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.DiasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Dias' de la tabla 'SPFacturasPorCobrarGeneral' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.DiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vencimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.VencimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vencimiento' de la tabla 'SPFacturasPorCobrarGeneral'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.VencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicial' de la tabla 'SPFacturasPorCobrarGeneral'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.FechaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinal' de la tabla 'SPFacturasPorCobrarGeneral' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.FechaFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaXML() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.RutaXMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaXML' de la tabla 'SPFacturasPorCobrarGeneral' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.RutaXMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idUsuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.idUsuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idUsuario' de la tabla 'SPFacturasPorCobrarGeneral' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.idUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Usuario' de la tabla 'SPFacturasPorCobrarGeneral' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.UsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.VendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Vendedor' de la tabla 'SPFacturasPorCobrarGeneral' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.VendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUID' de la tabla 'SPFacturasPorCobrarGeneral' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.eMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'eMail' de la tabla 'SPFacturasPorCobrarGeneral' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.eMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCliente() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.idClienteColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.idClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFCEmisor() As String
            Get
                Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.RFCEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.RFCEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Abreviatura() As String
            Get
                Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.AbreviaturaColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.AbreviaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlObra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.ControlObraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ControlObra' de la tabla 'SPFacturasPorCobrarGeneral'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.ControlObraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obra() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasPorCobrarGeneral.ObraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Obra' de la tabla 'SPFacturasPorCobrarGeneral' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasPorCobrarGeneral.ObraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCobradoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.CobradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCobradoNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.CobradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaldoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.SaldoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaldoNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.SaldoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetodoPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.MetodoPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetodoPagoNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.MetodoPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.FormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaPagoNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCondicionesPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.CondicionesPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCondicionesPagoNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.CondicionesPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogotipoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.LogotipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogotipoNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.LogotipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiasNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.DiasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiasNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.DiasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVencimientoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.VencimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVencimientoNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.VencimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.FechaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicialNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.FechaFinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinalNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaXMLNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.RutaXMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaXMLNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.RutaXMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.idUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidUsuarioNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.idUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.UsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsuarioNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.UsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendedorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.VendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendedorNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.VendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUUIDNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.UUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseMailNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.eMailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteMailNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.eMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlObraNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.ControlObraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControlObraNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.ControlObraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObraNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasPorCobrarGeneral.ObraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObraNull()
            Me(Me.tableSPFacturasPorCobrarGeneral.ObraColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPFacturasPorPagarRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturasPorPagar As SPFacturasPorPagarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturasPorPagar = CType(Me.Table,SPFacturasPorPagarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCompra() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasPorPagar.idCompraColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasPorPagar.idCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPFacturasPorPagar.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPFacturasPorPagar.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Return CType(Me(Me.tableSPFacturasPorPagar.NombreColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasPorPagar.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC() As String
            Get
                Return CType(Me(Me.tableSPFacturasPorPagar.RFCColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasPorPagar.RFCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
