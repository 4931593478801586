Option Strict Off
Option Explicit On

Partial Public Class dsNotario
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturasNotaria_DescInmuebleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Municipio() As String
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.MunicipioColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.MunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.EstadoColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pais() As String
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.PaisColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.PaisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodigoPostal() As String
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.CodigoPostalColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.CodigoPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoInmueble() As String
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.TipoInmuebleColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.TipoInmuebleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoExteriorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DescInmueble.NoExteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoExteriorNull()
            Me(Me.tableSPFacturasNotaria_DescInmueble.NoExteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoInteriorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DescInmueble.NoInteriorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoInteriorNull()
            Me(Me.tableSPFacturasNotaria_DescInmueble.NoInteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColoniaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DescInmueble.ColoniaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColoniaNull()
            Me(Me.tableSPFacturasNotaria_DescInmueble.ColoniaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidadNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DescInmueble.LocalidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidadNull()
            Me(Me.tableSPFacturasNotaria_DescInmueble.LocalidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenciaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DescInmueble.ReferenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenciaNull()
            Me(Me.tableSPFacturasNotaria_DescInmueble.ReferenciaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPFacturasNotaria_DatosProvisionRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturasNotaria_DatosProvision As SPFacturasNotaria_DatosProvisionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturasNotaria_DatosProvision = CType(Me.Table,SPFacturasNotaria_DatosProvisionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idDatosProvision() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosProvision.idDatosProvisionColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosProvision.idDatosProvisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosProvision.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosProvision.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Derecho_Reg_Pub_Propiedad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosProvision.Derecho_Reg_Pub_PropiedadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Derecho_Reg_Pub_Propiedad' de la tabla 'SPFacturasNotar"& _ 
                            "ia_DatosProvision' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosProvision.Derecho_Reg_Pub_PropiedadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Avaluos_Gastos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosProvision.Avaluos_GastosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Avaluos_Gastos' de la tabla 'SPFacturasNotaria_DatosProv"& _ 
                            "ision' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosProvision.Avaluos_GastosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Impuesto_Traslado_Dominio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosProvision.Impuesto_Traslado_DominioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Impuesto_Traslado_Dominio' de la tabla 'SPFacturasNotar"& _ 
                            "ia_DatosProvision' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosProvision.Impuesto_Traslado_DominioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosProvision.ISRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ISR' de la tabla 'SPFacturasNotaria_DatosProvision' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosProvision.ISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosProvision.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVA' de la tabla 'SPFacturasNotaria_DatosProvision' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosProvision.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosProvision.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPFacturasNotaria_DatosProvision' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosProvision.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDerecho_Reg_Pub_PropiedadNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosProvision.Derecho_Reg_Pub_PropiedadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDerecho_Reg_Pub_PropiedadNull()
            Me(Me.tableSPFacturasNotaria_DatosProvision.Derecho_Reg_Pub_PropiedadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAvaluos_GastosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosProvision.Avaluos_GastosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAvaluos_GastosNull()
            Me(Me.tableSPFacturasNotaria_DatosProvision.Avaluos_GastosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImpuesto_Traslado_DominioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosProvision.Impuesto_Traslado_DominioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImpuesto_Traslado_DominioNull()
            Me(Me.tableSPFacturasNotaria_DatosProvision.Impuesto_Traslado_DominioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISRNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosProvision.ISRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISRNull()
            Me(Me.tableSPFacturasNotaria_DatosProvision.ISRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosProvision.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableSPFacturasNotaria_DatosProvision.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosProvision.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPFacturasNotaria_DatosProvision.TotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPFacturaNotariaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturaNotaria As SPFacturaNotariaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturaNotaria = CType(Me.Table,SPFacturaNotariaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'SPFacturaNotaria' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.FolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPFacturaNotaria' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPFacturaNotaria.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerieCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.SerieCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SerieCertificado' de la tabla 'SPFacturaNotaria' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.SerieCertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaOriginal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.CadenaOriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaOriginal' de la tabla 'SPFacturaNotaria' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.CadenaOriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaOriginalTFD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.CadenaOriginalTFDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaOriginalTFD' de la tabla 'SPFacturaNotaria' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.CadenaOriginalTFDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloDigital() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.SelloDigitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloDigital' de la tabla 'SPFacturaNotaria' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.SelloDigitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcentajeDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaNotaria.PorcentajeDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PorcentajeDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalAntesDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaNotaria.SubTotalAntesDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.SubTotalAntesDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaNotaria.ImporteDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.ImporteDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalConDescuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.SubTotalConDescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotalConDescuento' de la tabla 'SPFacturaNotaria' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.SubTotalConDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIVA() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaNotaria.ImporteIVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.ImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPFacturaNotaria' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatosEnvio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.DatosEnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DatosEnvio' de la tabla 'SPFacturaNotaria' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.DatosEnvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaNotaria.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioFinal() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaNotaria.PrecioFinalColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PrecioFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioInicial() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaNotaria.PrecioInicialColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.PrecioInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'SPFacturaNotaria' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetallePorcentajeDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaNotaria.DetallePorcentajeDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.DetallePorcentajeDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetalleImporteIVA() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturaNotaria.DetalleImporteIVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.DetalleImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IEPSDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.IEPSDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IEPSDetalle' de la tabla 'SPFacturaNotaria' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.IEPSDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalSinDescuentoDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.SubTotalSinDescuentoDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotalSinDescuentoDetalle' de la tabla 'SPFacturaNotari"& _ 
                            "a' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.SubTotalSinDescuentoDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalConDescuentoDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.SubTotalConDescuentoDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotalConDescuentoDetalle' de la tabla 'SPFacturaNotar"& _ 
                            "ia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.SubTotalConDescuentoDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalDetalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.TotalDetalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalDetalle' de la tabla 'SPFacturaNotaria' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.TotalDetalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.ClienteNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteNombre' de la tabla 'SPFacturaNotaria' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.ClienteNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.DireccionClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionCliente' de la tabla 'SPFacturaNotaria' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.DireccionClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaNotaria.EmisorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorNombre' de la tabla 'SPFacturaNotaria' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaNotaria.EmisorNombreColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
