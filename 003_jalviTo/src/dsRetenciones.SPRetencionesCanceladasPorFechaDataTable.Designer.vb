Partial Public Class dsRetenciones
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPRetencionesCanceladasPorFechaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidCFDIRetencion = New Global.System.Data.DataColumn("idCFDIRetencion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCFDIRetencion)
            Me.columnidEmpresa = New Global.System.Data.DataColumn("idEmpresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidEmpresa)
            Me.columnFolioInterno = New Global.System.Data.DataColumn("FolioInterno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolioInterno)
            Me.columnSelloDigital = New Global.System.Data.DataColumn("SelloDigital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloDigital)
            Me.columnNumeroCertificado = New Global.System.Data.DataColumn("NumeroCertificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroCertificado)
            Me.columnCertificado = New Global.System.Data.DataColumn("Certificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificado)
            Me.columnFechaExpedicion = New Global.System.Data.DataColumn("FechaExpedicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaExpedicion)
            Me.columnClaveRetencion = New Global.System.Data.DataColumn("ClaveRetencion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveRetencion)
            Me.columnDescripcionRetencion = New Global.System.Data.DataColumn("DescripcionRetencion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionRetencion)
            Me.columnRFCEmisor = New Global.System.Data.DataColumn("RFCEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCEmisor)
            Me.columnNombreEmisor = New Global.System.Data.DataColumn("NombreEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreEmisor)
            Me.columnCURPEmisor = New Global.System.Data.DataColumn("CURPEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURPEmisor)
            Me.columnNacionalidadReceptor = New Global.System.Data.DataColumn("NacionalidadReceptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacionalidadReceptor)
            Me.columnRFCReceptor = New Global.System.Data.DataColumn("RFCReceptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCReceptor)
            Me.columnNombreReceptor = New Global.System.Data.DataColumn("NombreReceptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreReceptor)
            Me.columnCURPReceptor = New Global.System.Data.DataColumn("CURPReceptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURPReceptor)
            Me.columnNumeroRegistroFiscalExtranjero = New Global.System.Data.DataColumn("NumeroRegistroFiscalExtranjero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroRegistroFiscalExtranjero)
            Me.columnMesInicial = New Global.System.Data.DataColumn("MesInicial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesInicial)
            Me.columnMesFinal = New Global.System.Data.DataColumn("MesFinal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesFinal)
            Me.columnRutaCertificado = New Global.System.Data.DataColumn("RutaCertificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaCertificado)
            Me.columnEjercicio = New Global.System.Data.DataColumn("Ejercicio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEjercicio)
            Me.columnMontoTotalOperacion = New Global.System.Data.DataColumn("MontoTotalOperacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoTotalOperacion)
            Me.columnMontoTotalGravado = New Global.System.Data.DataColumn("MontoTotalGravado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoTotalGravado)
            Me.columnMontoTotalExento = New Global.System.Data.DataColumn("MontoTotalExento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoTotalExento)
            Me.columnMontoTotalRetenido = New Global.System.Data.DataColumn("MontoTotalRetenido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoTotalRetenido)
            Me.columnUUID = New Global.System.Data.DataColumn("UUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUID)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnFechaInicial = New Global.System.Data.DataColumn("FechaInicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicial)
            Me.columnFechaFinal = New Global.System.Data.DataColumn("FechaFinal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFinal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidCFDIRetencion}, true))
            Me.columnidCFDIRetencion.AutoIncrement = true
            Me.columnidCFDIRetencion.AllowDBNull = false
            Me.columnidCFDIRetencion.ReadOnly = true
            Me.columnidCFDIRetencion.Unique = true
            Me.columnidEmpresa.AllowDBNull = false
            Me.columnFolioInterno.AllowDBNull = false
            Me.columnSelloDigital.MaxLength = 2147483647
            Me.columnNumeroCertificado.MaxLength = 30
            Me.columnCertificado.MaxLength = 2147483647
            Me.columnFechaExpedicion.MaxLength = 30
            Me.columnClaveRetencion.AllowDBNull = false
            Me.columnDescripcionRetencion.MaxLength = 100
            Me.columnRFCEmisor.MaxLength = 15
            Me.columnNombreEmisor.MaxLength = 300
            Me.columnCURPEmisor.MaxLength = 20
            Me.columnNacionalidadReceptor.MaxLength = 15
            Me.columnRFCReceptor.MaxLength = 15
            Me.columnNombreReceptor.MaxLength = 300
            Me.columnCURPReceptor.MaxLength = 20
            Me.columnNumeroRegistroFiscalExtranjero.MaxLength = 20
            Me.columnMesInicial.AllowDBNull = false
            Me.columnMesFinal.AllowDBNull = false
            Me.columnRutaCertificado.MaxLength = 500
            Me.columnEjercicio.AllowDBNull = false
            Me.columnMontoTotalOperacion.AllowDBNull = false
            Me.columnMontoTotalGravado.AllowDBNull = false
            Me.columnMontoTotalExento.AllowDBNull = false
            Me.columnMontoTotalRetenido.AllowDBNull = false
            Me.columnUUID.MaxLength = 50
            Me.columnObservaciones.MaxLength = 500
            Me.columnFechaInicial.ReadOnly = true
            Me.columnFechaFinal.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPRetencionesCanceladasPorFechaRow() As SPRetencionesCanceladasPorFechaRow
            Return CType(Me.NewRow,SPRetencionesCanceladasPorFechaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPRetencionesCanceladasPorFechaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPRetencionesCanceladasPorFechaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPRetencionesCanceladasPorFechaRowChangedEvent) Is Nothing) Then
                RaiseEvent SPRetencionesCanceladasPorFechaRowChanged(Me, New SPRetencionesCanceladasPorFechaRowChangeEvent(CType(e.Row,SPRetencionesCanceladasPorFechaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPRetencionesCanceladasPorFechaRowChangingEvent) Is Nothing) Then
                RaiseEvent SPRetencionesCanceladasPorFechaRowChanging(Me, New SPRetencionesCanceladasPorFechaRowChangeEvent(CType(e.Row,SPRetencionesCanceladasPorFechaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPRetencionesCanceladasPorFechaRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPRetencionesCanceladasPorFechaRowDeleted(Me, New SPRetencionesCanceladasPorFechaRowChangeEvent(CType(e.Row,SPRetencionesCanceladasPorFechaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPRetencionesCanceladasPorFechaRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPRetencionesCanceladasPorFechaRowDeleting(Me, New SPRetencionesCanceladasPorFechaRowChangeEvent(CType(e.Row,SPRetencionesCanceladasPorFechaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPRetencionesCanceladasPorFechaRow(ByVal row As SPRetencionesCanceladasPorFechaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsRetenciones = New dsRetenciones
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
            attribute2.FixedValue = "SPRetencionesCanceladasPorFechaDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPRetencionesPorFechaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidCFDIRetencion As Global.System.Data.DataColumn
        
        Private columnidEmpresa As Global.System.Data.DataColumn
        
        Private columnFolioInterno As Global.System.Data.DataColumn
        
        Private columnSelloDigital As Global.System.Data.DataColumn
        
        Private columnNumeroCertificado As Global.System.Data.DataColumn
        
        Private columnCertificado As Global.System.Data.DataColumn
        
        Private columnFechaExpedicion As Global.System.Data.DataColumn
        
        Private columnClaveRetencion As Global.System.Data.DataColumn
        
        Private columnDescripcionRetencion As Global.System.Data.DataColumn
        
        Private columnRFCEmisor As Global.System.Data.DataColumn
        
        Private columnNombreEmisor As Global.System.Data.DataColumn
        
        Private columnCURPEmisor As Global.System.Data.DataColumn
        
        Private columnNacionalidadReceptor As Global.System.Data.DataColumn
        
        Private columnRFCReceptor As Global.System.Data.DataColumn
        
        Private columnNombreReceptor As Global.System.Data.DataColumn
        
        Private columnCURPReceptor As Global.System.Data.DataColumn
        
        Private columnNumeroRegistroFiscalExtranjero As Global.System.Data.DataColumn
        
        Private columnMesInicial As Global.System.Data.DataColumn
        
        Private columnMesFinal As Global.System.Data.DataColumn
        
        Private columnRutaCertificado As Global.System.Data.DataColumn
        
        Private columnEjercicio As Global.System.Data.DataColumn
        
        Private columnMontoTotalOperacion As Global.System.Data.DataColumn
        
        Private columnMontoTotalGravado As Global.System.Data.DataColumn
        
        Private columnMontoTotalExento As Global.System.Data.DataColumn
        
        Private columnMontoTotalRetenido As Global.System.Data.DataColumn
        
        Private columnUUID As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnFechaInicial As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPRetencionesPorFecha"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idCFDIRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidCFDIRetencion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FolioInternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolioInterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SelloDigitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelloDigital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroCertificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroCertificado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CertificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaExpedicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaExpedicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveRetencion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescripcionRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionRetencion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURPEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURPEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NacionalidadReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNacionalidadReceptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCReceptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreReceptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURPReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURPReceptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroRegistroFiscalExtranjeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroRegistroFiscalExtranjero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MesInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesInicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MesFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesFinal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutaCertificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaCertificado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EjercicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEjercicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoTotalOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoTotalOperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoTotalGravadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoTotalGravado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoTotalExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoTotalExento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MontoTotalRetenidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoTotalRetenido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFinal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPRetencionesPorFechaRow
            Get
                Return CType(Me.Rows(index),SPRetencionesPorFechaRow)
            End Get
        End Property
        
        Public Event SPRetencionesPorFechaRowChanging As SPRetencionesPorFechaRowChangeEventHandler
        
        Public Event SPRetencionesPorFechaRowChanged As SPRetencionesPorFechaRowChangeEventHandler
        
        Public Event SPRetencionesPorFechaRowDeleting As SPRetencionesPorFechaRowChangeEventHandler
        
        Public Event SPRetencionesPorFechaRowDeleted As SPRetencionesPorFechaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPRetencionesPorFechaRow(ByVal row As SPRetencionesPorFechaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPRetencionesPorFechaRow( _
                    ByVal idEmpresa As Integer,  _
                    ByVal FolioInterno As Integer,  _
                    ByVal SelloDigital As String,  _
                    ByVal NumeroCertificado As String,  _
                    ByVal Certificado As String,  _
                    ByVal FechaExpedicion As String,  _
                    ByVal ClaveRetencion As Integer,  _
                    ByVal DescripcionRetencion As String,  _
                    ByVal RFCEmisor As String,  _
                    ByVal NombreEmisor As String,  _
                    ByVal CURPEmisor As String,  _
                    ByVal NacionalidadReceptor As String,  _
                    ByVal RFCReceptor As String,  _
                    ByVal NombreReceptor As String,  _
                    ByVal CURPReceptor As String,  _
                    ByVal NumeroRegistroFiscalExtranjero As String,  _
                    ByVal MesInicial As Integer,  _
                    ByVal MesFinal As Integer,  _
                    ByVal RutaCertificado As String,  _
                    ByVal Ejercicio As Integer,  _
                    ByVal MontoTotalOperacion As Decimal,  _
                    ByVal MontoTotalGravado As Decimal,  _
                    ByVal MontoTotalExento As Decimal,  _
                    ByVal MontoTotalRetenido As Decimal,  _
                    ByVal UUID As String,  _
                    ByVal Observaciones As String,  _
                    ByVal FechaInicial As Date,  _
                    ByVal FechaFinal As Date) As SPRetencionesPorFechaRow
            Dim rowSPRetencionesPorFechaRow As SPRetencionesPorFechaRow = CType(Me.NewRow,SPRetencionesPorFechaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idEmpresa, FolioInterno, SelloDigital, NumeroCertificado, Certificado, FechaExpedicion, ClaveRetencion, DescripcionRetencion, RFCEmisor, NombreEmisor, CURPEmisor, NacionalidadReceptor, RFCReceptor, NombreReceptor, CURPReceptor, NumeroRegistroFiscalExtranjero, MesInicial, MesFinal, RutaCertificado, Ejercicio, MontoTotalOperacion, MontoTotalGravado, MontoTotalExento, MontoTotalRetenido, UUID, Observaciones, FechaInicial, FechaFinal}
            rowSPRetencionesPorFechaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPRetencionesPorFechaRow)
            Return rowSPRetencionesPorFechaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidCFDIRetencion(ByVal idCFDIRetencion As Integer) As SPRetencionesPorFechaRow
            Return CType(Me.Rows.Find(New Object() {idCFDIRetencion}),SPRetencionesPorFechaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPRetencionesPorFechaDataTable = CType(MyBase.Clone,SPRetencionesPorFechaDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
