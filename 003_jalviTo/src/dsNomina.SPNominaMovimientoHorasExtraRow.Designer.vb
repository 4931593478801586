Option Strict Off
Option Explicit On

Partial Public Class dsNomina
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPNominaMovimientoHorasExtraRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPNominaMovimientoHorasExtra As SPNominaMovimientoHorasExtraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPNominaMovimientoHorasExtra = CType(Me.Table,SPNominaMovimientoHorasExtraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaHoraExtra() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoHorasExtra.idNominaHoraExtraColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoHorasExtra.idNominaHoraExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaMovimiento() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoHorasExtra.idNominaMovimientoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoHorasExtra.idNominaMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dias() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoHorasExtra.DiasColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoHorasExtra.DiasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoHoras() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoHorasExtra.TipoHorasColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoHorasExtra.TipoHorasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HorasExtra() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoHorasExtra.HorasExtraColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoHorasExtra.HorasExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImportePagadoHorasExtra() As Decimal
            Get
                Return CType(Me(Me.tableSPNominaMovimientoHorasExtra.ImportePagadoHorasExtraColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoHorasExtra.ImportePagadoHorasExtraColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPNominaMovimientoIncapacidadRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPNominaMovimientoIncapacidad As SPNominaMovimientoIncapacidadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPNominaMovimientoIncapacidad = CType(Me.Table,SPNominaMovimientoIncapacidadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaIncapacidad() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoIncapacidad.idNominaIncapacidadColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoIncapacidad.idNominaIncapacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaMovimiento() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoIncapacidad.idNominaMovimientoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoIncapacidad.idNominaMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiasIncapacidad() As Decimal
            Get
                Return CType(Me(Me.tableSPNominaMovimientoIncapacidad.DiasIncapacidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoIncapacidad.DiasIncapacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoIncapacidad() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoIncapacidad.TipoIncapacidadColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoIncapacidad.TipoIncapacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoIncapacidad() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoIncapacidad.ConceptoIncapacidadColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoIncapacidad.ConceptoIncapacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescuentoIncapacidad() As Decimal
            Get
                Return CType(Me(Me.tableSPNominaMovimientoIncapacidad.DescuentoIncapacidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoIncapacidad.DescuentoIncapacidadColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SPNominaMovimientoDeduccionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPNominaMovimientoDeducciones As SPNominaMovimientoDeduccionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPNominaMovimientoDeducciones = CType(Me.Table,SPNominaMovimientoDeduccionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaDeduccion() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoDeducciones.idNominaDeduccionColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoDeducciones.idNominaDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNominaMovimiento() As Integer
            Get
                Return CType(Me(Me.tableSPNominaMovimientoDeducciones.idNominaMovimientoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoDeducciones.idNominaMovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoDeduccion() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoDeducciones.TipoDeduccionColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoDeducciones.TipoDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClaveDeduccion() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoDeducciones.ClaveDeduccionColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoDeducciones.ClaveDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConceptoDeduccion() As String
            Get
                Return CType(Me(Me.tableSPNominaMovimientoDeducciones.ConceptoDeduccionColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoDeducciones.ConceptoDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteGravadoDeduccion() As Decimal
            Get
                Return CType(Me(Me.tableSPNominaMovimientoDeducciones.ImporteGravadoDeduccionColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoDeducciones.ImporteGravadoDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteExentoDeduccion() As Decimal
            Get
                Return CType(Me(Me.tableSPNominaMovimientoDeducciones.ImporteExentoDeduccionColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPNominaMovimientoDeducciones.ImporteExentoDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObservacionesDeduccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaMovimientoDeducciones.ObservacionesDeduccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ObservacionesDeduccion' de la tabla 'SPNominaMovimientoDeducciones' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaMovimientoDeducciones.ObservacionesDeduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesDeduccionNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaMovimientoDeducciones.ObservacionesDeduccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesDeduccionNull()
            Me(Me.tableSPNominaMovimientoDeducciones.ObservacionesDeduccionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class SPNominaRecibosxFechaPagoRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPNominaRecibosxFechaPago As SPNominaRecibosxFechaPagoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPNominaRecibosxFechaPago = CType(Me.Table,SPNominaRecibosxFechaPagoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaXML() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosxFechaPago.RutaXMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaXML' de la tabla 'SPNominaRecibosxFechaPago' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosxFechaPago.RutaXMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Return CType(Me(Me.tableSPNominaRecibosxFechaPago.EmisorNombreColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaRecibosxFechaPago.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.NumeroEmpleadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroEmpleadoNull()
            Me(Me.tableSPNominaRecibosxFechaPago.NumeroEmpleadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.NombreEmpleadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreEmpleadoNull()
            Me(Me.tableSPNominaRecibosxFechaPago.NombreEmpleadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.RFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCNull()
            Me(Me.tableSPNominaRecibosxFechaPago.RFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURPNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.CURPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURPNull()
            Me(Me.tableSPNominaRecibosxFechaPago.CURPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaPagarNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.FechaPagarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaPagarNull()
            Me(Me.tableSPNominaRecibosxFechaPago.FechaPagarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaIniPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.FechaIniPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaIniPagoNull()
            Me(Me.tableSPNominaRecibosxFechaPago.FechaIniPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.FechaFinPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinPagoNull()
            Me(Me.tableSPNominaRecibosxFechaPago.FechaFinPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumDiasPagadosNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.NumDiasPagadosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumDiasPagadosNull()
            Me(Me.tableSPNominaRecibosxFechaPago.NumDiasPagadosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.NetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetoNull()
            Me(Me.tableSPNominaRecibosxFechaPago.NetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalPercepcionesNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.TotalPercepcionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalPercepcionesNull()
            Me(Me.tableSPNominaRecibosxFechaPago.TotalPercepcionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalOtroPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.TotalOtroPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalOtroPagoNull()
            Me(Me.tableSPNominaRecibosxFechaPago.TotalOtroPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalDeduccionesNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.TotalDeduccionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalDeduccionesNull()
            Me(Me.tableSPNominaRecibosxFechaPago.TotalDeduccionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISRNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.ISRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISRNull()
            Me(Me.tableSPNominaRecibosxFechaPago.ISRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalIncapacidadNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.TotalIncapacidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalIncapacidadNull()
            Me(Me.tableSPNominaRecibosxFechaPago.TotalIncapacidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalHorasExtraNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.TotalHorasExtraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalHorasExtraNull()
            Me(Me.tableSPNominaRecibosxFechaPago.TotalHorasExtraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.SerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerieNull()
            Me(Me.tableSPNominaRecibosxFechaPago.SerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.FolioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFolioNull()
            Me(Me.tableSPNominaRecibosxFechaPago.FolioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstatusNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.EstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstatusNull()
            Me(Me.tableSPNominaRecibosxFechaPago.EstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUUIDNull()
            Me(Me.tableSPNominaRecibosxFechaPago.UUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaTimbradoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.FechaTimbradoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaTimbradoNull()
            Me(Me.tableSPNominaRecibosxFechaPago.FechaTimbradoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRutaXMLNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosxFechaPago.RutaXMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRutaXMLNull()
            Me(Me.tableSPNominaRecibosxFechaPago.RutaXMLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPNominaRecibosCanceladosxFechaPagoRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPNominaRecibosCanceladosxFechaPago As SPNominaRecibosCanceladosxFechaPagoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPNominaRecibosCanceladosxFechaPago = CType(Me.Table,SPNominaRecibosCanceladosxFechaPagoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroEmpleado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NumeroEmpleadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroEmpleado' de la tabla 'SPNominaRecibosCancelados"& _ 
                            "xFechaPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NumeroEmpleadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreEmpleado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NombreEmpleadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreEmpleado' de la tabla 'SPNominaRecibosCanceladosxF"& _ 
                            "echaPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NombreEmpleadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RFC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.RFCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RFC' de la tabla 'SPNominaRecibosCanceladosxFechaPago' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.RFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.CURPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURP' de la tabla 'SPNominaRecibosCanceladosxFechaPago' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.CURPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaPagar() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaPagarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaPagar' de la tabla 'SPNominaRecibosCanceladosxFecha"& _ 
                            "Pago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaIniPago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaIniPagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaIniPago' de la tabla 'SPNominaRecibosCanceladosxFec"& _ 
                            "haPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaIniPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFinPago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaFinPagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFinPago' de la tabla 'SPNominaRecibosCanceladosxFec"& _ 
                            "haPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaFinPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumDiasPagados() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NumDiasPagadosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumDiasPagados' de la tabla 'SPNominaRecibosCancelados"& _ 
                            "xFechaPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NumDiasPagadosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Neto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NetoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Neto' de la tabla 'SPNominaRecibosCanceladosxFechaPago' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalPercepciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalPercepcionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalPercepciones' de la tabla 'SPNominaRecibosCancelad"& _ 
                            "osxFechaPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalPercepcionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalDeducciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalDeduccionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalDeducciones' de la tabla 'SPNominaRecibosCancelado"& _ 
                            "sxFechaPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalDeduccionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.ISRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ISR' de la tabla 'SPNominaRecibosCanceladosxFechaPago' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.ISRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalIncapacidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalIncapacidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalIncapacidad' de la tabla 'SPNominaRecibosCancelados"& _ 
                            "xFechaPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalIncapacidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalHorasExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalHorasExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalHorasExtra' de la tabla 'SPNominaRecibosCanceladosx"& _ 
                            "FechaPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.TotalHorasExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'SPNominaRecibosCanceladosxFechaPago' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FolioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPNominaRecibosCanceladosxFechaPago' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.EstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estatus' de la tabla 'SPNominaRecibosCanceladosxFechaPago"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.EstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.UUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UUID' de la tabla 'SPNominaRecibosCanceladosxFechaPago' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.UUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaTimbrado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaTimbradoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaTimbrado' de la tabla 'SPNominaRecibosCanceladosxFe"& _ 
                            "chaPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.FechaTimbradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaXML() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.RutaXMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaXML' de la tabla 'SPNominaRecibosCanceladosxFechaPa"& _ 
                            "go' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.RutaXMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.EmisorNombreColumn),String)
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RutaCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPNominaRecibosCanceladosxFechaPago.RutaCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RutaCertificado' de la tabla 'SPNominaRecibosCanceladosx"& _ 
                            "FechaPago' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPNominaRecibosCanceladosxFechaPago.RutaCertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.NumeroEmpleadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroEmpleadoNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NumeroEmpleadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.NombreEmpleadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreEmpleadoNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.NombreEmpleadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRFCNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.RFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRFCNull()
            Me(Me.tableSPNominaRecibosCanceladosxFechaPago.RFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURPNull() As Boolean
            Return Me.IsNull(Me.tableSPNominaRecibosCanceladosxFechaPago.CURPColumn)
        End Function
        
    End Class
    
End Class
