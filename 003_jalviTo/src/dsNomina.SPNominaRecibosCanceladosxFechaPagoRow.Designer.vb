Partial Public Class dsNomina
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPNominaRecibosCanceladosxFechaPagoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURPNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.CURPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaPagarNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaPagarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaPagarNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaPagarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaIniPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaIniPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaIniPagoNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaIniPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaFinPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinPagoNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaFinPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumDiasPagadosNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.NumDiasPagadosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumDiasPagadosNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NumDiasPagadosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.NetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetoNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalPercepcionesNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalPercepcionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalPercepcionesNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalPercepcionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalDeduccionesNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalDeduccionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalDeduccionesNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalDeduccionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISRNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.ISRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISRNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.ISRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalIncapacidadNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalIncapacidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalIncapacidadNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalIncapacidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalHorasExtraNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalHorasExtraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalHorasExtraNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalHorasExtraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstatusNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.EstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstatusNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.EstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUUIDNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.UUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaTimbradoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaTimbradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaTimbradoNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaTimbradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaXMLNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.RutaXMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaXMLNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.RutaXMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.RutaCertificadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaCertificadoNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.RutaCertificadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPNominaMovimientoPercepcionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPNominaMovimientoPercepciones As SPNominaMovimientoPercepcionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPNominaMovimientoPercepciones = CType(Me.Table,SPNominaMovimientoPercepcionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaPercepcion() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoPercepciones.idNominaPercepcionColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.idNominaPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaMovimiento() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoPercepciones.idNominaMovimientoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.idNominaMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoPercepcion() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoPercepciones.TipoPercepcionColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.TipoPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClavePercepcion() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoPercepciones.ClavePercepcionColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.ClavePercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoPercepcion() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoPercepciones.ConceptoPercepcionColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.ConceptoPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteGravadoPercepcion() As Decimal
            Get
                Return CType(Me(Me.tableSPNominaMovimientoPercepciones.ImporteGravadoPercepcionColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.ImporteGravadoPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteExentoPercepcion() As Decimal
            Get
                Return CType(Me(Me.tableSPNominaMovimientoPercepciones.ImporteExentoPercepcionColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.ImporteExentoPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesPercepcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.ObservacionesPercepcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesPercepcion' de la tabla 'SPNominaMovimientoPerc"& _ 
                            "epciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.ObservacionesPercepcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValorMercado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.ValorMercadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ValorMercado' de la tabla 'SPNominaMovimientoPercepciones' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.ValorMercadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioAlOtorgarse() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.PrecioAlOtorgarseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioAlOtorgarse' de la tabla 'SPNominaMovimientoPercepcione"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.PrecioAlOtorgarseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalPagado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.TotalPagadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalPagado' de la tabla 'SPNominaMovimientoPercepciones' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.TotalPagadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumAnosServicio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.NumAnosServicioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumAnosServicio' de la tabla 'SPNominaMovimientoPercepciones' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.NumAnosServicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UltimoSueldoMensOrd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.UltimoSueldoMensOrdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UltimoSueldoMensOrd' de la tabla 'SPNominaMovimientoPercepcione"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.UltimoSueldoMensOrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngresoAcumulable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.IngresoAcumulableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IngresoAcumulable' de la tabla 'SPNominaMovimientoPercepcione"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.IngresoAcumulableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngresoNoAcumulable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.IngresoNoAcumulableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IngresoNoAcumulable' de la tabla 'SPNominaMovimientoPercepcio"& _ 
                            "nes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.IngresoNoAcumulableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontoDiario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.MontoDiarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontoDiario' de la tabla 'SPNominaMovimientoPercepciones' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.MontoDiarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalUnaExhibicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.TotalUnaExhibicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalUnaExhibicion' de la tabla 'SPNominaMovimientoPercepcione"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.TotalUnaExhibicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalParcialidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.TotalParcialidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalParcialidad' de la tabla 'SPNominaMovimientoPercepciones'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.TotalParcialidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngresoAcumulablePension() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.IngresoAcumulablePensionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IngresoAcumulablePension' de la tabla 'SPNominaMovimientoPerc"& _ 
                            "epciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.IngresoAcumulablePensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngresoNoAcumulablePension() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoPercepciones.IngresoNoAcumulablePensionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IngresoNoAcumulablePension' de la tabla 'SPNominaMovimientoPerc"& _ 
                            "epciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoPercepciones.IngresoNoAcumulablePensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesPercepcionNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.ObservacionesPercepcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesPercepcionNull()
            Me(Me.tableSPNominaMovimientoPercepciones.ObservacionesPercepcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValorMercadoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.ValorMercadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValorMercadoNull()
            Me(Me.tableSPNominaMovimientoPercepciones.ValorMercadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioAlOtorgarseNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.PrecioAlOtorgarseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioAlOtorgarseNull()
            Me(Me.tableSPNominaMovimientoPercepciones.PrecioAlOtorgarseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalPagadoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.TotalPagadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalPagadoNull()
            Me(Me.tableSPNominaMovimientoPercepciones.TotalPagadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumAnosServicioNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.NumAnosServicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumAnosServicioNull()
            Me(Me.tableSPNominaMovimientoPercepciones.NumAnosServicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUltimoSueldoMensOrdNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.UltimoSueldoMensOrdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUltimoSueldoMensOrdNull()
            Me(Me.tableSPNominaMovimientoPercepciones.UltimoSueldoMensOrdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngresoAcumulableNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.IngresoAcumulableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngresoAcumulableNull()
            Me(Me.tableSPNominaMovimientoPercepciones.IngresoAcumulableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngresoNoAcumulableNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.IngresoNoAcumulableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngresoNoAcumulableNull()
            Me(Me.tableSPNominaMovimientoPercepciones.IngresoNoAcumulableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontoDiarioNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.MontoDiarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontoDiarioNull()
            Me(Me.tableSPNominaMovimientoPercepciones.MontoDiarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalUnaExhibicionNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.TotalUnaExhibicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalUnaExhibicionNull()
            Me(Me.tableSPNominaMovimientoPercepciones.TotalUnaExhibicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalParcialidadNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.TotalParcialidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalParcialidadNull()
            Me(Me.tableSPNominaMovimientoPercepciones.TotalParcialidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngresoAcumulablePensionNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.IngresoAcumulablePensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngresoAcumulablePensionNull()
            Me(Me.tableSPNominaMovimientoPercepciones.IngresoAcumulablePensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngresoNoAcumulablePensionNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoPercepciones.IngresoNoAcumulablePensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngresoNoAcumulablePensionNull()
            Me(Me.tableSPNominaMovimientoPercepciones.IngresoNoAcumulablePensionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPNominaMovimientoOtrosPagosRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPNominaMovimientoOtrosPagos As SPNominaMovimientoOtrosPagosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPNominaMovimientoOtrosPagos = CType(Me.Table,SPNominaMovimientoOtrosPagosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaOtroPago() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoOtrosPagos.idNominaOtroPagoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoOtrosPagos.idNominaOtroPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaMovimiento() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoOtrosPagos.idNominaMovimientoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoOtrosPagos.idNominaMovimientoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
