Partial Public Class dsRetenciones
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeRetencionDividendosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidRetComplemento = New Global.System.Data.DataColumn("idRetComplemento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidRetComplemento)
            Me.columnidCFDIRetencion = New Global.System.Data.DataColumn("idCFDIRetencion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCFDIRetencion)
            Me.columnCveTipDivOUtil = New Global.System.Data.DataColumn("CveTipDivOUtil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCveTipDivOUtil)
            Me.columnMontISRAcredRetMexico = New Global.System.Data.DataColumn("MontISRAcredRetMexico", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontISRAcredRetMexico)
            Me.columnMontISRAcredRetExtranjero = New Global.System.Data.DataColumn("MontISRAcredRetExtranjero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontISRAcredRetExtranjero)
            Me.columnMontRetExtDivExt = New Global.System.Data.DataColumn("MontRetExtDivExt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontRetExtDivExt)
            Me.columnTipoSocDistrDiv = New Global.System.Data.DataColumn("TipoSocDistrDiv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSocDistrDiv)
            Me.columnMontISRAcredNal = New Global.System.Data.DataColumn("MontISRAcredNal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontISRAcredNal)
            Me.columnMontDivAcumNal = New Global.System.Data.DataColumn("MontDivAcumNal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontDivAcumNal)
            Me.columnMontDivAcumExt = New Global.System.Data.DataColumn("MontDivAcumExt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontDivAcumExt)
            Me.columnProporcionRem = New Global.System.Data.DataColumn("ProporcionRem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProporcionRem)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidRetComplemento}, true))
            Me.columnidRetComplemento.AutoIncrement = true
            Me.columnidRetComplemento.AllowDBNull = false
            Me.columnidRetComplemento.ReadOnly = true
            Me.columnidRetComplemento.Unique = true
            Me.columnidCFDIRetencion.AllowDBNull = false
            Me.columnCveTipDivOUtil.MaxLength = 2
            Me.columnTipoSocDistrDiv.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPImprimeRetencionDividendosRow() As SPImprimeRetencionDividendosRow
            Return CType(Me.NewRow,SPImprimeRetencionDividendosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPImprimeRetencionDividendosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPImprimeRetencionDividendosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPImprimeRetencionDividendosRowChanged(Me, New SPImprimeRetencionDividendosRowChangeEvent(CType(e.Row,SPImprimeRetencionDividendosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPImprimeRetencionDividendosRowChanging(Me, New SPImprimeRetencionDividendosRowChangeEvent(CType(e.Row,SPImprimeRetencionDividendosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPImprimeRetencionDividendosRowDeleted(Me, New SPImprimeRetencionDividendosRowChangeEvent(CType(e.Row,SPImprimeRetencionDividendosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPImprimeRetencionDividendosRowDeleting(Me, New SPImprimeRetencionDividendosRowChangeEvent(CType(e.Row,SPImprimeRetencionDividendosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPImprimeRetencionDividendosRow(ByVal row As SPImprimeRetencionDividendosRow)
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
            attribute2.FixedValue = "SPImprimeRetencionDividendosDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPRetencionesCanceladasPorFechaDataTable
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
            Me.TableName = "SPRetencionesCanceladasPorFecha"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPRetencionesCanceladasPorFechaRow
            Get
                Return CType(Me.Rows(index),SPRetencionesCanceladasPorFechaRow)
            End Get
        End Property
        
        Public Event SPRetencionesCanceladasPorFechaRowChanging As SPRetencionesCanceladasPorFechaRowChangeEventHandler
        
        Public Event SPRetencionesCanceladasPorFechaRowChanged As SPRetencionesCanceladasPorFechaRowChangeEventHandler
        
        Public Event SPRetencionesCanceladasPorFechaRowDeleting As SPRetencionesCanceladasPorFechaRowChangeEventHandler
        
        Public Event SPRetencionesCanceladasPorFechaRowDeleted As SPRetencionesCanceladasPorFechaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPRetencionesCanceladasPorFechaRow(ByVal row As SPRetencionesCanceladasPorFechaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPRetencionesCanceladasPorFechaRow( _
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
                    ByVal FechaFinal As Date) As SPRetencionesCanceladasPorFechaRow
            Dim rowSPRetencionesCanceladasPorFechaRow As SPRetencionesCanceladasPorFechaRow = CType(Me.NewRow,SPRetencionesCanceladasPorFechaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idEmpresa, FolioInterno, SelloDigital, NumeroCertificado, Certificado, FechaExpedicion, ClaveRetencion, DescripcionRetencion, RFCEmisor, NombreEmisor, CURPEmisor, NacionalidadReceptor, RFCReceptor, NombreReceptor, CURPReceptor, NumeroRegistroFiscalExtranjero, MesInicial, MesFinal, RutaCertificado, Ejercicio, MontoTotalOperacion, MontoTotalGravado, MontoTotalExento, MontoTotalRetenido, UUID, Observaciones, FechaInicial, FechaFinal}
            rowSPRetencionesCanceladasPorFechaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPRetencionesCanceladasPorFechaRow)
            Return rowSPRetencionesCanceladasPorFechaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidCFDIRetencion(ByVal idCFDIRetencion As Integer) As SPRetencionesCanceladasPorFechaRow
            Return CType(Me.Rows.Find(New Object() {idCFDIRetencion}),SPRetencionesCanceladasPorFechaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPRetencionesCanceladasPorFechaDataTable = CType(MyBase.Clone,SPRetencionesCanceladasPorFechaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPRetencionesCanceladasPorFechaDataTable()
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
        
    End Class
    
End Class
