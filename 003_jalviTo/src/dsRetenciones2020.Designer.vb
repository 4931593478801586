Option Strict Off
Option Explicit On

Partial Public Class dsRetenciones
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPImprimeRetencionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event SPImprimeRetencionRowDeleted As SPImprimeRetencionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPImprimeRetencionRow(ByVal row As SPImprimeRetencionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPImprimeRetencionRow( _
                    ByVal FolioInterno As Integer,  _
                    ByVal SelloDigital As String,  _
                    ByVal NumeroCertificado As String,  _
                    ByVal Certificado As String,  _
                    ByVal FechaExpedicion As String,  _
                    ByVal ClaveRetencion As String,  _
                    ByVal DescClaveRetencion As String,  _
                    ByVal DescripcionRetencion As String,  _
                    ByVal EmisorNombre As String,  _
                    ByVal DireccionEmisor As String,  _
                    ByVal RFCEmisor As String,  _
                    ByVal RegimenFiscal As String,  _
                    ByVal CURPEmisor As String,  _
                    ByVal NacionalidadReceptor As String,  _
                    ByVal RFCReceptor As String,  _
                    ByVal NombreReceptor As String,  _
                    ByVal CURPReceptor As String,  _
                    ByVal NumeroRegistroFiscalExtranjero As String,  _
                    ByVal MesInicial As Integer,  _
                    ByVal MesFinal As Integer,  _
                    ByVal Ejercicio As Integer,  _
                    ByVal MontoTotalOperacion As Decimal,  _
                    ByVal MontoTotalGravado As Decimal,  _
                    ByVal MontoTotalExento As Decimal,  _
                    ByVal MontoTotalRetenido As Decimal,  _
                    ByVal UUID As String,  _
                    ByVal SelloSAT As String,  _
                    ByVal noCertificadoSAT As String,  _
                    ByVal FechaTimbrado As String,  _
                    ByVal CadenaOriginalTFD As String,  _
                    ByVal BaseImpuesto As Decimal,  _
                    ByVal idImpuesto As Integer,  _
                    ByVal ImpuestoDescripcion As String,  _
                    ByVal montoRetenido As Decimal,  _
                    ByVal TipoPagoRetDescripcion As String,  _
                    ByVal CodigoBarras() As Byte,  _
                    ByVal Observaciones As String) As SPImprimeRetencionRow
            Dim rowSPImprimeRetencionRow As SPImprimeRetencionRow = CType(Me.NewRow,SPImprimeRetencionRow)
            Dim columnValuesArray() As Object = New Object() {FolioInterno, SelloDigital, NumeroCertificado, Certificado, FechaExpedicion, ClaveRetencion, DescClaveRetencion, DescripcionRetencion, EmisorNombre, DireccionEmisor, RFCEmisor, RegimenFiscal, CURPEmisor, NacionalidadReceptor, RFCReceptor, NombreReceptor, CURPReceptor, NumeroRegistroFiscalExtranjero, MesInicial, MesFinal, Ejercicio, MontoTotalOperacion, MontoTotalGravado, MontoTotalExento, MontoTotalRetenido, UUID, SelloSAT, noCertificadoSAT, FechaTimbrado, CadenaOriginalTFD, BaseImpuesto, idImpuesto, ImpuestoDescripcion, montoRetenido, TipoPagoRetDescripcion, CodigoBarras, Observaciones}
            rowSPImprimeRetencionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPImprimeRetencionRow)
            Return rowSPImprimeRetencionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPImprimeRetencionDataTable = CType(MyBase.Clone,SPImprimeRetencionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPImprimeRetencionDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFolioInterno = MyBase.Columns("FolioInterno")
            Me.columnSelloDigital = MyBase.Columns("SelloDigital")
            Me.columnNumeroCertificado = MyBase.Columns("NumeroCertificado")
            Me.columnCertificado = MyBase.Columns("Certificado")
            Me.columnFechaExpedicion = MyBase.Columns("FechaExpedicion")
            Me.columnClaveRetencion = MyBase.Columns("ClaveRetencion")
            Me.columnDescClaveRetencion = MyBase.Columns("DescClaveRetencion")
            Me.columnDescripcionRetencion = MyBase.Columns("DescripcionRetencion")
            Me.columnEmisorNombre = MyBase.Columns("EmisorNombre")
            Me.columnDireccionEmisor = MyBase.Columns("DireccionEmisor")
            Me.columnRFCEmisor = MyBase.Columns("RFCEmisor")
            Me.columnRegimenFiscal = MyBase.Columns("RegimenFiscal")
            Me.columnCURPEmisor = MyBase.Columns("CURPEmisor")
            Me.columnNacionalidadReceptor = MyBase.Columns("NacionalidadReceptor")
            Me.columnRFCReceptor = MyBase.Columns("RFCReceptor")
            Me.columnNombreReceptor = MyBase.Columns("NombreReceptor")
            Me.columnCURPReceptor = MyBase.Columns("CURPReceptor")
            Me.columnNumeroRegistroFiscalExtranjero = MyBase.Columns("NumeroRegistroFiscalExtranjero")
            Me.columnMesInicial = MyBase.Columns("MesInicial")
            Me.columnMesFinal = MyBase.Columns("MesFinal")
            Me.columnEjercicio = MyBase.Columns("Ejercicio")
            Me.columnMontoTotalOperacion = MyBase.Columns("MontoTotalOperacion")
            Me.columnMontoTotalGravado = MyBase.Columns("MontoTotalGravado")
            Me.columnMontoTotalExento = MyBase.Columns("MontoTotalExento")
            Me.columnMontoTotalRetenido = MyBase.Columns("MontoTotalRetenido")
            Me.columnUUID = MyBase.Columns("UUID")
            Me.columnSelloSAT = MyBase.Columns("SelloSAT")
            Me.columnnoCertificadoSAT = MyBase.Columns("noCertificadoSAT")
            Me.columnFechaTimbrado = MyBase.Columns("FechaTimbrado")
            Me.columnCadenaOriginalTFD = MyBase.Columns("CadenaOriginalTFD")
            Me.columnBaseImpuesto = MyBase.Columns("BaseImpuesto")
            Me.columnidImpuesto = MyBase.Columns("idImpuesto")
            Me.columnImpuestoDescripcion = MyBase.Columns("ImpuestoDescripcion")
            Me.columnmontoRetenido = MyBase.Columns("montoRetenido")
            Me.columnTipoPagoRetDescripcion = MyBase.Columns("TipoPagoRetDescripcion")
            Me.columnCodigoBarras = MyBase.Columns("CodigoBarras")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnClaveRetencion = New Global.System.Data.DataColumn("ClaveRetencion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveRetencion)
            Me.columnDescClaveRetencion = New Global.System.Data.DataColumn("DescClaveRetencion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescClaveRetencion)
            Me.columnDescripcionRetencion = New Global.System.Data.DataColumn("DescripcionRetencion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionRetencion)
            Me.columnEmisorNombre = New Global.System.Data.DataColumn("EmisorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisorNombre)
            Me.columnDireccionEmisor = New Global.System.Data.DataColumn("DireccionEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccionEmisor)
            Me.columnRFCEmisor = New Global.System.Data.DataColumn("RFCEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFCEmisor)
            Me.columnRegimenFiscal = New Global.System.Data.DataColumn("RegimenFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenFiscal)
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
            Me.columnSelloSAT = New Global.System.Data.DataColumn("SelloSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelloSAT)
            Me.columnnoCertificadoSAT = New Global.System.Data.DataColumn("noCertificadoSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoCertificadoSAT)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn("FechaTimbrado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaTimbrado)
            Me.columnCadenaOriginalTFD = New Global.System.Data.DataColumn("CadenaOriginalTFD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaOriginalTFD)
            Me.columnBaseImpuesto = New Global.System.Data.DataColumn("BaseImpuesto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseImpuesto)
            Me.columnidImpuesto = New Global.System.Data.DataColumn("idImpuesto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidImpuesto)
            Me.columnImpuestoDescripcion = New Global.System.Data.DataColumn("ImpuestoDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuestoDescripcion)
            Me.columnmontoRetenido = New Global.System.Data.DataColumn("montoRetenido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmontoRetenido)
            Me.columnTipoPagoRetDescripcion = New Global.System.Data.DataColumn("TipoPagoRetDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPagoRetDescripcion)
            Me.columnCodigoBarras = New Global.System.Data.DataColumn("CodigoBarras", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBarras)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnFolioInterno.AllowDBNull = false
            Me.columnSelloDigital.MaxLength = 2147483647
            Me.columnNumeroCertificado.MaxLength = 30
            Me.columnCertificado.MaxLength = 2147483647
            Me.columnFechaExpedicion.MaxLength = 30
            Me.columnClaveRetencion.AllowDBNull = false
            Me.columnClaveRetencion.MaxLength = 2
            Me.columnDescClaveRetencion.AllowDBNull = false
            Me.columnDescClaveRetencion.MaxLength = 200
            Me.columnDescripcionRetencion.MaxLength = 100
            Me.columnEmisorNombre.MaxLength = 300
            Me.columnDireccionEmisor.ReadOnly = true
            Me.columnDireccionEmisor.MaxLength = 2147483647
            Me.columnRFCEmisor.AllowDBNull = false
            Me.columnRFCEmisor.MaxLength = 13
            Me.columnRegimenFiscal.AllowDBNull = false
            Me.columnRegimenFiscal.MaxLength = 100
            Me.columnCURPEmisor.MaxLength = 20
            Me.columnNacionalidadReceptor.MaxLength = 15
            Me.columnRFCReceptor.MaxLength = 15
            Me.columnNombreReceptor.MaxLength = 300
            Me.columnCURPReceptor.MaxLength = 20
            Me.columnNumeroRegistroFiscalExtranjero.MaxLength = 20
            Me.columnMesInicial.AllowDBNull = false
            Me.columnMesFinal.AllowDBNull = false
            Me.columnEjercicio.AllowDBNull = false
            Me.columnMontoTotalOperacion.AllowDBNull = false
            Me.columnMontoTotalGravado.AllowDBNull = false
            Me.columnMontoTotalExento.AllowDBNull = false
            Me.columnMontoTotalRetenido.AllowDBNull = false
            Me.columnUUID.MaxLength = 50
            Me.columnSelloSAT.MaxLength = 2147483647
            Me.columnnoCertificadoSAT.MaxLength = 20
            Me.columnFechaTimbrado.MaxLength = 30
            Me.columnCadenaOriginalTFD.MaxLength = 2147483647
            Me.columnImpuestoDescripcion.MaxLength = 5
            Me.columnTipoPagoRetDescripcion.MaxLength = 17
            Me.columnObservaciones.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPImprimeRetencionRow() As SPImprimeRetencionRow
            Return CType(Me.NewRow,SPImprimeRetencionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPImprimeRetencionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPImprimeRetencionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SPImprimeRetencionRowChangedEvent) Is Nothing) Then
                RaiseEvent SPImprimeRetencionRowChanged(Me, New SPImprimeRetencionRowChangeEvent(CType(e.Row,SPImprimeRetencionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SPImprimeRetencionRowChangingEvent) Is Nothing) Then
                RaiseEvent SPImprimeRetencionRowChanging(Me, New SPImprimeRetencionRowChangeEvent(CType(e.Row,SPImprimeRetencionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SPImprimeRetencionRowDeletedEvent) Is Nothing) Then
                RaiseEvent SPImprimeRetencionRowDeleted(Me, New SPImprimeRetencionRowChangeEvent(CType(e.Row,SPImprimeRetencionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SPImprimeRetencionRowDeletingEvent) Is Nothing) Then
                RaiseEvent SPImprimeRetencionRowDeleting(Me, New SPImprimeRetencionRowChangeEvent(CType(e.Row,SPImprimeRetencionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPImprimeRetencionRow(ByVal row As SPImprimeRetencionRow)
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
            attribute2.FixedValue = "SPImprimeRetencionDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPImprimeRetencionDividendosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPImprimeRetencionDividendos = CType(Me.Table,SPImprimeRetencionDividendosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idRetComplemento() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeRetencionDividendos.idRetComplementoColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeRetencionDividendos.idRetComplementoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idCFDIRetencion() As Integer
            Get
                Return CType(Me(Me.tableSPImprimeRetencionDividendos.idCFDIRetencionColumn),Integer)
            End Get
            Set
                Me(Me.tableSPImprimeRetencionDividendos.idCFDIRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CveTipDivOUtil() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencionDividendos.CveTipDivOUtilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CveTipDivOUtil' de la tabla 'SPImprimeRetencionDividendos'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencionDividendos.CveTipDivOUtilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontISRAcredRetMexico() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencionDividendos.MontISRAcredRetMexicoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontISRAcredRetMexico' de la tabla 'SPImprimeRetencionDividen"& _ 
                            "dos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencionDividendos.MontISRAcredRetMexicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontISRAcredRetExtranjero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencionDividendos.MontISRAcredRetExtranjeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontISRAcredRetExtranjero' de la tabla 'SPImprimeRetencionDi"& _ 
                            "videndos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencionDividendos.MontISRAcredRetExtranjeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontRetExtDivExt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencionDividendos.MontRetExtDivExtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontRetExtDivExt' de la tabla 'SPImprimeRetencionDividendos'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencionDividendos.MontRetExtDivExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoSocDistrDiv() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencionDividendos.TipoSocDistrDivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoSocDistrDiv' de la tabla 'SPImprimeRetencionDividendos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencionDividendos.TipoSocDistrDivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontISRAcredNal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencionDividendos.MontISRAcredNalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontISRAcredNal' de la tabla 'SPImprimeRetencionDividendos' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencionDividendos.MontISRAcredNalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontDivAcumNal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencionDividendos.MontDivAcumNalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontDivAcumNal' de la tabla 'SPImprimeRetencionDividendos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencionDividendos.MontDivAcumNalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MontDivAcumExt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPImprimeRetencionDividendos.MontDivAcumExtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontDivAcumExt' de la tabla 'SPImprimeRetencionDividendos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPImprimeRetencionDividendos.MontDivAcumExtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
