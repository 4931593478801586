Option Strict Off
Option Explicit On

Partial Public Class dsComercioExteriorDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtComercioExteriorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CertificadoOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificadoOrigen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumCertificadoOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCertificadoOrigen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroExportadorConfiableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroExportadorConfiable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncotermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncoterm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubdivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubdivision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoCambioUSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCambioUSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalUSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalUSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumRegIdTribReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumRegIdTribReceptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalleReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalleReceptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoReceptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaisReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaisReceptor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoPostalReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPostalReceptor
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtComercioExteriorRow
            Get
                Return CType(Me.Rows(index),dtComercioExteriorRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtComercioExteriorRow(ByVal row As dtComercioExteriorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtComercioExteriorRow( _
                    ByVal idFactura As Integer,  _
                    ByVal MotivoTraslado As String,  _
                    ByVal ClaveDePedimento As String,  _
                    ByVal CertificadoOrigen As Integer,  _
                    ByVal NumCertificadoOrigen As String,  _
                    ByVal NumeroExportadorConfiable As String,  _
                    ByVal Incoterm As String,  _
                    ByVal Subdivision As Integer,  _
                    ByVal Observaciones As String,  _
                    ByVal TipoCambioUSD As Decimal,  _
                    ByVal TotalUSD As Decimal,  _
                    ByVal NumRegIdTribReceptor As String,  _
                    ByVal CalleReceptor As String,  _
                    ByVal EstadoReceptor As String,  _
                    ByVal PaisReceptor As String,  _
                    ByVal CodigoPostalReceptor As String) As dtComercioExteriorRow
            Dim rowdtComercioExteriorRow As dtComercioExteriorRow = CType(Me.NewRow,dtComercioExteriorRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idFactura, MotivoTraslado, ClaveDePedimento, CertificadoOrigen, NumCertificadoOrigen, NumeroExportadorConfiable, Incoterm, Subdivision, Observaciones, TipoCambioUSD, TotalUSD, NumRegIdTribReceptor, CalleReceptor, EstadoReceptor, PaisReceptor, CodigoPostalReceptor}
            rowdtComercioExteriorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtComercioExteriorRow)
            Return rowdtComercioExteriorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidComplementoComercioExterior(ByVal idComplementoComercioExterior As Integer) As dtComercioExteriorRow
            Return CType(Me.Rows.Find(New Object() {idComplementoComercioExterior}),dtComercioExteriorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtComercioExteriorDataTable = CType(MyBase.Clone,dtComercioExteriorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtComercioExteriorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidComplementoComercioExterior = MyBase.Columns("idComplementoComercioExterior")
            Me.columnidFactura = MyBase.Columns("idFactura")
            Me.columnMotivoTraslado = MyBase.Columns("MotivoTraslado")
            Me.columnClaveDePedimento = MyBase.Columns("ClaveDePedimento")
            Me.columnCertificadoOrigen = MyBase.Columns("CertificadoOrigen")
            Me.columnNumCertificadoOrigen = MyBase.Columns("NumCertificadoOrigen")
            Me.columnNumeroExportadorConfiable = MyBase.Columns("NumeroExportadorConfiable")
            Me.columnIncoterm = MyBase.Columns("Incoterm")
            Me.columnSubdivision = MyBase.Columns("Subdivision")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnTipoCambioUSD = MyBase.Columns("TipoCambioUSD")
            Me.columnTotalUSD = MyBase.Columns("TotalUSD")
            Me.columnNumRegIdTribReceptor = MyBase.Columns("NumRegIdTribReceptor")
            Me.columnCalleReceptor = MyBase.Columns("CalleReceptor")
            Me.columnEstadoReceptor = MyBase.Columns("EstadoReceptor")
            Me.columnPaisReceptor = MyBase.Columns("PaisReceptor")
            Me.columnCodigoPostalReceptor = MyBase.Columns("CodigoPostalReceptor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidComplementoComercioExterior = New Global.System.Data.DataColumn("idComplementoComercioExterior", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoComercioExterior)
            Me.columnidFactura = New Global.System.Data.DataColumn("idFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidFactura)
            Me.columnMotivoTraslado = New Global.System.Data.DataColumn("MotivoTraslado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivoTraslado)
            Me.columnClaveDePedimento = New Global.System.Data.DataColumn("ClaveDePedimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveDePedimento)
            Me.columnCertificadoOrigen = New Global.System.Data.DataColumn("CertificadoOrigen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificadoOrigen)
            Me.columnNumCertificadoOrigen = New Global.System.Data.DataColumn("NumCertificadoOrigen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCertificadoOrigen)
            Me.columnNumeroExportadorConfiable = New Global.System.Data.DataColumn("NumeroExportadorConfiable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroExportadorConfiable)
            Me.columnIncoterm = New Global.System.Data.DataColumn("Incoterm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncoterm)
            Me.columnSubdivision = New Global.System.Data.DataColumn("Subdivision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubdivision)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnTipoCambioUSD = New Global.System.Data.DataColumn("TipoCambioUSD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambioUSD)
            Me.columnTotalUSD = New Global.System.Data.DataColumn("TotalUSD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUSD)
            Me.columnNumRegIdTribReceptor = New Global.System.Data.DataColumn("NumRegIdTribReceptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumRegIdTribReceptor)
            Me.columnCalleReceptor = New Global.System.Data.DataColumn("CalleReceptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalleReceptor)
            Me.columnEstadoReceptor = New Global.System.Data.DataColumn("EstadoReceptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoReceptor)
            Me.columnPaisReceptor = New Global.System.Data.DataColumn("PaisReceptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaisReceptor)
            Me.columnCodigoPostalReceptor = New Global.System.Data.DataColumn("CodigoPostalReceptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPostalReceptor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidComplementoComercioExterior}, true))
            Me.columnidComplementoComercioExterior.AutoIncrement = true
            Me.columnidComplementoComercioExterior.AutoIncrementSeed = -1
            Me.columnidComplementoComercioExterior.AutoIncrementStep = -1
            Me.columnidComplementoComercioExterior.AllowDBNull = false
            Me.columnidComplementoComercioExterior.ReadOnly = true
            Me.columnidComplementoComercioExterior.Unique = true
            Me.columnidFactura.AllowDBNull = false
            Me.columnMotivoTraslado.MaxLength = 2
            Me.columnClaveDePedimento.MaxLength = 2
            Me.columnNumCertificadoOrigen.MaxLength = 40
            Me.columnNumeroExportadorConfiable.MaxLength = 50
            Me.columnIncoterm.MaxLength = 3
            Me.columnObservaciones.MaxLength = 300
            Me.columnNumRegIdTribReceptor.MaxLength = 40
            Me.columnCalleReceptor.MaxLength = 100
            Me.columnEstadoReceptor.MaxLength = 30
            Me.columnPaisReceptor.MaxLength = 3
            Me.columnCodigoPostalReceptor.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtComercioExteriorRow() As dtComercioExteriorRow
            Return CType(Me.NewRow,dtComercioExteriorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtComercioExteriorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtComercioExteriorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtComercioExteriorRowChangedEvent) Is Nothing) Then
                RaiseEvent dtComercioExteriorRowChanged(Me, New dtComercioExteriorRowChangeEvent(CType(e.Row,dtComercioExteriorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtComercioExteriorRowChangingEvent) Is Nothing) Then
                RaiseEvent dtComercioExteriorRowChanging(Me, New dtComercioExteriorRowChangeEvent(CType(e.Row,dtComercioExteriorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtComercioExteriorRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtComercioExteriorRowDeleted(Me, New dtComercioExteriorRowChangeEvent(CType(e.Row,dtComercioExteriorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtComercioExteriorRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtComercioExteriorRowDeleting(Me, New dtComercioExteriorRowChangeEvent(CType(e.Row,dtComercioExteriorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtComercioExteriorRow(ByVal row As dtComercioExteriorRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsComercioExteriorDataTables = New dsComercioExteriorDataTables()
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
            attribute2.FixedValue = "dtComercioExteriorDataTable"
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
    Partial Public Class dtComercioExteriorDestinatarioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidComplementoComercioExteriorDestinatario As Global.System.Data.DataColumn
        
        Private columnidComplementoComercioExterior As Global.System.Data.DataColumn
        
        Private columnNumRegIdTribDestinatario As Global.System.Data.DataColumn
        
        Private columnNombreDestintario As Global.System.Data.DataColumn
        
        Private columnCalleDestinatario As Global.System.Data.DataColumn
        
        Private columnEstadoDestinatario As Global.System.Data.DataColumn
        
        Private columnPaisDestinatario As Global.System.Data.DataColumn
        
        Private columnCodigoPostalDestinatario As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtComercioExteriorDestinatario"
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
        Public ReadOnly Property idComplementoComercioExteriorDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoComercioExteriorDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idComplementoComercioExteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoComercioExterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumRegIdTribDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumRegIdTribDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreDestintarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreDestintario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalleDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalleDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstadoDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaisDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaisDestinatario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoPostalDestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPostalDestinatario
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtComercioExteriorDestinatarioRow
            Get
                Return CType(Me.Rows(index),dtComercioExteriorDestinatarioRow)
            End Get
        End Property
        
        Public Event dtComercioExteriorDestinatarioRowChanging As dtComercioExteriorDestinatarioRowChangeEventHandler
        
        Public Event dtComercioExteriorDestinatarioRowChanged As dtComercioExteriorDestinatarioRowChangeEventHandler
        
        Public Event dtComercioExteriorDestinatarioRowDeleting As dtComercioExteriorDestinatarioRowChangeEventHandler
        
        Public Event dtComercioExteriorDestinatarioRowDeleted As dtComercioExteriorDestinatarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtComercioExteriorDestinatarioRow(ByVal row As dtComercioExteriorDestinatarioRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
