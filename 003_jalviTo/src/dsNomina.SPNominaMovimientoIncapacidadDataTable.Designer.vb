Option Strict Off
Option Explicit On

Partial Public Class dsNomina
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPNominaMovimientoIncapacidadDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsNomina = New dsNomina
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
            attribute2.FixedValue = "SPNominaMovimientoIncapacidadDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SPNominaMovimientoDeduccionesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidNominaDeduccion As Global.System.Data.DataColumn
        
        Private columnidNominaMovimiento As Global.System.Data.DataColumn
        
        Private columnTipoDeduccion As Global.System.Data.DataColumn
        
        Private columnClaveDeduccion As Global.System.Data.DataColumn
        
        Private columnConceptoDeduccion As Global.System.Data.DataColumn
        
        Private columnImporteGravadoDeduccion As Global.System.Data.DataColumn
        
        Private columnImporteExentoDeduccion As Global.System.Data.DataColumn
        
        Private columnObservacionesDeduccion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPNominaMovimientoDeducciones"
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
        Public ReadOnly Property idNominaDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idNominaMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNominaMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClaveDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConceptoDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConceptoDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteGravadoDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteGravadoDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImporteExentoDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteExentoDeduccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesDeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservacionesDeduccion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SPNominaMovimientoDeduccionesRow
            Get
                Return CType(Me.Rows(index),SPNominaMovimientoDeduccionesRow)
            End Get
        End Property
        
        Public Event SPNominaMovimientoDeduccionesRowChanging As SPNominaMovimientoDeduccionesRowChangeEventHandler
        
        Public Event SPNominaMovimientoDeduccionesRowChanged As SPNominaMovimientoDeduccionesRowChangeEventHandler
        
        Public Event SPNominaMovimientoDeduccionesRowDeleting As SPNominaMovimientoDeduccionesRowChangeEventHandler
        
        Public Event SPNominaMovimientoDeduccionesRowDeleted As SPNominaMovimientoDeduccionesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSPNominaMovimientoDeduccionesRow(ByVal row As SPNominaMovimientoDeduccionesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSPNominaMovimientoDeduccionesRow(ByVal idNominaMovimiento As Integer, ByVal TipoDeduccion As String, ByVal ClaveDeduccion As String, ByVal ConceptoDeduccion As String, ByVal ImporteGravadoDeduccion As Decimal, ByVal ImporteExentoDeduccion As Decimal, ByVal ObservacionesDeduccion As String) As SPNominaMovimientoDeduccionesRow
            Dim rowSPNominaMovimientoDeduccionesRow As SPNominaMovimientoDeduccionesRow = CType(Me.NewRow,SPNominaMovimientoDeduccionesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idNominaMovimiento, TipoDeduccion, ClaveDeduccion, ConceptoDeduccion, ImporteGravadoDeduccion, ImporteExentoDeduccion, ObservacionesDeduccion}
            rowSPNominaMovimientoDeduccionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSPNominaMovimientoDeduccionesRow)
            Return rowSPNominaMovimientoDeduccionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidNominaDeduccion(ByVal idNominaDeduccion As Integer) As SPNominaMovimientoDeduccionesRow
            Return CType(Me.Rows.Find(New Object() {idNominaDeduccion}),SPNominaMovimientoDeduccionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SPNominaMovimientoDeduccionesDataTable = CType(MyBase.Clone,SPNominaMovimientoDeduccionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SPNominaMovimientoDeduccionesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidNominaDeduccion = MyBase.Columns("idNominaDeduccion")
            Me.columnidNominaMovimiento = MyBase.Columns("idNominaMovimiento")
            Me.columnTipoDeduccion = MyBase.Columns("TipoDeduccion")
            Me.columnClaveDeduccion = MyBase.Columns("ClaveDeduccion")
            Me.columnConceptoDeduccion = MyBase.Columns("ConceptoDeduccion")
            Me.columnImporteGravadoDeduccion = MyBase.Columns("ImporteGravadoDeduccion")
            Me.columnImporteExentoDeduccion = MyBase.Columns("ImporteExentoDeduccion")
            Me.columnObservacionesDeduccion = MyBase.Columns("ObservacionesDeduccion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidNominaDeduccion = New Global.System.Data.DataColumn("idNominaDeduccion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaDeduccion)
            Me.columnidNominaMovimiento = New Global.System.Data.DataColumn("idNominaMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNominaMovimiento)
            Me.columnTipoDeduccion = New Global.System.Data.DataColumn("TipoDeduccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeduccion)
            Me.columnClaveDeduccion = New Global.System.Data.DataColumn("ClaveDeduccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveDeduccion)
            Me.columnConceptoDeduccion = New Global.System.Data.DataColumn("ConceptoDeduccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoDeduccion)
            Me.columnImporteGravadoDeduccion = New Global.System.Data.DataColumn("ImporteGravadoDeduccion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteGravadoDeduccion)
            Me.columnImporteExentoDeduccion = New Global.System.Data.DataColumn("ImporteExentoDeduccion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteExentoDeduccion)
            Me.columnObservacionesDeduccion = New Global.System.Data.DataColumn("ObservacionesDeduccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservacionesDeduccion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidNominaDeduccion}, true))
            Me.columnidNominaDeduccion.AutoIncrement = true
            Me.columnidNominaDeduccion.AllowDBNull = false
            Me.columnidNominaDeduccion.ReadOnly = true
            Me.columnidNominaDeduccion.Unique = true
            Me.columnidNominaMovimiento.AllowDBNull = false
            Me.columnTipoDeduccion.AllowDBNull = false
            Me.columnTipoDeduccion.MaxLength = 3
            Me.columnClaveDeduccion.AllowDBNull = false
            Me.columnClaveDeduccion.MaxLength = 15
            Me.columnConceptoDeduccion.AllowDBNull = false
            Me.columnConceptoDeduccion.MaxLength = 200
            Me.columnImporteGravadoDeduccion.AllowDBNull = false
            Me.columnImporteExentoDeduccion.AllowDBNull = false
            Me.columnObservacionesDeduccion.ReadOnly = true
            Me.columnObservacionesDeduccion.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSPNominaMovimientoDeduccionesRow() As SPNominaMovimientoDeduccionesRow
            Return CType(Me.NewRow,SPNominaMovimientoDeduccionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPNominaMovimientoDeduccionesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPNominaMovimientoDeduccionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SPNominaMovimientoDeduccionesRowChanged(Me, New SPNominaMovimientoDeduccionesRowChangeEvent(CType(e.Row,SPNominaMovimientoDeduccionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SPNominaMovimientoDeduccionesRowChanging(Me, New SPNominaMovimientoDeduccionesRowChangeEvent(CType(e.Row,SPNominaMovimientoDeduccionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SPNominaMovimientoDeduccionesRowDeleted(Me, New SPNominaMovimientoDeduccionesRowChangeEvent(CType(e.Row,SPNominaMovimientoDeduccionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SPNominaMovimientoDeduccionesRowDeleting(Me, New SPNominaMovimientoDeduccionesRowChangeEvent(CType(e.Row,SPNominaMovimientoDeduccionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSPNominaMovimientoDeduccionesRow(ByVal row As SPNominaMovimientoDeduccionesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsNomina = New dsNomina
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
            attribute2.FixedValue = "SPNominaMovimientoDeduccionesDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SPNominaRecibosxFechaPagoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNumeroEmpleado As Global.System.Data.DataColumn
        
        Private columnNombreEmpleado As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnCURP As Global.System.Data.DataColumn
        
        Private columnFechaPagar As Global.System.Data.DataColumn
        
        Private columnFechaIniPago As Global.System.Data.DataColumn
        
        Private columnFechaFinPago As Global.System.Data.DataColumn
        
        Private columnNumDiasPagados As Global.System.Data.DataColumn
        
        Private columnNeto As Global.System.Data.DataColumn
        
        Private columnTotalPercepciones As Global.System.Data.DataColumn
        
        Private columnTotalOtroPago As Global.System.Data.DataColumn
        
        Private columnTotalDeducciones As Global.System.Data.DataColumn
        
        Private columnISR As Global.System.Data.DataColumn
        
        Private columnTotalIncapacidad As Global.System.Data.DataColumn
        
        Private columnTotalHorasExtra As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnEstatus As Global.System.Data.DataColumn
        
        Private columnUUID As Global.System.Data.DataColumn
        
        Private columnFechaTimbrado As Global.System.Data.DataColumn
        
        Private columnRutaXML As Global.System.Data.DataColumn
        
        Private columnEmisorNombre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPNominaRecibosxFechaPago"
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
        Public ReadOnly Property NumeroEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroEmpleado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreEmpleado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaIniPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaIniPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaFinPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFinPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumDiasPagadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumDiasPagados
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeto
            End Get
        End Property
        
        Public Event SPNominaRecibosxFechaPagoRowChanging As SPNominaRecibosxFechaPagoRowChangeEventHandler
        
        Public Event SPNominaRecibosxFechaPagoRowChanged As SPNominaRecibosxFechaPagoRowChangeEventHandler
        
        Public Event SPNominaRecibosxFechaPagoRowDeleting As SPNominaRecibosxFechaPagoRowChangeEventHandler
        
        Public Event SPNominaRecibosxFechaPagoRowDeleted As SPNominaRecibosxFechaPagoRowChangeEventHandler
        
    End Class
    
End Class
