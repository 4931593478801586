Partial Public Class dsNotario
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaNotariaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetISR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.PorcientoRetISRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetISR' de la tabla 'SPFacturaNotaria' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PorcientoRetISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetIvaDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.PorcientoRetIvaDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetIvaDetalle' de la tabla 'SPFacturaNotari"& _ 
                            "a' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PorcientoRetIvaDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetISRDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.PorcientoRetISRDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetISRDetalle' de la tabla 'SPFacturaNotari"& _ 
                            "a' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PorcientoRetISRDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.NombreUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreUsuario' de la tabla 'SPFacturaNotaria' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.NombreUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MensajeFactura() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.MensajeFacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MensajeFactura' de la tabla 'SPFacturaNotaria' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.MensajeFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURPNotario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.CURPNotarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURPNotario' de la tabla 'SPFacturaNotaria' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.CURPNotarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumNotaria() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.NumNotariaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumNotaria' de la tabla 'SPFacturaNotaria' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.NumNotariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntidadFederativaNotario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.EntidadFederativaNotarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EntidadFederativaNotario' de la tabla 'SPFacturaNotari"& _ 
                            "a' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.EntidadFederativaNotarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdscripcionNotario() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.AdscripcionNotarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AdscripcionNotario' de la tabla 'SPFacturaNotaria' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.AdscripcionNotarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotariaEscritura() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.NotariaEscrituraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NotariaEscritura' de la tabla 'SPFacturaNotaria' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.NotariaEscrituraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Banco' de la tabla 'SPFacturaNotaria' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuentaBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.CuentaBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaBanco' de la tabla 'SPFacturaNotaria' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.CuentaBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLABEBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.CLABEBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLABEBanco' de la tabla 'SPFacturaNotaria' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.CLABEBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TieneComplemento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.TieneComplementoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TieneComplemento' de la tabla 'SPFacturaNotaria' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.TieneComplementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TieneProvision() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.TieneProvisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TieneProvision' de la tabla 'SPFacturaNotaria' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.TieneProvisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsoCFDi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.UsoCFDiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UsoCFDi' de la tabla 'SPFacturaNotaria' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.UsoCFDiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.MonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Moneda' de la tabla 'SPFacturaNotaria' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.MonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveProdServ() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.ClaveProdServColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveProdServ' de la tabla 'SPFacturaNotaria' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.ClaveProdServColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetIva1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.PorcientoRetIva1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetIva1' de la tabla 'SPFacturaNotaria' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PorcientoRetIva1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetISR1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.PorcientoRetISR1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetISR1' de la tabla 'SPFacturaNotaria' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PorcientoRetISR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetIvaDetalle1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.PorcientoRetIvaDetalle1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetIvaDetalle1' de la tabla 'SPFacturaNotari"& _ 
                            "a' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PorcientoRetIvaDetalle1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoRetISRDetalle1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.PorcientoRetISRDetalle1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoRetISRDetalle1' de la tabla 'SPFacturaNotari"& _ 
                            "a' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PorcientoRetISRDetalle1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoIVADetalle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.PorcientoIVADetalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoIVADetalle' de la tabla 'SPFacturaNotaria' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PorcientoIVADetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcientoIEPSDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.PorcientoIEPSDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcientoIEPSDetalle' de la tabla 'SPFacturaNotaria' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PorcientoIEPSDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetIvaDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.RetIvaDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RetIvaDetalle' de la tabla 'SPFacturaNotaria' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.RetIvaDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISRDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.ISRDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ISRDetalle' de la tabla 'SPFacturaNotaria' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.ISRDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableSPFacturaNotaria.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPFacturaNotaria.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.SerieCertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieCertificadoNull()
            Me(Me.tableSPFacturaNotaria.SerieCertificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaOriginalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.CadenaOriginalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenaOriginalNull()
            Me(Me.tableSPFacturaNotaria.CadenaOriginalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaOriginalTFDNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.CadenaOriginalTFDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenaOriginalTFDNull()
            Me(Me.tableSPFacturaNotaria.CadenaOriginalTFDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelloDigitalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.SelloDigitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelloDigitalNull()
            Me(Me.tableSPFacturaNotaria.SelloDigitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalConDescuentoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.SubTotalConDescuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalConDescuentoNull()
            Me(Me.tableSPFacturaNotaria.SubTotalConDescuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPFacturaNotaria.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatosEnvioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.DatosEnvioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatosEnvioNull()
            Me(Me.tableSPFacturaNotaria.DatosEnvioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.ImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteNull()
            Me(Me.tableSPFacturaNotaria.ImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIEPSDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.IEPSDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIEPSDetalleNull()
            Me(Me.tableSPFacturaNotaria.IEPSDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalSinDescuentoDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.SubTotalSinDescuentoDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalSinDescuentoDetalleNull()
            Me(Me.tableSPFacturaNotaria.SubTotalSinDescuentoDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalConDescuentoDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.SubTotalConDescuentoDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalConDescuentoDetalleNull()
            Me(Me.tableSPFacturaNotaria.SubTotalConDescuentoDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.TotalDetalleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalDetalleNull()
            Me(Me.tableSPFacturaNotaria.TotalDetalleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.ClienteNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteNombreNull()
            Me(Me.tableSPFacturaNotaria.ClienteNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.DireccionClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionClienteNull()
            Me(Me.tableSPFacturaNotaria.DireccionClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.EmisorNombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPFacturaNotaria.EmisorNombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.DireccionEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionEmisorNull()
            Me(Me.tableSPFacturaNotaria.DireccionEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorTelefonosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.EmisorTelefonosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorTelefonosNull()
            Me(Me.tableSPFacturaNotaria.EmisorTelefonosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisoremailNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.EmisoremailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisoremailNull()
            Me(Me.tableSPFacturaNotaria.EmisoremailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisorPaginaWebNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.EmisorPaginaWebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisorPaginaWebNull()
            Me(Me.tableSPFacturaNotaria.EmisorPaginaWebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesProductoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.ObservacionesProductoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesProductoNull()
            Me(Me.tableSPFacturaNotaria.ObservacionesProductoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnidadMedidaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.UnidadMedidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnidadMedidaNull()
            Me(Me.tableSPFacturaNotaria.UnidadMedidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogotipoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaNotaria.LogotipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogotipoNull()
            Me(Me.tableSPFacturaNotaria.LogotipoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
