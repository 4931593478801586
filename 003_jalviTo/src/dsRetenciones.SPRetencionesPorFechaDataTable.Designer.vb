Option Strict Off
Option Explicit On

Partial Public Class dsRetenciones
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPRetencionesPorFechaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPRetencionesPorFechaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidCFDIRetencion = MyBase.Columns("idCFDIRetencion")
            Me.columnidEmpresa = MyBase.Columns("idEmpresa")
            Me.columnFolioInterno = MyBase.Columns("FolioInterno")
            Me.columnSelloDigital = MyBase.Columns("SelloDigital")
            Me.columnNumeroCertificado = MyBase.Columns("NumeroCertificado")
            Me.columnCertificado = MyBase.Columns("Certificado")
            Me.columnFechaExpedicion = MyBase.Columns("FechaExpedicion")
            Me.columnClaveRetencion = MyBase.Columns("ClaveRetencion")
            Me.columnDescripcionRetencion = MyBase.Columns("DescripcionRetencion")
            Me.columnRFCEmisor = MyBase.Columns("RFCEmisor")
            Me.columnNombreEmisor = MyBase.Columns("NombreEmisor")
            Me.columnCURPEmisor = MyBase.Columns("CURPEmisor")
            Me.columnNacionalidadReceptor = MyBase.Columns("NacionalidadReceptor")
            Me.columnRFCReceptor = MyBase.Columns("RFCReceptor")
            Me.columnNombreReceptor = MyBase.Columns("NombreReceptor")
            Me.columnCURPReceptor = MyBase.Columns("CURPReceptor")
            Me.columnNumeroRegistroFiscalExtranjero = MyBase.Columns("NumeroRegistroFiscalExtranjero")
            Me.columnMesInicial = MyBase.Columns("MesInicial")
            Me.columnMesFinal = MyBase.Columns("MesFinal")
            Me.columnRutaCertificado = MyBase.Columns("RutaCertificado")
            Me.columnEjercicio = MyBase.Columns("Ejercicio")
            Me.columnMontoTotalOperacion = MyBase.Columns("MontoTotalOperacion")
            Me.columnMontoTotalGravado = MyBase.Columns("MontoTotalGravado")
            Me.columnMontoTotalExento = MyBase.Columns("MontoTotalExento")
            Me.columnMontoTotalRetenido = MyBase.Columns("MontoTotalRetenido")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnFechaInicial = MyBase.Columns("FechaInicial")
            Me.columnFechaFinal = MyBase.Columns("FechaFinal")
        End Sub
        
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
        Public Function NewSPRetencionesPorFechaRow() As SPRetencionesPorFechaRow
            Return CType(Me.NewRow,SPRetencionesPorFechaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPRetencionesPorFechaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPRetencionesPorFechaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPRetencionesPorFechaRowChanged(Me, New SPRetencionesPorFechaRowChangeEvent(CType(e.Row,SPRetencionesPorFechaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPRetencionesPorFechaRowChanging(Me, New SPRetencionesPorFechaRowChangeEvent(CType(e.Row,SPRetencionesPorFechaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPRetencionesPorFechaRowDeleted(Me, New SPRetencionesPorFechaRowChangeEvent(CType(e.Row,SPRetencionesPorFechaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPRetencionesPorFechaRowDeleting(Me, New SPRetencionesPorFechaRowChangeEvent(CType(e.Row,SPRetencionesPorFechaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPRetencionesPorFechaRow(ByVal row As SPRetencionesPorFechaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRetenciones = New dsRetenciones()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SPRetencionesPorFechaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPImprimeRetencionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFolioInterno As Global.System.Data.DataColumn
        
        Private columnSelloDigital As Global.System.Data.DataColumn
        
        Private columnNumeroCertificado As Global.System.Data.DataColumn
        
        Private columnCertificado As Global.System.Data.DataColumn
        
        Private columnFechaExpedicion As Global.System.Data.DataColumn
        
        Private columnClaveRetencion As Global.System.Data.DataColumn
        
        Private columnDescClaveRetencion As Global.System.Data.DataColumn
        
        Private columnDescripcionRetencion As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        Private columnDireccionEmisor As Global.System.Data.DataColumn
        
        Private columnRFCEmisor As Global.System.Data.DataColumn
        
        Private columnRegimenFiscal As Global.System.Data.DataColumn
        
        Private columnCURPEmisor As Global.System.Data.DataColumn
        
        Private columnNacionalidadReceptor As Global.System.Data.DataColumn
        
        Private columnRFCReceptor As Global.System.Data.DataColumn
        
        Private columnNombreReceptor As Global.System.Data.DataColumn
        
        Private columnCURPReceptor As Global.System.Data.DataColumn
        
        Private columnNumeroRegistroFiscalExtranjero As Global.System.Data.DataColumn
        
        Private columnMesInicial As Global.System.Data.DataColumn
        
        Private columnMesFinal As Global.System.Data.DataColumn
        
        Private columnEjercicio As Global.System.Data.DataColumn
        
        Private columnMontoTotalOperacion As Global.System.Data.DataColumn
        
        Private columnMontoTotalGravado As Global.System.Data.DataColumn
        
        Private columnMontoTotalExento As Global.System.Data.DataColumn
        
        Private columnMontoTotalRetenido As Global.System.Data.DataColumn
        
        Private columnUUID As Global.System.Data.DataColumn
        
        Private columnSelloSAT As Global.System.Data.DataColumn
        
        Private columnnoCertificadoSAT As Global.System.Data.DataColumn
        
        Private columnFechaTimbrado As Global.System.Data.DataColumn
        
        Private columnCadenaOriginalTFD As Global.System.Data.DataColumn
        
        Private columnBaseImpuesto As Global.System.Data.DataColumn
        
        Private columnidImpuesto As Global.System.Data.DataColumn
        
        Private columnImpuestoDescripcion As Global.System.Data.DataColumn
        
        Private columnmontoRetenido As Global.System.Data.DataColumn
        
        Private columnTipoPagoRetDescripcion As Global.System.Data.DataColumn
        
        Private columnCodigoBarras As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPImprimeRetencion"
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
        Public ReadOnly Property DescClaveRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescClaveRetencion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescripcionRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionRetencion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmisorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisorNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DireccionEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccionEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFCEmisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegimenFiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimenFiscal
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
        Public ReadOnly Property SelloSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelloSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property noCertificadoSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnoCertificadoSAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaTimbradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaTimbrado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CadenaOriginalTFDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaOriginalTFD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BaseImpuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseImpuesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idImpuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidImpuesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImpuestoDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpuestoDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property montoRetenidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmontoRetenido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoPagoRetDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPagoRetDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoBarras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPImprimeRetencionRow
            Get
                Return CType(Me.Rows(index),SPImprimeRetencionRow)
            End Get
        End Property
        
        Public Event SPImprimeRetencionRowChanging As SPImprimeRetencionRowChangeEventHandler
        
        Public Event SPImprimeRetencionRowChanged As SPImprimeRetencionRowChangeEventHandler
        
        Public Event SPImprimeRetencionRowDeleting As SPImprimeRetencionRowChangeEventHandler
        
    End Class
    
End Class
