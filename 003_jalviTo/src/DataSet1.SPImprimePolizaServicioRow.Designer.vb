Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimePolizaServicioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalleEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.CalleEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CalleEmisor' de la tabla 'SPImprimePolizaServicio' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.CalleEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumExtEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.NumExtEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumExtEmisor' de la tabla 'SPImprimePolizaServicio' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.NumExtEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumIntEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.NumIntEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumIntEmisor' de la tabla 'SPImprimePolizaServicio' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.NumIntEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColoniaEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.ColoniaEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ColoniaEmisor' de la tabla 'SPImprimePolizaServicio' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.ColoniaEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalidadEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.LocalidadEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LocalidadEmisor' de la tabla 'SPImprimePolizaServicio' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.LocalidadEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MunicipioEmisor() As String
            Get
                Return CType(Me(Me.tableSPImprimePolizaServicio.MunicipioEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.MunicipioEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EstadoEmisor() As String
            Get
                Return CType(Me(Me.tableSPImprimePolizaServicio.EstadoEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.EstadoEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaisEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.PaisEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PaisEmisor' de la tabla 'SPImprimePolizaServicio' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.PaisEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.CPEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CPEmisor' de la tabla 'SPImprimePolizaServicio' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.CPEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logotipo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimePolizaServicio.LogotipoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Logotipo' de la tabla 'SPImprimePolizaServicio' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimePolizaServicio.LogotipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableSPImprimePolizaServicio.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableSPImprimePolizaServicio.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubTotalConDescuentoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.SubTotalConDescuentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubTotalConDescuentoNull()
            Me(Me.tableSPImprimePolizaServicio.SubTotalConDescuentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalLetrasNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.TotalLetrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalLetrasNull()
            Me(Me.tableSPImprimePolizaServicio.TotalLetrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.UUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUUIDNull()
            Me(Me.tableSPImprimePolizaServicio.UUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.NombreClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreClienteNull()
            Me(Me.tableSPImprimePolizaServicio.NombreClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalleClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.CalleClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalleClienteNull()
            Me(Me.tableSPImprimePolizaServicio.CalleClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumExtClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.NumExtClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumExtClienteNull()
            Me(Me.tableSPImprimePolizaServicio.NumExtClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumIntClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.NumIntClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumIntClienteNull()
            Me(Me.tableSPImprimePolizaServicio.NumIntClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColoniaClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.ColoniaClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColoniaClienteNull()
            Me(Me.tableSPImprimePolizaServicio.ColoniaClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidadClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.LocalidadClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidadClienteNull()
            Me(Me.tableSPImprimePolizaServicio.LocalidadClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMunicipioClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.MunicipioClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMunicipioClienteNull()
            Me(Me.tableSPImprimePolizaServicio.MunicipioClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.EstadoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoClienteNull()
            Me(Me.tableSPImprimePolizaServicio.EstadoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.CPClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPClienteNull()
            Me(Me.tableSPImprimePolizaServicio.CPClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalleEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.CalleEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalleEmisorNull()
            Me(Me.tableSPImprimePolizaServicio.CalleEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumExtEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.NumExtEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumExtEmisorNull()
            Me(Me.tableSPImprimePolizaServicio.NumExtEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumIntEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.NumIntEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumIntEmisorNull()
            Me(Me.tableSPImprimePolizaServicio.NumIntEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColoniaEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.ColoniaEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColoniaEmisorNull()
            Me(Me.tableSPImprimePolizaServicio.ColoniaEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalidadEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.LocalidadEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalidadEmisorNull()
            Me(Me.tableSPImprimePolizaServicio.LocalidadEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.PaisEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisEmisorNull()
            Me(Me.tableSPImprimePolizaServicio.PaisEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.CPEmisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPEmisorNull()
            Me(Me.tableSPImprimePolizaServicio.CPEmisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogotipoNull() As Boolean
            Return Me.IsNull(Me.tableSPImprimePolizaServicio.LogotipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogotipoNull()
            Me(Me.tableSPImprimePolizaServicio.LogotipoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPImprimeCartaPorteRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPImprimeCartaPorte As SPImprimeCartaPorteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPImprimeCartaPorte = CType(Me.Table,SPImprimeCartaPorteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'SPImprimeCartaPorte' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Folio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.FolioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Folio' de la tabla 'SPImprimeCartaPorte' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.FolioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableSPImprimeCartaPorte.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerieCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.SerieCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SerieCertificado' de la tabla 'SPImprimeCartaPorte' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.SerieCertificadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaOriginal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.CadenaOriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaOriginal' de la tabla 'SPImprimeCartaPorte' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.CadenaOriginalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CadenaOriginalTFD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.CadenaOriginalTFDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CadenaOriginalTFD' de la tabla 'SPImprimeCartaPorte' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.CadenaOriginalTFDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelloDigital() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.SelloDigitalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SelloDigital' de la tabla 'SPImprimeCartaPorte' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.SelloDigitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorcentajeDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeCartaPorte.PorcentajeDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.PorcentajeDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubTotalAntesDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeCartaPorte.SubTotalAntesDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.SubTotalAntesDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeCartaPorte.ImporteDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.ImporteDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIVA() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeCartaPorte.ImporteIVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.ImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'SPImprimeCartaPorte' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatosEnvio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.DatosEnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DatosEnvio' de la tabla 'SPImprimeCartaPorte' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.DatosEnvioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeCartaPorte.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioFinal() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeCartaPorte.PrecioFinalColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.PrecioFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrecioInicial() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeCartaPorte.PrecioInicialColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.PrecioInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetallePorcentajeDescuento() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeCartaPorte.DetallePorcentajeDescuentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.DetallePorcentajeDescuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetalleImporteIVA() As Decimal
            Get
                Return CType(Me(Me.tableSPImprimeCartaPorte.DetalleImporteIVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.DetalleImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.ClienteNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteNombre' de la tabla 'SPImprimeCartaPorte' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.ClienteNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.DireccionClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionCliente' de la tabla 'SPImprimeCartaPorte' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.DireccionClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorNombre() As String
            Get
                Return CType(Me(Me.tableSPImprimeCartaPorte.EmisorNombreColumn),String)
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.EmisorNombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DireccionEmisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.DireccionEmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DireccionEmisor' de la tabla 'SPImprimeCartaPorte' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.DireccionEmisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmisorTelefonos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeCartaPorte.EmisorTelefonosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EmisorTelefonos' de la tabla 'SPImprimeCartaPorte' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeCartaPorte.EmisorTelefonosColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
