Partial Public Class dsComercioExteriorDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtComercioExteriorMercanciasDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtComercioExteriorMercanciasRowDeleting(Me, New dtComercioExteriorMercanciasRowChangeEvent(CType(e.Row,dtComercioExteriorMercanciasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtComercioExteriorMercanciasRow(ByVal row As dtComercioExteriorMercanciasRow)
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
            attribute2.FixedValue = "dtComercioExteriorMercanciasDataTable"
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
    Public Class dtComercioExteriorPropietarioDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidComplementoComercioExteriorPropietario As Global.System.Data.DataColumn
        
        Private columnidComplementoComercioExterior As Global.System.Data.DataColumn
        
        Private columnNumRegIdTribPropietario As Global.System.Data.DataColumn
        
        Private columnResidenciaFiscalPropietario As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtComercioExteriorPropietario"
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
        Public ReadOnly Property idComplementoComercioExteriorPropietarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoComercioExteriorPropietario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idComplementoComercioExteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoComercioExterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumRegIdTribPropietarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumRegIdTribPropietario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResidenciaFiscalPropietarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResidenciaFiscalPropietario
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtComercioExteriorPropietarioRow
            Get
                Return CType(Me.Rows(index),dtComercioExteriorPropietarioRow)
            End Get
        End Property
        
        '''<summary>
        '''Occurs when a row is being changed.
        '''</summary>
        Public Event dtComercioExteriorPropietarioRowChanging As dtComercioExteriorPropietarioRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row has been changed.
        '''</summary>
        Public Event dtComercioExteriorPropietarioRowChanged As dtComercioExteriorPropietarioRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row is being deleted.
        '''</summary>
        Public Event dtComercioExteriorPropietarioRowDeleting As dtComercioExteriorPropietarioRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row has been deleted.
        '''</summary>
        Public Event dtComercioExteriorPropietarioRowDeleted As dtComercioExteriorPropietarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtComercioExteriorPropietarioRow(ByVal row As dtComercioExteriorPropietarioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtComercioExteriorPropietarioRow(ByVal idComplementoComercioExterior As Integer, ByVal NumRegIdTribPropietario As String, ByVal ResidenciaFiscalPropietario As String) As dtComercioExteriorPropietarioRow
            Dim rowdtComercioExteriorPropietarioRow As dtComercioExteriorPropietarioRow = CType(Me.NewRow,dtComercioExteriorPropietarioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idComplementoComercioExterior, NumRegIdTribPropietario, ResidenciaFiscalPropietario}
            rowdtComercioExteriorPropietarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtComercioExteriorPropietarioRow)
            Return rowdtComercioExteriorPropietarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidComplementoComercioExteriorPropietario(ByVal idComplementoComercioExteriorPropietario As Integer) As dtComercioExteriorPropietarioRow
            Return CType(Me.Rows.Find(New Object() {idComplementoComercioExteriorPropietario}),dtComercioExteriorPropietarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtComercioExteriorPropietarioDataTable = CType(MyBase.Clone,dtComercioExteriorPropietarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtComercioExteriorPropietarioDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidComplementoComercioExteriorPropietario = MyBase.Columns("idComplementoComercioExteriorPropietario")
            Me.columnidComplementoComercioExterior = MyBase.Columns("idComplementoComercioExterior")
            Me.columnNumRegIdTribPropietario = MyBase.Columns("NumRegIdTribPropietario")
            Me.columnResidenciaFiscalPropietario = MyBase.Columns("ResidenciaFiscalPropietario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidComplementoComercioExteriorPropietario = New Global.System.Data.DataColumn("idComplementoComercioExteriorPropietario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoComercioExteriorPropietario)
            Me.columnidComplementoComercioExterior = New Global.System.Data.DataColumn("idComplementoComercioExterior", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidComplementoComercioExterior)
            Me.columnNumRegIdTribPropietario = New Global.System.Data.DataColumn("NumRegIdTribPropietario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumRegIdTribPropietario)
            Me.columnResidenciaFiscalPropietario = New Global.System.Data.DataColumn("ResidenciaFiscalPropietario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidenciaFiscalPropietario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidComplementoComercioExteriorPropietario}, true))
            Me.columnidComplementoComercioExteriorPropietario.AutoIncrement = true
            Me.columnidComplementoComercioExteriorPropietario.AutoIncrementSeed = -1
            Me.columnidComplementoComercioExteriorPropietario.AutoIncrementStep = -1
            Me.columnidComplementoComercioExteriorPropietario.AllowDBNull = false
            Me.columnidComplementoComercioExteriorPropietario.ReadOnly = true
            Me.columnidComplementoComercioExteriorPropietario.Unique = true
            Me.columnidComplementoComercioExterior.AllowDBNull = false
            Me.columnNumRegIdTribPropietario.AllowDBNull = false
            Me.columnNumRegIdTribPropietario.MaxLength = 40
            Me.columnResidenciaFiscalPropietario.AllowDBNull = false
            Me.columnResidenciaFiscalPropietario.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtComercioExteriorPropietarioRow() As dtComercioExteriorPropietarioRow
            Return CType(Me.NewRow,dtComercioExteriorPropietarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtComercioExteriorPropietarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtComercioExteriorPropietarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtComercioExteriorPropietarioRowChanged(Me, New dtComercioExteriorPropietarioRowChangeEvent(CType(e.Row,dtComercioExteriorPropietarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtComercioExteriorPropietarioRowChanging(Me, New dtComercioExteriorPropietarioRowChangeEvent(CType(e.Row,dtComercioExteriorPropietarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtComercioExteriorPropietarioRowDeleted(Me, New dtComercioExteriorPropietarioRowChangeEvent(CType(e.Row,dtComercioExteriorPropietarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtComercioExteriorPropietarioRowDeleting(Me, New dtComercioExteriorPropietarioRowChangeEvent(CType(e.Row,dtComercioExteriorPropietarioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtComercioExteriorPropietarioRow(ByVal row As dtComercioExteriorPropietarioRow)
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
            attribute2.FixedValue = "dtComercioExteriorPropietarioDataTable"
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
    Partial Public Class SPFacturaComplementoComercioExteriorDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidComplementoComercioExterior As Global.System.Data.DataColumn
        
        Private columnidFactura As Global.System.Data.DataColumn
        
        Private columnMotivoTraslado As Global.System.Data.DataColumn
        
        Private columnClaveDePedimento As Global.System.Data.DataColumn
        
        Private columnCertificadoOrigen As Global.System.Data.DataColumn
        
        Private columnNumCertificadoOrigen As Global.System.Data.DataColumn
        
        Private columnNumeroExportadorConfiable As Global.System.Data.DataColumn
        
        Private columnIncoterm As Global.System.Data.DataColumn
        
        Private columnSubdivision As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnTipoCambioUSD As Global.System.Data.DataColumn
        
        Private columnTotalUSD As Global.System.Data.DataColumn
        
        Private columnNumRegIdTribReceptor As Global.System.Data.DataColumn
        
        Private columnCalleReceptor As Global.System.Data.DataColumn
        
        Private columnEstadoReceptor As Global.System.Data.DataColumn
        
        Private columnPaisReceptor As Global.System.Data.DataColumn
        
        Private columnCodigoPostalReceptor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPFacturaComplementoComercioExterior"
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
        Public ReadOnly Property idComplementoComercioExteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidComplementoComercioExterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MotivoTrasladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivoTraslado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveDePedimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveDePedimento
            End Get
        End Property
        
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
        
        '''<summary>
        '''Occurs when a row is being changed.
        '''</summary>
        Public Event SPFacturaComplementoComercioExteriorRowChanging As SPFacturaComplementoComercioExteriorRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row has been changed.
        '''</summary>
        Public Event SPFacturaComplementoComercioExteriorRowChanged As SPFacturaComplementoComercioExteriorRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row is being deleted.
        '''</summary>
        Public Event SPFacturaComplementoComercioExteriorRowDeleting As SPFacturaComplementoComercioExteriorRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row has been deleted.
        '''</summary>
        Public Event SPFacturaComplementoComercioExteriorRowDeleted As SPFacturaComplementoComercioExteriorRowChangeEventHandler
        
    End Class
    
End Class
