Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaConstConDetalleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoBarras() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.CodigoBarrasColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodigoBarras' de la tabla 'SPFacturaConstConDetalle' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.CodigoBarrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IvaVigente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.IvaVigenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IvaVigente' de la tabla 'SPFacturaConstConDetalle' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.IvaVigenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetIvaVigente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.RetIvaVigenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RetIvaVigente' de la tabla 'SPFacturaConstConDetalle' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.RetIvaVigenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cedula() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.CedulaColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cedula' de la tabla 'SPFacturaConstConDetalle' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.CedulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatosEnvio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.DatosEnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DatosEnvio' de la tabla 'SPFacturaConstConDetalle' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.DatosEnvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoCambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.TipoCambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoCambio' de la tabla 'SPFacturaConstConDetalle' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.TipoCambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumCtaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.NumCtaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumCtaPago' de la tabla 'SPFacturaConstConDetalle' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.NumCtaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegimenFiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.RegimenFiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RegimenFiscal' de la tabla 'SPFacturaConstConDetalle' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.RegimenFiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estatus() As String
            Get
                Return CType(Me(Me.tableSPFacturaConstConDetalle.EstatusColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.EstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadMedida() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.UnidadMedidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnidadMedida' de la tabla 'SPFacturaConstConDetalle' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.UnidadMedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InspeccionVigilancia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.InspeccionVigilanciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'InspeccionVigilancia' de la tabla 'SPFacturaConstConDeta"& _ 
                            "lle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.InspeccionVigilanciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Alias() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.AliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alias' de la tabla 'SPFacturaConstConDetalle' es DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.AliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CondicionesPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.CondicionesPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CondicionesPago' de la tabla 'SPFacturaConstConDetalle' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.CondicionesPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescripcionRetencionUno() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.DescripcionRetencionUnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescripcionRetencionUno' de la tabla 'SPFacturaConstCon"& _ 
                            "Detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.DescripcionRetencionUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescripcionRetencionDos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.DescripcionRetencionDosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DescripcionRetencionDos' de la tabla 'SPFacturaConstCon"& _ 
                            "Detalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.DescripcionRetencionDosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteRetencionUno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.ImporteRetencionUnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteRetencionUno' de la tabla 'SPFacturaConstConDet"& _ 
                            "alle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.ImporteRetencionUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteRetencionDos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.ImporteRetencionDosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteRetencionDos' de la tabla 'SPFacturaConstConDet"& _ 
                            "alle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.ImporteRetencionDosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TasaRetencionUno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.TasaRetencionUnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TasaRetencionUno' de la tabla 'SPFacturaConstConDetalle"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.TasaRetencionUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TasaRetencionDos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.TasaRetencionDosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TasaRetencionDos' de la tabla 'SPFacturaConstConDetalle"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.TasaRetencionDosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Banco' de la tabla 'SPFacturaConstConDetalle' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.BancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuentaBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.CuentaBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CuentaBanco' de la tabla 'SPFacturaConstConDetalle' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.CuentaBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLABEBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.CLABEBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CLABEBanco' de la tabla 'SPFacturaConstConDetalle' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.CLABEBancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveProdServ() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.ClaveProdServColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClaveProdServ' de la tabla 'SPFacturaConstConDetalle' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.ClaveProdServColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsoCFDi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.UsoCFDiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UsoCFDi' de la tabla 'SPFacturaConstConDetalle' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.UsoCFDiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LugarExpedicion33() As String
            Get
                Return CType(Me(Me.tableSPFacturaConstConDetalle.LugarExpedicion33Column),String)
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.LugarExpedicion33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moneda() As String
            Get
                Return CType(Me(Me.tableSPFacturaConstConDetalle.MonedaColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.MonedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoComprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.TipoComprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoComprobante' de la tabla 'SPFacturaConstConDetalle'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.TipoComprobanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC_PAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.RFC_PACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFC_PAC' de la tabla 'SPFacturaConstConDetalle' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.RFC_PACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFacturaConstConcepto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.idFacturaConstConceptoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idFacturaConstConcepto' de la tabla 'SPFacturaConstConDe"& _ 
                            "talle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.idFacturaConstConceptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlMillar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.AlMillarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlMillar' de la tabla 'SPFacturaConstConDetalle' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.AlMillarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deduccion5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.Deduccion5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Deduccion5' de la tabla 'SPFacturaConstConDetalle' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.Deduccion5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deduccion2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaConstConDetalle.Deduccion2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Deduccion2' de la tabla 'SPFacturaConstConDetalle' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaConstConDetalle.Deduccion2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableSPFacturaConstConDetalle.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPFacturaConstConDetalle.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.SerieCertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieCertificadoNull()
            Me(Me.tableSPFacturaConstConDetalle.SerieCertificadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaOriginalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CadenaOriginalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenaOriginalNull()
            Me(Me.tableSPFacturaConstConDetalle.CadenaOriginalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadenaOriginalTFDNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CadenaOriginalTFDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadenaOriginalTFDNull()
            Me(Me.tableSPFacturaConstConDetalle.CadenaOriginalTFDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelloDigitalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.SelloDigitalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelloDigitalNull()
            Me(Me.tableSPFacturaConstConDetalle.SelloDigitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetIVANull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.RetIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetIVANull()
            Me(Me.tableSPFacturaConstConDetalle.RetIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPFacturaConstConDetalle.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlcanceLiquidoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.AlcanceLiquidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlcanceLiquidoNull()
            Me(Me.tableSPFacturaConstConDetalle.AlcanceLiquidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalLetrasAlcanceLiquidoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.TotalLetrasAlcanceLiquidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalLetrasAlcanceLiquidoNull()
            Me(Me.tableSPFacturaConstConDetalle.TotalLetrasAlcanceLiquidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreUnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.NombreUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreUnoNull()
            Me(Me.tableSPFacturaConstConDetalle.NombreUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreDosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.NombreDosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreDosNull()
            Me(Me.tableSPFacturaConstConDetalle.NombreDosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreTresNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.NombreTresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreTresNull()
            Me(Me.tableSPFacturaConstConDetalle.NombreTresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreCuatroNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.NombreCuatroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreCuatroNull()
            Me(Me.tableSPFacturaConstConDetalle.NombreCuatroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreCincoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.NombreCincoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreCincoNull()
            Me(Me.tableSPFacturaConstConDetalle.NombreCincoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreSeisNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.NombreSeisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreSeisNull()
            Me(Me.tableSPFacturaConstConDetalle.NombreSeisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCargoUnoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaConstConDetalle.CargoUnoColumn)
        End Function
        
    End Class
    
End Class
