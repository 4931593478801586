Option Strict Off
Option Explicit On

Partial Public Class dsNotario
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPFacturaNotariaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsNotario = New dsNotario
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SPFacturaNotariaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SPFacturasNotaria_DatosAdquirienteRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturasNotaria_DatosAdquiriente As SPFacturasNotaria_DatosAdquirienteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturasNotaria_DatosAdquiriente = CType(Me.Table,SPFacturasNotaria_DatosAdquirienteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idDatosAdquiriente() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosAdquiriente.idDatosAdquirienteColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosAdquiriente.idDatosAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosAdquiriente.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosAdquiriente.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NombreAdquiriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosAdquiriente.NombreAdquirienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreAdquiriente' de la tabla 'SPFacturasNotaria_DatosAdquiri"& _ 
                            "ente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosAdquiriente.NombreAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ApellidoPaternoAdquiriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosAdquiriente.ApellidoPaternoAdquirienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoPaternoAdquiriente' de la tabla 'SPFacturasNotaria_Da"& _ 
                            "tosAdquiriente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosAdquiriente.ApellidoPaternoAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ApellidoMaternoAdquiriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosAdquiriente.ApellidoMaternoAdquirienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoMaternoAdquiriente' de la tabla 'SPFacturasNotaria_Da"& _ 
                            "tosAdquiriente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosAdquiriente.ApellidoMaternoAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RFCAdquiriente() As String
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosAdquiriente.RFCAdquirienteColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosAdquiriente.RFCAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CURPAdquiriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosAdquiriente.CURPAdquirienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURPAdquiriente' de la tabla 'SPFacturasNotaria_DatosAdquirien"& _ 
                            "te' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosAdquiriente.CURPAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PorcentajeAdquiriente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosAdquiriente.PorcentajeAdquirienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcentajeAdquiriente' de la tabla 'SPFacturasNotaria_DatosAdq"& _ 
                            "uiriente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosAdquiriente.PorcentajeAdquirienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNombreAdquirienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosAdquiriente.NombreAdquirienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNombreAdquirienteNull()
            Me(Me.tableSPFacturasNotaria_DatosAdquiriente.NombreAdquirienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsApellidoPaternoAdquirienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosAdquiriente.ApellidoPaternoAdquirienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetApellidoPaternoAdquirienteNull()
            Me(Me.tableSPFacturasNotaria_DatosAdquiriente.ApellidoPaternoAdquirienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsApellidoMaternoAdquirienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosAdquiriente.ApellidoMaternoAdquirienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetApellidoMaternoAdquirienteNull()
            Me(Me.tableSPFacturasNotaria_DatosAdquiriente.ApellidoMaternoAdquirienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCURPAdquirienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosAdquiriente.CURPAdquirienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCURPAdquirienteNull()
            Me(Me.tableSPFacturasNotaria_DatosAdquiriente.CURPAdquirienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPorcentajeAdquirienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosAdquiriente.PorcentajeAdquirienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPorcentajeAdquirienteNull()
            Me(Me.tableSPFacturasNotaria_DatosAdquiriente.PorcentajeAdquirienteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SPFacturasNotaria_DatosEnajenanteRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturasNotaria_DatosEnajenante As SPFacturasNotaria_DatosEnajenanteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturasNotaria_DatosEnajenante = CType(Me.Table,SPFacturasNotaria_DatosEnajenanteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idDatosEnajenante() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosEnajenante.idDatosEnajenanteColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosEnajenante.idDatosEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosEnajenante.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosEnajenante.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NombreEnajenante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosEnajenante.NombreEnajenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreEnajenante' de la tabla 'SPFacturasNotaria_DatosEnajena"& _ 
                            "nte' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosEnajenante.NombreEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ApellidoPaternoEnajenante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosEnajenante.ApellidoPaternoEnajenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoPaternoEnajenante' de la tabla 'SPFacturasNotaria_Dato"& _ 
                            "sEnajenante' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosEnajenante.ApellidoPaternoEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ApellidoMaternoEnajenante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosEnajenante.ApellidoMaternoEnajenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ApellidoMaternoEnajenante' de la tabla 'SPFacturasNotaria_Dato"& _ 
                            "sEnajenante' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosEnajenante.ApellidoMaternoEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RFCEnajenante() As String
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosEnajenante.RFCEnajenanteColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosEnajenante.RFCEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CURPEnajenante() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosEnajenante.CURPEnajenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CURPEnajenante' de la tabla 'SPFacturasNotaria_DatosEnajenante"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosEnajenante.CURPEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PorcentajeEnajenante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DatosEnajenante.PorcentajeEnajenanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorcentajeEnajenante' de la tabla 'SPFacturasNotaria_DatosEnaj"& _ 
                            "enante' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosEnajenante.PorcentajeEnajenanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNombreEnajenanteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosEnajenante.NombreEnajenanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNombreEnajenanteNull()
            Me(Me.tableSPFacturasNotaria_DatosEnajenante.NombreEnajenanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsApellidoPaternoEnajenanteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosEnajenante.ApellidoPaternoEnajenanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetApellidoPaternoEnajenanteNull()
            Me(Me.tableSPFacturasNotaria_DatosEnajenante.ApellidoPaternoEnajenanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsApellidoMaternoEnajenanteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosEnajenante.ApellidoMaternoEnajenanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetApellidoMaternoEnajenanteNull()
            Me(Me.tableSPFacturasNotaria_DatosEnajenante.ApellidoMaternoEnajenanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCURPEnajenanteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosEnajenante.CURPEnajenanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCURPEnajenanteNull()
            Me(Me.tableSPFacturasNotaria_DatosEnajenante.CURPEnajenanteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPorcentajeEnajenanteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturasNotaria_DatosEnajenante.PorcentajeEnajenanteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPorcentajeEnajenanteNull()
            Me(Me.tableSPFacturasNotaria_DatosEnajenante.PorcentajeEnajenanteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SPFacturasNotaria_DatosOperacionRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturasNotaria_DatosOperacion As SPFacturasNotaria_DatosOperacionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturasNotaria_DatosOperacion = CType(Me.Table,SPFacturasNotaria_DatosOperacionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idDatosOperacion() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosOperacion.idDatosOperacionColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosOperacion.idDatosOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosOperacion.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosOperacion.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NumInstrumentoNotarial() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosOperacion.NumInstrumentoNotarialColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosOperacion.NumInstrumentoNotarialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FechaInstNotarial() As Date
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosOperacion.FechaInstNotarialColumn),Date)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosOperacion.FechaInstNotarialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MontoOperacion() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosOperacion.MontoOperacionColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosOperacion.MontoOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SubTotal() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosOperacion.SubTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosOperacion.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IVA() As Decimal
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DatosOperacion.IVAColumn),Decimal)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DatosOperacion.IVAColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SPFacturasNotaria_DescInmuebleRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPFacturasNotaria_DescInmueble As SPFacturasNotaria_DescInmuebleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPFacturasNotaria_DescInmueble = CType(Me.Table,SPFacturasNotaria_DescInmuebleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idDescripcionInmueble() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.idDescripcionInmuebleColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.idDescripcionInmuebleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idFactura() As Integer
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.idFacturaColumn),Integer)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.idFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClaveInmueble() As String
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.ClaveInmuebleColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.ClaveInmuebleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Calle() As String
            Get
                Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.CalleColumn),String)
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.CalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NoExterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.NoExteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoExterior' de la tabla 'SPFacturasNotaria_DescInmueble' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.NoExteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NoInterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.NoInteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoInterior' de la tabla 'SPFacturasNotaria_DescInmueble' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.NoInteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Colonia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.ColoniaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Colonia' de la tabla 'SPFacturasNotaria_DescInmueble' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.ColoniaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Localidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.LocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Localidad' de la tabla 'SPFacturasNotaria_DescInmueble' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.LocalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturasNotaria_DescInmueble.ReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Referencia' de la tabla 'SPFacturasNotaria_DescInmueble' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturasNotaria_DescInmueble.ReferenciaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
